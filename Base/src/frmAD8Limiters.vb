''' <summary>
''' Declares a public class that defines no members, fields or behavior here.
''' </summary>
Public Class frmAD8Limiters

End Class
