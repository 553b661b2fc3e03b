''' <summary>The Reactor hub's steps and the Fusion-class panels, opened as the program opens them.</summary>
Public Class FusionPanelsTests

    ''' <summary>Opens a screen as frmReactor_V2's Commands list does: new form, component set, shown.</summary>
    Private Shared Function Show(Of T As {Form, New})(ByVal Main As frmBASE) As T
        Dim F As New T
        CallByName(F, "NCDComponent1", CallType.Set, Main.NcdComponent1)
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    <Fact>
    Public Sub OverviewShowsCountersTimersAndRelays()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmoverview)(Main)
                 Click(F.TestUp3)
                 Assert.Equal("1", F.CounterRaw3.Text)
                 Assert.Equal("1", F.B0_3.Text)
                 Click(F.TriggerTimer2)
                 F.Timer1.Stop()
                 Dim Tick = GetType(frmoverview).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                 Tick.Invoke(F, {Nothing, EventArgs.Empty})
                 Assert.NotEqual("00:00:00", F.CurrentTime2.Text)
                 Assert.Equal("0", F.Relay1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CountersStepAndTheirSettingsReadBack()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmFusionCounters)(Main)
                 Click(F.TestUp1)
                 Assert.Equal("1", F.CounterRaw1.Text)
                 Click(F.TestDown1)
                 Assert.Equal("0", F.CounterRaw1.Text)
                 F.Max2.Value = 9
                 F.CounterType2.SelectedIndex = 5
                 F.Close()
                 F = Show(Of frmFusionCounters)(Main)
                 Assert.Equal(9D, F.Max2.Value)
                 Assert.Equal(5, F.CounterType2.SelectedIndex)
                 Assert.Equal(255D, F.Max1.Value)
                 Click(F.TestDown2)
                 Assert.Equal("9", F.CounterRaw2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub PushSettingsAreStoredAndSampled()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmPush)(Main)
                 F.PubMem1.Value = 7
                 F.IncludeHeader.Checked = True
                 F.IncludeRelayStatus.Checked = True
                 F.PushPort2.Checked = True
                 F.Timer1.Stop()
                 GetType(frmPush).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, {Nothing, EventArgs.Empty})
                 Assert.Contains("Byte 4        7       Custom Header Byte 1", F.PacketSample.Text)
                 Assert.Equal(8, F.PacketSize)
                 F.Close()
                 F = Show(Of frmPush)(Main)
                 Assert.Equal(7D, F.PubMem1.Value)
                 Assert.True(F.IncludeHeader.Checked And F.IncludeRelayStatus.Checked And F.PushPort2.Checked)
                 Assert.False(F.IncludeSensor1.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub SensorNodeShowsLiveValuesAndStoresPushSettings()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmSensorNode)(Main)
                 F.PubMem2.Value = 9
                 F.IncludeSensor1.Checked = True
                 F.Timer1.Stop()
                 GetType(frmSensorNode).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, {Nothing, EventArgs.Empty})
                 Assert.Equal("25", F.GroupBox1.Controls("Sensor1").Text)
                 Assert.Equal("Data Set = 2", F.Label5.Text)
                 F.Close()
                 F = Open(Of frmSensorNode)(Main)
                 Assert.Equal(9D, F.PubMem2.Value)
                 Assert.True(F.IncludeSensor1.Checked)
             End Sub)
    End Sub

End Class
