''' <summary>
''' Defines a public class without members; it adds nothing beyond Object.
''' </summary>
Public Class SPI_Piezo_Internal

End Class
