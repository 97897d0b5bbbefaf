''' <summary>
''' Declares a public class with no members, fields or methods, so it does nothing.
''' </summary>
Public Class Standalone_Piezo_External

End Class
