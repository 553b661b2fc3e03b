' Edits, for 32 relays in two banks of 16, whether each relay is free, on or flashing with a
' timer, or follows a counter, and keeps these choices as bytes in the controller's extended
' EEPROM. The same sixteen primary and sixteen secondary menus serve both banks; SelectFirst picks
' bank A (primaries at 952, secondaries at 968, relays 1-16) or bank B (984 and 1000, relays
' 17-32). Load and bank switches fill the menus and read the stored bytes into selections while
' LoadingForm blocks the change handlers. After that, each change stores one byte and sends
' ReloadLimits. The quick configuration menus reach the same handlers by setting selections in
' code.
Imports ConfigurationUtility

Public Class frmConnector
    ''' <summary>
    ''' Must be set by the caller before the form is shown, because Load reads EEPROM through it and
    ''' every store and write on this form goes through it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form is constructed, so a later change there is not
    ''' seen here; only the closing write uses it, while ReloadLimits passes True.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Starts True so that selection changes raised while menus are filled and loaded are ignored
    ''' by the change handlers; Load and the bank switch handlers clear it when they finish.
    ''' </summary>
    Public LoadingForm As Boolean = True
    ''' <summary>
    ''' Filled by DefineArrays so that index i holds the menu for control i+1 (Primary1 at 0); the
    ''' loaders and handlers use the same 0-15 offset that they add to the EEPROM base addresses.
    ''' </summary>
    Dim PrimaryArray As New ArrayList
    ''' <summary>
    ''' Parallel to PrimaryArray: index i holds the secondary menu of the same relay row, which is
    ''' shown only when that row's primary choice is a counter.
    ''' </summary>
    Dim SecondaryArray As New ArrayList
    Private Sub frmConnector_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Sends a fixed four-byte command when the form closes, going through the API path when
        ' UsingAPI is set; it is sent however the form is closed and whatever was changed.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H63})
    End Sub
    Private Sub frmConnector_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The arrays must exist before the loader indexes them, and the menus must be filled
        ' before a stored index can select an entry, so these three calls keep this order; bank A
        ' is shown first.
        DefineArrays()
        PopulateDropMenus_A()
        LoadDefaultMenuSelections_A()
        ' Only from here on do selection changes write to EEPROM.
        LoadingForm = False
    End Sub
