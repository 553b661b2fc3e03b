Imports System.IO.Ports

Partial Public Class frmDataCollector_Remote
    Inherits System.Windows.Forms.Form

End Class
