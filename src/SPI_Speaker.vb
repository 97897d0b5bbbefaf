''' <summary>
''' Declares an empty public class, constructible only through its implicit constructor.
''' </summary>
Public Class SPI_Speaker

End Class
