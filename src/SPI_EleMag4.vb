''' <summary>
''' Defines an empty public class; only the implicit parameterless constructor exists.
''' </summary>
Public Class SPI_EleMag4

End Class
