''' <summary>
''' Declares a public class with no members, so it holds no state and does no work.
''' </summary>
Public Class Standalone_EleMag2

End Class
