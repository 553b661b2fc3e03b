''' <summary>
''' A form for viewing and changing a device's advanced settings through
''' `NCDComponent1.ProXR.AdvanceConfiguration`. It covers repetitions, character delay, attached
''' banks and test cycle, and can also restore factory settings. Each setting pairs a scroll bar,
''' which holds the value to store, with a label that mirrors it. Read buttons load the device's
''' value into both controls, and store buttons send the scroll bar's current value. Every device
''' call in this form is preceded by `Purge`.
''' </summary>
Public Class frmProXRStandardConfig

    ''' <summary>
    ''' Assigned from outside the form; every button handler dereferences it with no null check, so
    ''' it must be set before any button is clicked.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    Private Sub HScrollBarReps_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarReps.Scroll
        ' Scroll handlers only refresh the matching label; nothing reaches the device until a
        ' store or write button is clicked.
        lbReps.Text = HScrollBarReps.Value.ToString
    End Sub

    Private Sub HScrollBarTiming_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarTiming.Scroll
        lbTiming.Text = HScrollBarTiming.Value.ToString
    End Sub


    Private Sub HScrollBarBanks_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarBanks.Scroll
        lbBanks.Text = HScrollBarBanks.Value.ToString
    End Sub

    Private Sub HScrollBarTestCycle_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarTestCycle.Scroll
        lbTestCycle.Text = HScrollBarTestCycle.Value.ToString
    End Sub

    Private Sub btnReadReps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadReps.Click
        Dim temp As Integer

        NCDComponent1.Purge()

        temp = NCDComponent1.ProXR.AdvanceConfiguration.GetRepetitionsValue

        ' Setting `Value` outside the scroll bar's Minimum..Maximum throws
        ' `ArgumentOutOfRangeException`, so an out-of-range device value stops this handler before
        ' the label is updated.
        HScrollBarReps.Value = temp
        lbReps.Text = temp.ToString

    End Sub

    Private Sub btnWriteReps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteReps.Click

        NCDComponent1.Purge()

        ' Sends the scroll bar's value, not the label text; the two match because the scroll
        ' handler keeps the label in step.
        NCDComponent1.ProXR.AdvanceConfiguration.SetRepetitionsValue(HScrollBarReps.Value)

    End Sub

    Private Sub lbReadTiming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbReadTiming.Click
        Dim temp As Integer
        NCDComponent1.Purge()

        temp = NCDComponent1.ProXR.AdvanceConfiguration.ReadCharacterDelay
        ' Here the label is set before the scroll bar, so an out-of-range value still shows in the
        ' label before the `Value` assignment throws.
        lbTiming.Text = temp.ToString
        HScrollBarTiming.Value = temp

    End Sub

    Private Sub lbStoreTiming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStoreTiming.Click
        NCDComponent1.Purge()
        NCDComponent1.ProXR.AdvanceConfiguration.SetCharacterDelay(HScrollBarTiming.Value)
    End Sub

    Private Sub btnReadBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadBanks.Click
        Dim temp As Integer

        NCDComponent1.Purge()

        temp = NCDComponent1.ProXR.AdvanceConfiguration.ReadAttachedBanks
        ' Same label-first order as the timing read.
        lbBanks.Text = temp.ToString
        HScrollBarBanks.Value = temp

    End Sub

    Private Sub btnStoreBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreBanks.Click

        NCDComponent1.Purge()

        NCDComponent1.ProXR.AdvanceConfiguration.SetAttachedBanks(HScrollBarBanks.Value)

    End Sub

    Private Sub btnStoreTestCycle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreTestCycle.Click

        NCDComponent1.Purge()

        NCDComponent1.ProXR.AdvanceConfiguration.SetTestCycle(HScrollBarTestCycle.Value)

    End Sub

    Private Sub frmAdvancedFeatures_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnChangBaudrateTo384_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangBaudrateTo384.Click

    End Sub

    Private Sub btnConfigureToFactoryDefaultSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigureToFactoryDefaultSetting.Click

        NCDComponent1.Purge()
        ' The scroll bars and labels are not refreshed afterward, so they keep showing earlier
        ' values until each setting is read again.
        NCDComponent1.ProXR.AdvanceConfiguration.RestoreFactorySettings()

    End Sub
End Class
