''' <summary>
''' Declares a public class with no members, holding no state or behavior.
''' </summary>
Public Class SPI_EleMag2

End Class
