''' <summary>
''' Queries an attached device through NCDComponent1 and, from its replies, fills the Commands list
''' with the titles of guides and command sets for that device, then opens a document for whichever
''' title the user picks. On Load, two exchanges run in order: the first returns five bytes that are
''' shown in Line1 to Line5, and the second returns one byte kept as Fac. Fac and the first of the
''' five bytes together decide which titles are added. When a title is picked, its exact text is
''' matched to a fixed address, and LinkTo hands that address to the operating system to open.
''' </summary>
Public Class frmDeviceIdentificationOlderDevices
    ''' <summary>
    ''' Must be assigned by the code that creates the form before the form loads, because Load uses
    ''' it at once. If it is still Nothing, Load throws a NullReferenceException.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' Runs each exchange the same way: Purge, then the two command bytes 254 and a command code,
    ''' then one ReadByte call for each expected reply byte. The reads are synchronous, so the form
    ''' does not finish loading until the device has answered.
    ''' </summary>
    Sub frmDeviceIdentification_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(246)
        Dim Serial1 As Integer = NCDComponent1.ReadByte
        Dim Serial2 As Integer = NCDComponent1.ReadByte
        Dim Serial3 As Integer = NCDComponent1.ReadByte
        Dim Serial4 As Integer = NCDComponent1.ReadByte
        Dim Serial5 As Integer = NCDComponent1.ReadByte
        ' The five values are shown in decimal. Serial1 is also kept for choosing the device
        ' family below.
        Line1.Text = Serial1.ToString
        Line2.Text = Serial2.ToString
        Line3.Text = Serial3.ToString
        Line4.Text = Serial4.ToString
        Line5.Text = Serial5.ToString

        ' The second exchange starts with its own Purge, so bytes left over from the first
        ' exchange are not read as Fac.
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(4)
        Dim Fac As Integer = NCDComponent1.ReadByte

        ' The branches are tested in order and only the first match adds items, so the Fac test
        ' takes priority over any Serial1 value. For example, Fac = 1 with Serial1 = 64 gives the
        ' R1x/R2x list and not the Reactor list.
        If Fac = &H0 Or Fac = &H1 Then
            Commands.Items.Add("R1x/R2x/ZR1x/ZR2x Series Devices")
            Commands.Items.Add("ZRS RS-232 Serial Quick Start Guide")
            Commands.Items.Add("ZUSB USB Quick Start Guide")
            Commands.Items.Add("ZBT Bluetooth Quick Start Guide")
            Commands.Items.Add("ZigBee Wirelss Quick Start Guide")
            Commands.Items.Add("802.15.4 Wirelss Quick Start Guide")
            Commands.Items.Add("XSC Long Range Wirelss Quick Start Guide")
            Commands.Items.Add("Wi-Fi Quick Start Guide")
        ElseIf Serial1 = 128 Then
            Commands.Items.Add("R1x/R2x/ZR1x/ZR2x Series Devices")
            Commands.Items.Add("ZRS RS-232 Serial Quick Start Guide")
            Commands.Items.Add("ZUSB USB Quick Start Guide")
            Commands.Items.Add("ZBT Bluetooth Quick Start Guide")
            Commands.Items.Add("ZigBee Wirelss Quick Start Guide")
            Commands.Items.Add("802.15.4 Wirelss Quick Start Guide")
            Commands.Items.Add("XSC Long Range Wirelss Quick Start Guide")
            Commands.Items.Add("Wi-Fi Quick Start Guide")
        ElseIf Serial1 = -1 Or Serial1 = &H55 Then
            If NCDComponent1.R8xPro.Test2Ways = True Then
                Commands.Items.Add("Pro Series Relay Control Command Set")
            ElseIf Serial1 = -1 Then
                Commands.Items.Add("PWM Series Command Set")
            End If
        ElseIf Serial1 < 12 Or Serial1 = 32 Then
            Commands.Items.Add("ProXR Standard Relay Control Command Set")
            If Serial1 = &H2 Then
                Commands.Items.Add("AD8 8-Channel Analog to Digital Conversion Command Set")
            End If
            If Serial1 = &H3 Then
                Commands.Items.Add("UXP Potentiometer Control Command Set")
            End If
            If Serial1 = &H4 Then
                Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set")
            End If
            If Serial1 = &H5 Then
                Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set")
            End If
            ' Code 6 adds all three titles that codes 3, 4 and 5 add one at a time, in that same
            ' order.
            If Serial1 = &H6 Then
                Commands.Items.Add("UXP Potentiometer Control Command Set")
                Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set")
                Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set")
            End If
        Else
            ' Only 64 and 65 add titles in this branch. Any other first byte that reaches here,
            ' such as 100, leaves Commands empty.
            If Serial1 = 64 Then
                Commands.Items.Add("Reactor Series Quick Start Guide")
                Commands.Items.Add("ZRS RS-232 Serial Quick Start Guide")
                Commands.Items.Add("ZUSB USB Quick Start Guide")
                Commands.Items.Add("ZBT Bluetooth Quick Start Guide")
                Commands.Items.Add("ZigBee Mesh Quick Start Guide")
                Commands.Items.Add("802.15.4 Wirelss Quick Start Guide")
                Commands.Items.Add("XSC Long Range Wirelss Quick Start Guide")
                Commands.Items.Add("Ethernet ME Quick Start Guide")
                Commands.Items.Add("Ethernet Web-i Quick Start Guide")
                Commands.Items.Add("Wi-Fi Quick Start Guide")
            End If
            If Serial1 = 65 Then
                Commands.Items.Add("Ixbelio Series Quick Start Guide")
                Commands.Items.Add("ZRS RS-232 Serial Quick Start Guide")
                Commands.Items.Add("ZUSB USB Quick Start Guide")
                Commands.Items.Add("ZBT Bluetooth Quick Start Guide")
                Commands.Items.Add("ZigBee Wirelss Quick Start Guide")
                Commands.Items.Add("802.15.4 Wirelss Quick Start Guide")
                Commands.Items.Add("XSC Long Range Wirelss Quick Start Guide")
                Commands.Items.Add("Ethernet ME Quick Start Guide")
                Commands.Items.Add("Ethernet Web-i Quick Start Guide")
                Commands.Items.Add("Wi-Fi Quick Start Guide")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each If compares the selected title with a fixed label, and the label sets the document that
    ''' opens. The same title opens the same document no matter which Load branch added it. Changing
    ''' an item's text in Load therefore needs the same change here, or picking that item opens
    ''' nothing.
    ''' </summary>
    Private Sub Commands_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commands.SelectedIndexChanged
        If Commands.SelectedItem.ToString = "Reactor Series Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/manuals/Reactor.pdf")
        End If
        If Commands.SelectedItem.ToString = "Ixbelio Series Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/manuals/Ixbelio.pdf")
        End If
        If Commands.SelectedItem.ToString = "R1x/R2x/ZR1x/ZR2x Series Devices" Then
            LinkTo("http://assets.devicemaker.example/manuals/R2X.PDF")
        End If
        If Commands.SelectedItem.ToString = "Pro Series Relay Control Command Set" Then
            LinkTo("http://assets.devicemaker.example/manuals/R4xR8xPro.PDF")
        End If
        If Commands.SelectedItem.ToString = "PWM Series Command Set" Then
            LinkTo("http://assets.devicemaker.example/manuals/PWM8x.PDF")
        End If
        If Commands.SelectedItem.ToString = "ZRS RS-232 Serial Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/ZRS_RS-232_Quick_Start_Guide.pdf ")
        End If
        If Commands.SelectedItem.ToString = "ZUSB USB Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/ZUSB_Quick_Start_Guide.pdf")
        End If
        If Commands.SelectedItem.ToString = "ZBT Bluetooth Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/Bluetooth_Quick_Start_Guide.pdf")
        End If
        If Commands.SelectedItem.ToString = "ZigBee Mesh Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/ZigBee_Mesh_Quick_Start_Guide.pdf ")
        End If
        If Commands.SelectedItem.ToString = "802.15.4 Wirelss Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/802.15.4_Quick_Start_Guide.pdf ")
        End If
        If Commands.SelectedItem.ToString = "XSC Long Range Wirelss Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/XSC_Quick_Start_Guide.pdf ")
        End If
        If Commands.SelectedItem.ToString = "Ethernet ME Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/Ethernet_ME_Quick_Start_Guide.pdf")
        End If
        If Commands.SelectedItem.ToString = "Ethernet Web-i Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/Ethernet_Web-i_Quick_Start_Guide.pdf")
        End If
        If Commands.SelectedItem.ToString = "Wi-Fi Quick Start Guide" Then
            LinkTo("http://assets.devicemaker.example/QSG/Wi-Fi_Quick_Start_Guide.pdf")
        End If
        If Commands.SelectedItem.ToString = "Getting Started Guide (Required Reading)" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/PROXR_QUICKSTART_GUIDES")
        End If
        If Commands.SelectedItem.ToString = "Device Communications (Required Reading)" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/DeviceCommunications")
        End If
        If Commands.SelectedItem.ToString = "ProXR Enhanced Relay Control Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/ProXREnhanced")
        End If
        If Commands.SelectedItem.ToString = "ProXR Enhanced Relay Timer Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/ProXRTimers")
        End If
        If Commands.SelectedItem.ToString = "AD8 8-Channel Analog to Digital Conversion Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/AD8Commands")
        End If
        If Commands.SelectedItem.ToString = "UXP SCAN Series Contact Closure Input Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/SCANCommands")
        End If
        If Commands.SelectedItem.ToString = "UXP Potentiometer Control Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/POTCommands")
        End If
        If Commands.SelectedItem.ToString = "UXP AD1216 Analog to Digital Conversion Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/AD1216Commands")
        End If
        If Commands.SelectedItem.ToString = "Scratchpad Memory Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/ScratchpadMemory")
        End If
        If Commands.SelectedItem.ToString = "AVA Security Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/AVACommands")
        End If
        If Commands.SelectedItem.ToString = "E3C Device Networking Command Set" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/E3CCommands")
        End If
        If Commands.SelectedItem.ToString = "Device Configuration Settings EEPROM Memory Map" Then
            LinkTo("http://www.devicemaker.example/Relay/Device/EEPROMMemoryMap")
        End If

    End Sub

    ''' <summary>
    ''' Process.Start opens the address with its default shell handler, usually the web browser for
    ''' these addresses. Any exception is caught and ignored, so a failure to open causes no message
    ''' and leaves the form open.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
End Class
