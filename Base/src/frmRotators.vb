''' <summary>
''' Declares a public class with no members, state or methods defined here.
''' </summary>
Public Class frmRotators

End Class
