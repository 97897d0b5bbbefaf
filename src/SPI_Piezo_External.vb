''' <summary>
''' Declares a memberless public class, so instances carry no data or logic.
''' </summary>
Public Class SPI_Piezo_External

End Class
