Imports NCDComponent.ncdNet1
Imports System.Math
Imports NCD.SerialCommBase
Imports NCDComponent
Imports System.Net.Mail

Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

    Private Sub frmoverview_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping the timer here means no further Tick events fire while the form closes.
        Timer1.Enabled = False


    End Sub

    Private Sub frmFusionCounters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Arrays are set up first, ahead of the counter reads and menu wiring below.
        Define_Arrays()
        ReadRawCounterValues()
        ReadBinaryCounterValues()
        AddEventsToAllDropMenus()
        FormLoading = False
        ' The timer starts last, only after loading has finished and FormLoading is cleared.
        Timer1.Enabled = True
    End Sub

End Class
