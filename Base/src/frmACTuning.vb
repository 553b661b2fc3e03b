Imports ConfigurationUtility
''' <summary>
''' Device Parameters of a light dimmer controller, opened by Button8 of every channel screen. It
''' reads and stores the number of channels (EEPROM 237), which frmFastFX reads to size its
''' highlight sliders and pick its suggested speeds. Stores are made in configuration mode, as
''' the channel screens make theirs.
''' </summary>
Public Class frmACTuning
    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub frmACTuning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        Channels.Value = System.Math.Max(1, System.Math.Min(32, GetEE(237)))
        CMD_Data("Read Number of Channels:", "", False)
    End Sub

    Private Sub Store_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 60)
        NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, 237, CInt(Channels.Value))
        NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Store Number of Channels:", "", False)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Sub

    ''' <summary>A failed read (-1) gives 0.</summary>
    Public Function GetEE(ByVal Addr As Integer) As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
        GetEE = System.Math.Max(0, NCDLib.ReadByteAPI(NCDComponent1, UsingAPI))
    End Function

    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub
End Class
