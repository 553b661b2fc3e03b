''' <summary>
''' Declares the frmProgress form class; no code of its own is added here.
''' </summary>
Public Class frmProgress

End Class
