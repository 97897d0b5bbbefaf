' Declares a public class and gives it no members, fields or behaviour here.
Imports System.Drawing.Imaging
Public Class Standalone_EleMag4
End Class
