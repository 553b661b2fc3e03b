' Fills five label lists of 32 relays each when the form loads, and combines two byte values into
' one 16-bit word. Load fills the lists first, then clears FormLoading and enables Timer1. The
' lists are therefore complete before the timer can raise its first tick and before FormLoading
' reads False. Closing the form disables Timer1 again.
Imports NCD.ComponentCode

Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Disabling Timer1 stops further Tick events once closing starts. Nothing here turns it back
    ''' on, so if the close is cancelled, the form stays open with the timer off.
    ''' </summary>
    Private Sub frmoverview_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Timer1.Enabled = False

    End Sub


    ''' <summary>
    ''' The order of these three steps matters. The lists must hold all 32 labels before FormLoading
    ''' becomes False and before the timer can fire. Load is raised once per form instance, so
    ''' Define_Arrays adds each label only once on this path.
    ''' </summary>
    Private Sub frmFusionCounters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Define_Arrays()

        ' FormLoading is cleared only after every list has been filled, so code that checks it
        ' sees False only once the lists are complete.
        FormLoading = False
        ' The timer is enabled last, so its first tick can come only after the lists and the flag
        ' are both set.
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' The parameters and the return value have no declared type, so they are Object and the
    ''' arithmetic is resolved at run time.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)

        Dim Result

        ' Multiplying by 256 moves MSB into the high byte. For example, MSB 1 and LSB 44 give
        ' 1*256+44 = 300. For inputs from 0 to 255 the result ranges from 0 to 65535. No range is
        ' checked, so an LSB of 300 would spill into the high byte: MSB 0 with LSB 300 gives the
        ' same 300.
        Result = MSB * 256 + LSB

        Return Result
    End Function
    ''' <summary>
    ''' Fills the five label lists in relay order 1 to 32, so one index always refers to the same
    ''' relay across the state, ProXR, Reactor, Ixbelio and override labels. Index 0 is relay 1 and
    ''' index 31 is relay 32. Reordering or skipping a line in one block pairs that list's labels
    ''' with the wrong relay. Nothing here clears the lists first, so a second call would add all 32
    ''' labels again after the first set.
    ''' </summary>
    Public Sub Define_Arrays()
        ' Relay n is stored at index n-1. For example, relay 17 is read at index 16 in this list
        ' and in each of the four lists below.
        RelayArray.Add(Relay1)
        RelayArray.Add(Relay2)
        RelayArray.Add(Relay3)
        RelayArray.Add(Relay4)
        RelayArray.Add(Relay5)
        RelayArray.Add(Relay6)
        RelayArray.Add(Relay7)
        RelayArray.Add(Relay8)
        RelayArray.Add(Relay9)
        RelayArray.Add(Relay10)
        RelayArray.Add(Relay11)
        RelayArray.Add(Relay12)
        RelayArray.Add(Relay13)
        RelayArray.Add(Relay14)
        RelayArray.Add(Relay15)
        RelayArray.Add(Relay16)
        RelayArray.Add(Relay17)
        RelayArray.Add(Relay18)
        RelayArray.Add(Relay19)
        RelayArray.Add(Relay20)
        RelayArray.Add(Relay21)
        RelayArray.Add(Relay22)
        RelayArray.Add(Relay23)
        RelayArray.Add(Relay24)
        RelayArray.Add(Relay25)
        RelayArray.Add(Relay26)
        RelayArray.Add(Relay27)
        RelayArray.Add(Relay28)
        RelayArray.Add(Relay29)
        RelayArray.Add(Relay30)
        RelayArray.Add(Relay31)
        RelayArray.Add(Relay32)

        ' The ProXR labels follow the same 1-to-32 order, so ProXRArray(i) sits beside
        ' RelayArray(i) for the same relay.
        ProXRArray.Add(ProXR1)
        ProXRArray.Add(ProXR2)
        ProXRArray.Add(ProXR3)
        ProXRArray.Add(ProXR4)
        ProXRArray.Add(ProXR5)
        ProXRArray.Add(ProXR6)
        ProXRArray.Add(ProXR7)
        ProXRArray.Add(ProXR8)
        ProXRArray.Add(ProXR9)
        ProXRArray.Add(ProXR10)
        ProXRArray.Add(ProXR11)
        ProXRArray.Add(ProXR12)
        ProXRArray.Add(ProXR13)
        ProXRArray.Add(ProXR14)
        ProXRArray.Add(ProXR15)
        ProXRArray.Add(ProXR16)
        ProXRArray.Add(ProXR17)
        ProXRArray.Add(ProXR18)
        ProXRArray.Add(ProXR19)
        ProXRArray.Add(ProXR20)
        ProXRArray.Add(ProXR21)
        ProXRArray.Add(ProXR22)
        ProXRArray.Add(ProXR23)
        ProXRArray.Add(ProXR24)
        ProXRArray.Add(ProXR25)
        ProXRArray.Add(ProXR26)
        ProXRArray.Add(ProXR27)
        ProXRArray.Add(ProXR28)
        ProXRArray.Add(ProXR29)
        ProXRArray.Add(ProXR30)
        ProXRArray.Add(ProXR31)
        ProXRArray.Add(ProXR32)

        ' The Reactor labels keep the same order, so index 5 here and in RelayArray both refer to
        ' relay 6.
        ReactorArray.Add(Reactor1)
        ReactorArray.Add(Reactor2)
        ReactorArray.Add(Reactor3)
        ReactorArray.Add(Reactor4)
        ReactorArray.Add(Reactor5)
        ReactorArray.Add(Reactor6)
        ReactorArray.Add(Reactor7)
        ReactorArray.Add(Reactor8)
        ReactorArray.Add(Reactor9)
        ReactorArray.Add(Reactor10)
        ReactorArray.Add(Reactor11)
        ReactorArray.Add(Reactor12)
        ReactorArray.Add(Reactor13)
        ReactorArray.Add(Reactor14)
        ReactorArray.Add(Reactor15)
        ReactorArray.Add(Reactor16)
        ReactorArray.Add(Reactor17)
        ReactorArray.Add(Reactor18)
        ReactorArray.Add(Reactor19)
        ReactorArray.Add(Reactor20)
        ReactorArray.Add(Reactor21)
        ReactorArray.Add(Reactor22)
        ReactorArray.Add(Reactor23)
        ReactorArray.Add(Reactor24)
        ReactorArray.Add(Reactor25)
        ReactorArray.Add(Reactor26)
        ReactorArray.Add(Reactor27)
        ReactorArray.Add(Reactor28)
        ReactorArray.Add(Reactor29)
        ReactorArray.Add(Reactor30)
        ReactorArray.Add(Reactor31)
        ReactorArray.Add(Reactor32)

        ' The Ixbelio labels use the same 1-to-32 order as the blocks above, so the indexes line
        ' up across all of them.
        IxbelioArray.Add(Ixbelio1)
        IxbelioArray.Add(Ixbelio2)
        IxbelioArray.Add(Ixbelio3)
        IxbelioArray.Add(Ixbelio4)
        IxbelioArray.Add(Ixbelio5)
        IxbelioArray.Add(Ixbelio6)
        IxbelioArray.Add(Ixbelio7)
        IxbelioArray.Add(Ixbelio8)
        IxbelioArray.Add(Ixbelio9)
        IxbelioArray.Add(Ixbelio10)
        IxbelioArray.Add(Ixbelio11)
        IxbelioArray.Add(Ixbelio12)
        IxbelioArray.Add(Ixbelio13)
        IxbelioArray.Add(Ixbelio14)
        IxbelioArray.Add(Ixbelio15)
        IxbelioArray.Add(Ixbelio16)
        IxbelioArray.Add(Ixbelio17)
        IxbelioArray.Add(Ixbelio18)
        IxbelioArray.Add(Ixbelio19)
        IxbelioArray.Add(Ixbelio20)
        IxbelioArray.Add(Ixbelio21)
        IxbelioArray.Add(Ixbelio22)
        IxbelioArray.Add(Ixbelio23)
        IxbelioArray.Add(Ixbelio24)
        IxbelioArray.Add(Ixbelio25)
        IxbelioArray.Add(Ixbelio26)
        IxbelioArray.Add(Ixbelio27)
        IxbelioArray.Add(Ixbelio28)
        IxbelioArray.Add(Ixbelio29)
        IxbelioArray.Add(Ixbelio30)
        IxbelioArray.Add(Ixbelio31)
        IxbelioArray.Add(Ixbelio32)

        ' The Override block comes last. After it, each of the five lists has grown by exactly 32
        ' entries, and the same index gives the same relay in every list.
        OverrideArray.Add(Override1)
        OverrideArray.Add(Override2)
        OverrideArray.Add(Override3)
        OverrideArray.Add(Override4)
        OverrideArray.Add(Override5)
        OverrideArray.Add(Override6)
        OverrideArray.Add(Override7)
        OverrideArray.Add(Override8)
        OverrideArray.Add(Override9)
        OverrideArray.Add(Override10)
        OverrideArray.Add(Override11)
        OverrideArray.Add(Override12)
        OverrideArray.Add(Override13)
        OverrideArray.Add(Override14)
        OverrideArray.Add(Override15)
        OverrideArray.Add(Override16)
        OverrideArray.Add(Override17)
        OverrideArray.Add(Override18)
        OverrideArray.Add(Override19)
        OverrideArray.Add(Override20)
        OverrideArray.Add(Override21)
        OverrideArray.Add(Override22)
        OverrideArray.Add(Override23)
        OverrideArray.Add(Override24)
        OverrideArray.Add(Override25)
        OverrideArray.Add(Override26)
        OverrideArray.Add(Override27)
        OverrideArray.Add(Override28)
        OverrideArray.Add(Override29)
        OverrideArray.Add(Override30)
        OverrideArray.Add(Override31)
        OverrideArray.Add(Override32)


    End Sub

End Class