#Region "Populate Drop Menus"
    ''' <summary>
    ''' Clears only the primary menus; the secondary menus keep their entries across bank switches.
    ''' Both callers set LoadingForm first, so the selection resets caused by clearing are not
    ''' stored.
    ''' </summary>
    Public Sub ClearMenus()
        Primary1.Items.Clear()
        Primary2.Items.Clear()
        Primary3.Items.Clear()
        Primary4.Items.Clear()
        Primary5.Items.Clear()
        Primary6.Items.Clear()
        Primary7.Items.Clear()
        Primary8.Items.Clear()
        Primary9.Items.Clear()
        Primary10.Items.Clear()
        Primary11.Items.Clear()
        Primary12.Items.Clear()
        Primary13.Items.Clear()
        Primary14.Items.Clear()
        Primary15.Items.Clear()
        Primary16.Items.Clear()
    End Sub
    ''' <summary>
    ''' Reads bank A's 16 primary bytes from 952 and its 16 secondary bytes from 968, one byte per
    ''' row, and turns them into selections. A read that returns Nothing leaves that half of the
    ''' menus untouched. Example: byte 35 at 954 selects 'Relay 3 is Controlled by Counter 3 and
    ''' is...' in Primary3 and shows Secondary3.
    ''' </summary>
    Public Sub LoadDefaultMenuSelections_A()
        Dim PrimaryValues() As Byte = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 952, 16)
        If PrimaryValues IsNot Nothing Then
            For i = 0 To 15
                ' These list items are Object, so the calls are late bound. A stored byte above 48
                ' is past the 49 entries and leaves the selection as it was.
                If PrimaryValues(i) < PrimaryArray(i).Items.Count Then PrimaryArray(i).selectedindex = PrimaryValues(i)
                ' Visibility follows the raw stored byte, not the resulting selection. Values 0-32
                ' (none, timer on, timer flashing) hide the secondary menu, and anything above 32
                ' shows it, even a value too large to select.
                If PrimaryValues(i) <= 32 Then
                    SecondaryArray(i).visible = False
                Else
                    SecondaryArray(i).visible = True
                End If
            Next
        End If
        ' Secondary bytes are applied after the primary loop whether or not the menu is visible,
        ' so a hidden menu still holds its stored choice.
        Dim SecondaryValues() As Byte = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 968, 16)
        If SecondaryValues IsNot Nothing Then
            For i = 0 To 15
                ' A stored value above 7 is past the eight bit entries and is skipped.
                If SecondaryValues(i) < SecondaryArray(i).Items.Count Then SecondaryArray(i).selectedindex = SecondaryValues(i)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same as LoadDefaultMenuSelections_A, but for bank B: primaries come from 984 and secondaries
    ''' from 1000, 32 bytes above bank A, as PrimaryChanged and SecondaryChanged use when
    ''' SelectFirst is unchecked. Example: the byte at 990 feeds Primary7, labelled relay 23.
    ''' </summary>
    Public Sub LoadDefaultMenuSelections_B()
        Dim PrimaryValues() As Byte = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 984, 16)
        If PrimaryValues IsNot Nothing Then
            For i = 0 To 15
                If PrimaryValues(i) < PrimaryArray(i).Items.Count Then PrimaryArray(i).selectedindex = PrimaryValues(i)
                If PrimaryValues(i) <= 32 Then
                    SecondaryArray(i).visible = False
                Else
                    SecondaryArray(i).visible = True
                End If
            Next
        End If
        Dim SecondaryValues() As Byte = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 1000, 16)
        If SecondaryValues IsNot Nothing Then
            For i = 0 To 15
                If SecondaryValues(i) < SecondaryArray(i).Items.Count Then SecondaryArray(i).selectedindex = SecondaryValues(i)
            Next
        End If
    End Sub
    ''' <summary>
    ''' The order of the Add calls sets the row index: the n-th control goes at n-1, matching the
    ''' Tag minus one that the change handlers use. Called only from Load; a second call would
    ''' append another 16 entries after the first.
    ''' </summary>
    Public Sub DefineArrays()
        PrimaryArray.Add(Primary1)
        PrimaryArray.Add(Primary2)
        PrimaryArray.Add(Primary3)
        PrimaryArray.Add(Primary4)
        PrimaryArray.Add(Primary5)
        PrimaryArray.Add(Primary6)
        PrimaryArray.Add(Primary7)
        PrimaryArray.Add(Primary8)
        PrimaryArray.Add(Primary9)
        PrimaryArray.Add(Primary10)
        PrimaryArray.Add(Primary11)
        PrimaryArray.Add(Primary12)
        PrimaryArray.Add(Primary13)
        PrimaryArray.Add(Primary14)
        PrimaryArray.Add(Primary15)
        PrimaryArray.Add(Primary16)
        SecondaryArray.Add(Secondary1)
        SecondaryArray.Add(Secondary2)
        SecondaryArray.Add(Secondary3)
        SecondaryArray.Add(Secondary4)
        SecondaryArray.Add(Secondary5)
        SecondaryArray.Add(Secondary6)
        SecondaryArray.Add(Secondary7)
        SecondaryArray.Add(Secondary8)
        SecondaryArray.Add(Secondary9)
        SecondaryArray.Add(Secondary10)
        SecondaryArray.Add(Secondary11)
        SecondaryArray.Add(Secondary12)
        SecondaryArray.Add(Secondary13)
        SecondaryArray.Add(Secondary14)
        SecondaryArray.Add(Secondary15)
        SecondaryArray.Add(Secondary16)
    End Sub
    ''' <summary>
    ''' Builds the 49 shared condition texts (0 none, 1-16 timer on, 17-32 timer flashing, 33-48
    ''' counter) and adds them to all sixteen primary menus labelled relays 1-16, so a menu's
    ''' SelectedIndex equals the byte kept in EEPROM. Only entries 0-48 of Items1 are filled, and
    ''' the loop reads just those.
    ''' </summary>
    Public Sub PopulateDropMenus_A()
        Dim Items1(1000) As String
        Items1(0) = "is Not Controlled by a Timer or Counter"
        Items1(1) = "is On while Timer 1 is Active"
        Items1(2) = "is On while Timer 2 is Active"
        Items1(3) = "is On while Timer 3 is Active"
        Items1(4) = "is On while Timer 4 is Active"
        Items1(5) = "is On while Timer 5 is Active"
        Items1(6) = "is On while Timer 6 is Active"
        Items1(7) = "is On while Timer 7 is Active"
        Items1(8) = "is On while Timer 8 is Active"
        Items1(9) = "is On while Timer 9 is Active"
        Items1(10) = "is On while Timer 10 is Active"
        Items1(11) = "is On while Timer 11 is Active"
        Items1(12) = "is On while Timer 12 is Active"
        Items1(13) = "is On while Timer 13 is Active"
        Items1(14) = "is On while Timer 14 is Active"
        Items1(15) = "is On while Timer 15 is Active"
        Items1(16) = "is On while Timer 16 is Active"
        Items1(17) = "is Flashing while Timer 1 is Active"
        Items1(18) = "is Flashing while Timer 2 is Active"
        Items1(19) = "is Flashing while Timer 3 is Active"
        Items1(20) = "is Flashing while Timer 4 is Active"
        Items1(21) = "is Flashing while Timer 5 is Active"
        Items1(22) = "is Flashing while Timer 6 is Active"
        Items1(23) = "is Flashing while Timer 7 is Active"
        Items1(24) = "is Flashing while Timer 8 is Active"
        Items1(25) = "is Flashing while Timer 9 is Active"
        Items1(26) = "is Flashing while Timer 10 is Active"
        Items1(27) = "is Flashing while Timer 11 is Active"
        Items1(28) = "is Flashing while Timer 12 is Active"
        Items1(29) = "is Flashing while Timer 13 is Active"
        Items1(30) = "is Flashing while Timer 14 is Active"
        Items1(31) = "is Flashing while Timer 15 is Active"
        Items1(32) = "is Flashing while Timer 16 is Active"
        Items1(33) = "is Controlled by Counter 1 and is..."
        Items1(34) = "is Controlled by Counter 2 and is..."
        Items1(35) = "is Controlled by Counter 3 and is..."
        Items1(36) = "is Controlled by Counter 4 and is..."
        Items1(37) = "is Controlled by Counter 5 and is..."
        Items1(38) = "is Controlled by Counter 6 and is..."
        Items1(39) = "is Controlled by Counter 7 and is..."
        Items1(40) = "is Controlled by Counter 8 and is..."
        Items1(41) = "is Controlled by Counter 9 and is..."
        Items1(42) = "is Controlled by Counter 10 and is..."
        Items1(43) = "is Controlled by Counter 11 and is..."
        Items1(44) = "is Controlled by Counter 12 and is..."
        Items1(45) = "is Controlled by Counter 13 and is..."
        Items1(46) = "is Controlled by Counter 14 and is..."
        Items1(47) = "is Controlled by Counter 15 and is..."
        Items1(48) = "is Controlled by Counter 16 and is..."

        ' Adds rather than replaces, so the bank switch handlers call ClearMenus before this.
        For i = 0 To 48
            Primary1.Items.Add("Relay 1 " & Items1(i))
            Primary2.Items.Add("Relay 2 " & Items1(i))
            Primary3.Items.Add("Relay 3 " & Items1(i))
            Primary4.Items.Add("Relay 4 " & Items1(i))
            Primary5.Items.Add("Relay 5 " & Items1(i))
            Primary6.Items.Add("Relay 6 " & Items1(i))
            Primary7.Items.Add("Relay 7 " & Items1(i))
            Primary8.Items.Add("Relay 8 " & Items1(i))
            Primary9.Items.Add("Relay 9 " & Items1(i))
            Primary10.Items.Add("Relay 10 " & Items1(i))
            Primary11.Items.Add("Relay 11 " & Items1(i))
            Primary12.Items.Add("Relay 12 " & Items1(i))
            Primary13.Items.Add("Relay 13 " & Items1(i))
            Primary14.Items.Add("Relay 14 " & Items1(i))
            Primary15.Items.Add("Relay 15 " & Items1(i))
            Primary16.Items.Add("Relay 16 " & Items1(i))
        Next
    End Sub
    ''' <summary>
    ''' Same texts and indices as PopulateDropMenus_A; only the relay labels differ (17-32), because
    ''' bank B reuses the same sixteen controls for the upper relays.
    ''' </summary>
    Public Sub PopulateDropMenus_B()
        Dim Items1(1000) As String
        Items1(0) = "is Not Controlled by a Timer or Counter"
        Items1(1) = "is On while Timer 1 is Active"
        Items1(2) = "is On while Timer 2 is Active"
        Items1(3) = "is On while Timer 3 is Active"
        Items1(4) = "is On while Timer 4 is Active"
        Items1(5) = "is On while Timer 5 is Active"
        Items1(6) = "is On while Timer 6 is Active"
        Items1(7) = "is On while Timer 7 is Active"
        Items1(8) = "is On while Timer 8 is Active"
        Items1(9) = "is On while Timer 9 is Active"
        Items1(10) = "is On while Timer 10 is Active"
        Items1(11) = "is On while Timer 11 is Active"
        Items1(12) = "is On while Timer 12 is Active"
        Items1(13) = "is On while Timer 13 is Active"
        Items1(14) = "is On while Timer 14 is Active"
        Items1(15) = "is On while Timer 15 is Active"
        Items1(16) = "is On while Timer 16 is Active"
        Items1(17) = "is Flashing while Timer 1 is Active"
        Items1(18) = "is Flashing while Timer 2 is Active"
        Items1(19) = "is Flashing while Timer 3 is Active"
        Items1(20) = "is Flashing while Timer 4 is Active"
        Items1(21) = "is Flashing while Timer 5 is Active"
        Items1(22) = "is Flashing while Timer 6 is Active"
        Items1(23) = "is Flashing while Timer 7 is Active"
        Items1(24) = "is Flashing while Timer 8 is Active"
        Items1(25) = "is Flashing while Timer 9 is Active"
        Items1(26) = "is Flashing while Timer 10 is Active"
        Items1(27) = "is Flashing while Timer 11 is Active"
        Items1(28) = "is Flashing while Timer 12 is Active"
        Items1(29) = "is Flashing while Timer 13 is Active"
        Items1(30) = "is Flashing while Timer 14 is Active"
        Items1(31) = "is Flashing while Timer 15 is Active"
        Items1(32) = "is Flashing while Timer 16 is Active"
        Items1(33) = "is Controlled by Counter 1 and is..."
        Items1(34) = "is Controlled by Counter 2 and is..."
        Items1(35) = "is Controlled by Counter 3 and is..."
        Items1(36) = "is Controlled by Counter 4 and is..."
        Items1(37) = "is Controlled by Counter 5 and is..."
        Items1(38) = "is Controlled by Counter 6 and is..."
        Items1(39) = "is Controlled by Counter 7 and is..."
        Items1(40) = "is Controlled by Counter 8 and is..."
        Items1(41) = "is Controlled by Counter 9 and is..."
        Items1(42) = "is Controlled by Counter 10 and is..."
        Items1(43) = "is Controlled by Counter 11 and is..."
        Items1(44) = "is Controlled by Counter 12 and is..."
        Items1(45) = "is Controlled by Counter 13 and is..."
        Items1(46) = "is Controlled by Counter 14 and is..."
        Items1(47) = "is Controlled by Counter 15 and is..."
        Items1(48) = "is Controlled by Counter 16 and is..."
        For i = 0 To 48
            Primary1.Items.Add("Relay 17 " & Items1(i))
            Primary2.Items.Add("Relay 18 " & Items1(i))
            Primary3.Items.Add("Relay 19 " & Items1(i))
            Primary4.Items.Add("Relay 20 " & Items1(i))
            Primary5.Items.Add("Relay 21 " & Items1(i))
            Primary6.Items.Add("Relay 22 " & Items1(i))
            Primary7.Items.Add("Relay 23 " & Items1(i))
            Primary8.Items.Add("Relay 24 " & Items1(i))
            Primary9.Items.Add("Relay 25 " & Items1(i))
            Primary10.Items.Add("Relay 26 " & Items1(i))
            Primary11.Items.Add("Relay 27 " & Items1(i))
            Primary12.Items.Add("Relay 28 " & Items1(i))
            Primary13.Items.Add("Relay 29 " & Items1(i))
            Primary14.Items.Add("Relay 30 " & Items1(i))
            Primary15.Items.Add("Relay 31 " & Items1(i))
            Primary16.Items.Add("Relay 32 " & Items1(i))
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Handles all sixteen primary menus. The control's Tag holds its row number, and the row minus
    ''' one is the offset into the bank. Example: Primary5 with Tag 5 set to 'Counter 2' (index 34)
    ''' writes byte 34 to 956 in bank A or 988 in bank B, shows Secondary5, then sends ReloadLimits.
    ''' </summary>
    Private Sub PrimaryChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Primary1.SelectedIndexChanged, Primary10.SelectedIndexChanged, Primary11.SelectedIndexChanged, Primary12.SelectedIndexChanged, Primary13.SelectedIndexChanged, Primary14.SelectedIndexChanged, Primary15.SelectedIndexChanged, Primary16.SelectedIndexChanged, Primary2.SelectedIndexChanged, Primary3.SelectedIndexChanged, Primary4.SelectedIndexChanged, Primary5.SelectedIndexChanged, Primary6.SelectedIndexChanged, Primary7.SelectedIndexChanged, Primary8.SelectedIndexChanged, Primary9.SelectedIndexChanged
        ' Skips changes raised while menus are cleared, filled or loaded from EEPROM, so stored
        ' values are not rewritten and no command is sent then.
        If LoadingForm = True Then Exit Sub
        ' sender and its Tag are late bound; a Tag of n gives offset n-1.
        Dim RelayNumber As Integer = Int(sender.tag) - 1
        Dim RelayValue As Integer = sender.SelectedIndex
        If SelectFirst.Checked = True Then
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 952 + RelayNumber, New Byte() {RelayValue})
            ' Same rule as the loaders: only counter entries, index 33 and up, show the secondary
            ' menu.
            If RelayValue <= 32 Then SecondaryArray(RelayNumber).visible = False Else SecondaryArray(RelayNumber).visible = True
        Else
            ' When SelectFirst is unchecked the write goes to bank B, 32 bytes above bank A.
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 984 + RelayNumber, New Byte() {RelayValue})
            If RelayValue <= 32 Then SecondaryArray(RelayNumber).visible = False Else SecondaryArray(RelayNumber).visible = True
        End If
        ' Sent after every stored change, so a quick configuration sends it once for each menu
        ' whose selection it changes.
        ReloadLimits()
    End Sub
    ''' <summary>
    ''' Fixed two-byte command sent with the API flag forced to True, whatever UsingAPI holds.
    ''' </summary>
    Public Sub ReloadLimits()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H68}) 'receive individual limits
    End Sub
    ''' <summary>
    ''' Stores a secondary choice for the row in the Tag, at 968 plus the offset in bank A or 1000
    ''' plus the offset in bank B; for example, Secondary3 (Tag 3) at index 6 goes to 970 or 1002.
    ''' Visibility is not touched here, because only the primary choice controls it.
    ''' </summary>
    Private Sub SecondaryChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Secondary1.SelectedIndexChanged, Secondary10.SelectedIndexChanged, Secondary11.SelectedIndexChanged, Secondary12.SelectedIndexChanged, Secondary13.SelectedIndexChanged, Secondary14.SelectedIndexChanged, Secondary15.SelectedIndexChanged, Secondary16.SelectedIndexChanged, Secondary2.SelectedIndexChanged, Secondary3.SelectedIndexChanged, Secondary4.SelectedIndexChanged, Secondary5.SelectedIndexChanged, Secondary6.SelectedIndexChanged, Secondary7.SelectedIndexChanged, Secondary8.SelectedIndexChanged, Secondary9.SelectedIndexChanged
        If LoadingForm = True Then Exit Sub
        Dim RelayNumber As Integer = Int(sender.tag) - 1
        Dim RelayValue As Integer = sender.SelectedIndex
        If SelectFirst.Checked = True Then NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 968 + RelayNumber, New Byte() {RelayValue}) Else NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 1000 + RelayNumber, New Byte() {RelayValue})
        ReloadLimits()
    End Sub
    ''' <summary>
    ''' Runs on any change of SelectFirst.Checked, unchecking included, and always reloads bank A.
    ''' </summary>
    Private Sub SelectFirst_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFirst.CheckedChanged
        If LoadingForm = True Then Exit Sub
        ' The form is disabled and LoadingForm is set during the rebuild, so neither user input
        ' nor the events raised by clearing and selecting can write to EEPROM.
        Me.Enabled = False
        LoadingForm = True
        ClearMenus()
        PopulateDropMenus_A()
        LoadDefaultMenuSelections_A()
        LoadingForm = False
        Me.Enabled = True
        ' The quick configuration menus are reset after LoadingForm is cleared; index 0 matches
        ' none of their branches, so this changes no relay selection.
        QuickConfiguration1.SelectedIndex = 0
        QuickConfiguration1.Text = "Quick Configuration...."
        QuickConfiguration2.SelectedIndex = 0
        QuickConfiguration2.Text = "Quick Configuration...."
    End Sub
    ''' <summary>
    ''' Mirror of SelectFirst_CheckedChanged for bank B, with labels for relays 17-32 and reads from
    ''' 984 and 1000; it also runs on both checking and unchecking.
    ''' </summary>
    Private Sub SelectSecond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectSecond.CheckedChanged
        If LoadingForm = True Then Exit Sub
        Me.Enabled = False
        LoadingForm = True
        ClearMenus()
        PopulateDropMenus_B()
        LoadDefaultMenuSelections_B()
        LoadingForm = False
        Me.Enabled = True
        QuickConfiguration1.SelectedIndex = 0
        QuickConfiguration1.Text = "Quick Configuration...."
        QuickConfiguration2.SelectedIndex = 0
        QuickConfiguration2.Text = "Quick Configuration...."
    End Sub
    ''' <summary>
    ''' Applies one choice to rows 1-8 of the current bank. Index n from 1 to 16 selects counter n
    ''' (entry 32+n) in all eight primaries, with secondaries 0-7 in row order. Index 17 and up
    ''' selects entry 16+index (counter index-16), with secondaries 7-0. Example: index 20 selects
    ''' entry 36 (counter 4) and sets Secondary1 to 7, down to Secondary8 at 0. Assignments that
    ''' change a selection raise PrimaryChanged or SecondaryChanged, which store the byte in the
    ''' checked bank.
    ''' </summary>
    Private Sub QuickConfiguration1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuickConfiguration1.SelectedIndexChanged
        ' Indices 1 and 2 are handled here and then again by the range test below, which sets the
        ' same entries 33 and 34.
        If QuickConfiguration1.SelectedIndex = 1 Then
            Primary1.SelectedIndex = 33
            Primary2.SelectedIndex = 33
            Primary3.SelectedIndex = 33
            Primary4.SelectedIndex = 33
            Primary5.SelectedIndex = 33
            Primary6.SelectedIndex = 33
            Primary7.SelectedIndex = 33
            Primary8.SelectedIndex = 33
            ForwardOrder()
        End If
        If QuickConfiguration1.SelectedIndex = 2 Then
            Primary1.SelectedIndex = 34
            Primary2.SelectedIndex = 34
            Primary3.SelectedIndex = 34
            Primary4.SelectedIndex = 34
            Primary5.SelectedIndex = 34
            Primary6.SelectedIndex = 34
            Primary7.SelectedIndex = 34
            Primary8.SelectedIndex = 34
            ForwardOrder()
        End If
        ' And evaluates both sides; this range maps index n to entry 32+n, so 5 gives 37, counter
        ' 5.
        If QuickConfiguration1.SelectedIndex > 0 And QuickConfiguration1.SelectedIndex < 17 Then
            Primary1.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            Primary2.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            Primary3.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            Primary4.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            Primary5.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            Primary6.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            Primary7.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            Primary8.SelectedIndex = 32 + QuickConfiguration1.SelectedIndex
            ForwardOrder()
        ElseIf QuickConfiguration1.SelectedIndex > 16 Then
            Primary1.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            Primary2.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            Primary3.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            Primary4.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            Primary5.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            Primary6.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            Primary7.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            Primary8.SelectedIndex = 16 + QuickConfiguration1.SelectedIndex
            ReverseOrder()
        End If
    End Sub
    ''' <summary>
    ''' Gives rows 1-8 distinct secondary entries in ascending order, with row 1 at 0 and row 8 at
    ''' 7; each change is stored through SecondaryChanged.
    ''' </summary>
    Public Sub ForwardOrder()
        Secondary1.SelectedIndex = 0
        Secondary2.SelectedIndex = 1
        Secondary3.SelectedIndex = 2
        Secondary4.SelectedIndex = 3
        Secondary5.SelectedIndex = 4
        Secondary6.SelectedIndex = 5
        Secondary7.SelectedIndex = 6
        Secondary8.SelectedIndex = 7
    End Sub
    ''' <summary>
    ''' Same eight rows with the order reversed: row 1 at 7 and row 8 at 0.
    ''' </summary>
    Public Sub ReverseOrder()
        Secondary1.SelectedIndex = 7
        Secondary2.SelectedIndex = 6
        Secondary3.SelectedIndex = 5
        Secondary4.SelectedIndex = 4
        Secondary5.SelectedIndex = 3
        Secondary6.SelectedIndex = 2
        Secondary7.SelectedIndex = 1
        Secondary8.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Same mapping as QuickConfiguration1_SelectedIndexChanged, applied to rows 9-16 and
    ''' Secondary9-16; for example, index 3 selects entry 35 (counter 3) in Primary9 through
    ''' Primary16 with secondaries in ascending order.
    ''' </summary>
    Private Sub QuickConfiguration2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuickConfiguration2.SelectedIndexChanged
        If QuickConfiguration2.SelectedIndex = 1 Then
            Primary9.SelectedIndex = 33
            Primary10.SelectedIndex = 33
            Primary11.SelectedIndex = 33
            Primary12.SelectedIndex = 33
            Primary13.SelectedIndex = 33
            Primary14.SelectedIndex = 33
            Primary15.SelectedIndex = 33
            Primary16.SelectedIndex = 33
            ForwardOrder2()
        End If
        If QuickConfiguration2.SelectedIndex = 2 Then
            Primary9.SelectedIndex = 34
            Primary10.SelectedIndex = 34
            Primary11.SelectedIndex = 34
            Primary12.SelectedIndex = 34
            Primary13.SelectedIndex = 34
            Primary14.SelectedIndex = 34
            Primary15.SelectedIndex = 34
            Primary16.SelectedIndex = 34
            ForwardOrder2()
        End If
        If QuickConfiguration2.SelectedIndex > 0 And QuickConfiguration2.SelectedIndex < 17 Then
            Primary9.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            Primary10.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            Primary11.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            Primary12.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            Primary13.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            Primary14.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            Primary15.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            Primary16.SelectedIndex = 32 + QuickConfiguration2.SelectedIndex
            ForwardOrder2()
        ElseIf QuickConfiguration2.SelectedIndex > 16 Then
            Primary9.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            Primary10.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            Primary11.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            Primary12.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            Primary13.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            Primary14.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            Primary15.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            Primary16.SelectedIndex = 16 + QuickConfiguration2.SelectedIndex
            ReverseOrder2()
        End If
    End Sub
    ''' <summary>
    ''' Rows 9-16 ascending: Secondary9 at 0 up to Secondary16 at 7.
    ''' </summary>
    Public Sub ForwardOrder2()
        Secondary9.SelectedIndex = 0
        Secondary10.SelectedIndex = 1
        Secondary11.SelectedIndex = 2
        Secondary12.SelectedIndex = 3
        Secondary13.SelectedIndex = 4
        Secondary14.SelectedIndex = 5
        Secondary15.SelectedIndex = 6
        Secondary16.SelectedIndex = 7
    End Sub
    ''' <summary>
    ''' Rows 9-16 descending: Secondary9 at 7 down to Secondary16 at 0.
    ''' </summary>
    Public Sub ReverseOrder2()
        Secondary9.SelectedIndex = 7
        Secondary10.SelectedIndex = 6
        Secondary11.SelectedIndex = 5
        Secondary12.SelectedIndex = 4
        Secondary13.SelectedIndex = 3
        Secondary14.SelectedIndex = 2
        Secondary15.SelectedIndex = 1
        Secondary16.SelectedIndex = 0
    End Sub

End Class
