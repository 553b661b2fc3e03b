' Turns a click on a node of the Samples tree into a ready-made I2C transaction or an address
' preset. The handler compares the selected node's text against a long run of independent If
' blocks. Each matching block fills the form controls Address, TXBytes, RXBytes and txArray (and
' sometimes A0 or rxArray), then calls I2C_COM, which works from those controls. Address-only
' nodes make no transfer, and most command nodes leave Address unchanged, so the value picked
' earlier stays in place for them. No block exits early, so a node whose text satisfies several
' conditions runs every matching transfer in file order. The last two groups also call
' I2C_OUT_FAST directly.
Partial Public Class frmI2C
    ''' <summary>
    ''' Runs on every AfterSelect and compares Samples.SelectedNode.ToString, which WinForms renders
    ''' as "TreeNode: " followed by the node Text. Each string below must therefore match a node's
    ''' Text exactly, spacing included; the text demo node has two spaces. A node that matches no
    ''' block changes nothing but A0. Clicking the node that is already selected raises no
    ''' AfterSelect, so repeating a sample means selecting another node first.
    ''' </summary>
    Private Sub Samples_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Samples.AfterSelect


        ' A0 is cleared on every selection before any block runs. The read-only nodes below set it
        ' to 1, so that 1 lasts only until the next node is selected.
        A0.Text = 0

        '24LC515 EEPROM
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer
        ' Max is set only inside the EEPROM branch, to 19: 2 leading bytes + 16 data bytes + 1,
        ' the TXBytes count of the write demos. The Read Demo's receive count is Max - 3 = 16.
        Dim Max As Integer
        ' Root is the root of the selected node, found by walking up its parents. So the EEPROM
        ' demos below run only when the selected node sits under the EEPROM node.
        Dim Root As System.Windows.Forms.TreeNode = Samples.SelectedNode
        ' Stops at the first node with no parent. If a top-level node is selected, the body never
        ' runs and Root is that node itself, so selecting the EEPROM root alone matches none of
        ' the demos inside.
        Do While Root.Parent IsNot Nothing
            Root = Root.Parent
        Loop
        ' Root's text is tested, not the selected node's. An EEPROM demo at any depth under that
        ' root still runs, while a leaf with the same text under another root skips this branch
        ' and matches nothing below.
        If Root.ToString = "TreeNode: 24LC515 EEPROM" Then
            Max = 19
            If Samples.SelectedNode.ToString = "TreeNode: Write Demo 1" Then
                ' TXBytes is one more than the highest txArray slot filled, a pattern every block
                ' in this handler follows: 19 here with slots 1 to 18, and 3 elsewhere with slots
                ' 1 and 2.
                TXBytes.Value = Max
                ' x runs from 4 to 19 and fills txArray(3) through txArray(18) with x - 3, so the
                ' 16 data bytes are 1 to 16: x = 4 gives slot 3 the value 1, and x = 19 gives slot
                ' 18 the value 16.
                For x = 4 To Max
                    txArray(x - 1).Text = (x - 3).ToString
                Next
                ' The loop starts at slot 3, so the two leading bytes are set here. They are 0 in
                ' all five write demos and in the Read Demo, so the read uses the same two leading
                ' bytes the writes used.
                txArray(1).Text = 0
                txArray(2).Text = 0
                ' RXBytes 0 makes this a write with no read phase, as in every block below that
                ' sets it to 0.
                RXBytes.Value = 0
                I2C_COM()
            End If
            If Samples.SelectedNode.ToString = "TreeNode: Write Demo 2" Then
                TXBytes.Value = Max
                For x = 4 To Max
                    ' 20 - x reverses Demo 1: x = 4 gives slot 3 the value 16, and x = 19 gives
                    ' slot 18 the value 1.
                    txArray(x - 1).Text = (20 - x).ToString
                Next
                txArray(1).Text = 0
                txArray(2).Text = 0
                RXBytes.Value = 0
                I2C_COM()
            End If
            If Samples.SelectedNode.ToString = "TreeNode: Write Demo 3" Then
                TXBytes.Value = Max
                txArray(1).Text = 0
                txArray(2).Text = 0
                ' Slots 3 to 18 hold 255, then single bits 128 down to 1, then 3, 7, 15, 31, 63
                ' and 127 (each one less than a power of two), then a final 0, making 16 data
                ' bytes.
                txArray(3).Text = 255
                txArray(4).Text = 128
                txArray(5).Text = 64
                txArray(6).Text = 32
                txArray(7).Text = 16
                txArray(8).Text = 8
                txArray(9).Text = 4
                txArray(10).Text = 2
                txArray(11).Text = 1
                txArray(12).Text = 3
                txArray(13).Text = 7
                txArray(14).Text = 15
                txArray(15).Text = 31
                txArray(16).Text = 63
                txArray(17).Text = 127
                txArray(18).Text = 0
                RXBytes.Value = 0
                I2C_COM()
            End If
            If Samples.SelectedNode.ToString = "TreeNode: Write Demo 4" Then
                TXBytes.Value = Max
                txArray(1).Text = 0
                txArray(2).Text = 0
                ' Mirrors Demo 3: 1, 3, 7 and so on up to 255, then single bits 128 down to 2,
                ' then 0, again 16 data bytes.
                txArray(3).Text = 1
                txArray(4).Text = 3
                txArray(5).Text = 7
                txArray(6).Text = 15
                txArray(7).Text = 31
                txArray(8).Text = 63
                txArray(9).Text = 127
                txArray(10).Text = 255
                txArray(11).Text = 128
                txArray(12).Text = 64
                txArray(13).Text = 32
                txArray(14).Text = 16
                txArray(15).Text = 8
                txArray(16).Text = 4
                txArray(17).Text = 2
                txArray(18).Text = 0
                RXBytes.Value = 0
                I2C_COM()
            End If
            If Samples.SelectedNode.ToString = "TreeNode: Write Demo 5" Then
                TXBytes.Value = Max
                txArray(1).Text = 0
                txArray(2).Text = 0
                ' All 16 data bytes after the two leading zeros are 255.
                txArray(3).Text = 255
                txArray(4).Text = 255
                txArray(5).Text = 255
                txArray(6).Text = 255
                txArray(7).Text = 255
                txArray(8).Text = 255
                txArray(9).Text = 255
                txArray(10).Text = 255
                txArray(11).Text = 255
                txArray(12).Text = 255
                txArray(13).Text = 255
                txArray(14).Text = 255
                txArray(15).Text = 255
                txArray(16).Text = 255
                txArray(17).Text = 255
                txArray(18).Text = 255
                RXBytes.Value = 0
                I2C_COM()
            End If
            If Samples.SelectedNode.ToString = "TreeNode: Read Demo" Then
                ' Clears rxArray(1) to rxArray(16), the same 16 slots that RXBytes = Max - 3 asks
                ' for below.
                For x = 1 To 16
                    rxArray(x).Text = "0"
                Next
                ' TXBytes 3 sends only the two zero leading bytes with no data, and RXBytes 19 - 3
                ' = 16 matches the 16 data bytes a write demo sends.
                TXBytes.Value = 3
                RXBytes.Value = Max - 3
                txArray(1).Text = 0
                txArray(2).Text = 0
                I2C_COM()
            End If
        End If
        ' Convert.ToInt32 with base 2 turns the 7-bit pattern into its value, e.g. "1010000" = 64
        ' + 16 = 80 and "1010011" = 83. The four nodes give 80 to 83 and differ only in the low
        ' two bits. These blocks sit outside the EEPROM branch, so they match wherever such a node
        ' sits, and they transfer nothing.
        If Samples.SelectedNode.ToString = "TreeNode: 24LC515 Address 0" Then
            Address.Value = Convert.ToInt32("1010000", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: 24LC515 Address 1" Then
            Address.Value = Convert.ToInt32("1010001", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: 24LC515 Address 2" Then
            Address.Value = Convert.ToInt32("1010010", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: 24LC515 Address 3" Then
            Address.Value = Convert.ToInt32("1010011", 2)
        End If

        'LCD Default Address Address 40
        If Samples.SelectedNode.ToString = "TreeNode: LCD Default Address 40" Then
            ' "0101000" is 32 + 8 = 40, the number in the node label. The first address node of
            ' the wiper group further down sets the same 40.
            Address.Value = Convert.ToInt32("0101000", 2)
        End If

        '23017 Address
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 0" Then
            ' Patterns "0100000" = 32 through "0100111" = 39, with the low three bits equal to the
            ' number in the node text.
            Address.Value = Convert.ToInt32("0100000", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 1" Then
            Address.Value = Convert.ToInt32("0100001", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 2" Then
            Address.Value = Convert.ToInt32("0100010", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 3" Then
            Address.Value = Convert.ToInt32("0100011", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 4" Then
            Address.Value = Convert.ToInt32("0100100", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 5" Then
            Address.Value = Convert.ToInt32("0100101", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 6" Then
            Address.Value = Convert.ToInt32("0100110", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23017 Address 7" Then
            Address.Value = Convert.ToInt32("0100111", 2)
        End If
        '23008 Address
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 0" Then
            ' Same values, 32 to 39, as the group above; only the node text differs.
            Address.Value = Convert.ToInt32("0100000", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 1" Then
            Address.Value = Convert.ToInt32("0100001", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 2" Then
            Address.Value = Convert.ToInt32("0100010", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 3" Then
            Address.Value = Convert.ToInt32("0100011", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 4" Then
            Address.Value = Convert.ToInt32("0100100", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 5" Then
            Address.Value = Convert.ToInt32("0100101", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 6" Then
            Address.Value = Convert.ToInt32("0100110", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Address 7" Then
            Address.Value = Convert.ToInt32("0100111", 2)
        End If


        '4x20 LCD
        If Samples.SelectedNode.ToString = "TreeNode: Display On" Then
            ' Each LCD command sends 254 followed by a command byte, plus one parameter byte for
            ' the commands that take one. TXBytes 3 covers the two-byte commands and 4 the
            ' three-byte ones.
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 65
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Display Off" Then
            ' The two-byte commands write slots 1 and 2 only, so slot 3 keeps whatever an earlier
            ' node left there, but TXBytes 3 stops before it.
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 66
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Line 1 on 16x2 Display" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 69
            txArray(3).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Line 2 on 16x2 Display" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 69
            txArray(3).Text = 64
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Cursor Home" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 70
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Underline Cursor On" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 71
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Underline Cursor Off" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 72
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Move Cursor Left" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 73
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Move Cursor Right" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 74
            RXBytes.Value = 0
            I2C_COM()
        End If
        ' Blinking Cursor Off sends 76 and Blinking Cursor On sends 75, so the command numbers run
        ' in the opposite order to these two blocks.
        If Samples.SelectedNode.ToString = "TreeNode: Blinking Cursor Off" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 76
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Blinking Cursor On" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 75
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Backspace" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 78
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Clear Screen" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 81
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Contrast 1 (Minimum)" Then
            ' Contrast nodes send 82 plus a level from 1 to 50, and backlight nodes send 83 plus a
            ' level from 1 to 8, with the level taken straight from the node label.
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 82
            txArray(3).Text = 1
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Contrast 10" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 82
            txArray(3).Text = 10
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Contrast 20" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 82
            txArray(3).Text = 20
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Contrast 30" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 82
            txArray(3).Text = 30
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Contrast 40 (Default)" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 82
            txArray(3).Text = 40
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Contrast 50 (Max)" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 82
            txArray(3).Text = 50
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Backlight Off (1)" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 83
            txArray(3).Text = 1
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Backlight Low (2)" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 83
            txArray(3).Text = 2
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Backlight Medium (5)" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 83
            txArray(3).Text = 5
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Backlight High (8)" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 83
            txArray(3).Text = 8
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 0" Then
            ' Sends 254, 84 and the character slot 0 to 7, then eight pattern bytes: 3 + 8 = 11
            ' slots, hence TXBytes 12. All eight slot nodes load the same rows, alternating 85 and
            ' 170, which are bitwise complements of each other.
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 0
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            ' Refresh repaints the form at once after the transfer rather than waiting for the
            ' next paint message.
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 1" Then
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 1
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 2" Then
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 2
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 3" Then
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 3
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 4" Then
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 4
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 5" Then
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 5
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 6" Then
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 6
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Load Custom Character 7" Then
            TXBytes.Value = 12
            txArray(1).Text = 254
            txArray(2).Text = 84
            txArray(3).Text = 7
            txArray(4).Text = 85
            txArray(5).Text = 170
            txArray(6).Text = 85
            txArray(7).Text = 170
            txArray(8).Text = 85
            txArray(9).Text = 170
            txArray(10).Text = 85
            txArray(11).Text = 170
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Display Custom Characters 0-7" Then
            '            TreeNode: Display Custom Characters 0-7
            TXBytes.Value = 9
            ' These bytes carry no 254 prefix. Slots 1 to 8 hold 0 to 7, the slot numbers the load
            ' nodes above fill, and TXBytes 9 = 8 + 1.
            txArray(1).Text = 0
            txArray(2).Text = 1
            txArray(3).Text = 2
            txArray(4).Text = 3
            txArray(5).Text = 4
            txArray(6).Text = 5
            txArray(7).Text = 6
            txArray(8).Text = 7
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Scroll Display Left" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 85
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Scroll Display Right" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 86
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Change I2C Address of Display (80=Default)" Then
            ' Sends 80 as the parameter. 80 is twice the 40 set by the LCD address node, which is
            ' that 7-bit value shifted left one bit.
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 98
            txArray(3).Text = 80
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Display Firmware Version" Then
            ' This node and the next send a command with RXBytes 0, so nothing is requested back
            ' into rxArray.
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 112
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Display I2C Address" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 114
            RXBytes.Value = 0
            I2C_COM()
        End If

        If Samples.SelectedNode.ToString = "TreeNode: Text  Demo 1" Or Samples.SelectedNode.ToString = "TreeNode: Part 1/1 Display On" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 65
            RXBytes.Value = 0
            I2C_COM()
            ' Refresh between steps repaints the form so each step's values are drawn before the
            ' next transfer is set up.
            Me.Refresh()
        End If

        If Samples.SelectedNode.ToString = "TreeNode: Text  Demo 1" Or Samples.SelectedNode.ToString = "TreeNode: Part 1/2 Cursor Home" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 70
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Text  Demo 1" Or Samples.SelectedNode.ToString = "TreeNode: Part 1/3 Fusion 4 Text" Then
            ' Plain character bytes with no 254 prefix; 12 bytes in slots 1 to 12 give TXBytes 13.
            TXBytes.Value = 13
            txArray(1).Text = 32
            txArray(2).Text = 32
            txArray(3).Text = 32
            txArray(4).Text = 32
            txArray(5).Text = 70
            txArray(6).Text = 85
            txArray(7).Text = 83
            txArray(8).Text = 73
            txArray(9).Text = 79
            txArray(10).Text = 78
            txArray(11).Text = 32
            txArray(12).Text = 52
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Text  Demo 1" Or Samples.SelectedNode.ToString = "TreeNode: Part 1/4 Cursor Line 2" Then
            TXBytes.Value = 4
            txArray(1).Text = 254
            txArray(2).Text = 69
            txArray(3).Text = 64
            RXBytes.Value = 0
            I2C_COM()
            Me.Refresh()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Text  Demo 1" Or Samples.SelectedNode.ToString = "TreeNode: Part 1/5 BrabeDor.com Text" Then
            ' 13 text bytes give TXBytes 14. Unlike the earlier steps, this last one ends without
            ' a Refresh.
            TXBytes.Value = 14
            txArray(1).Text = 32
            txArray(2).Text = 32
            txArray(3).Text = 73
            txArray(4).Text = 79
            txArray(5).Text = 82
            txArray(6).Text = 101
            txArray(7).Text = 108
            txArray(8).Text = 97
            txArray(9).Text = 121
            txArray(10).Text = 46
            txArray(11).Text = 99
            txArray(12).Text = 111
            txArray(13).Text = 109
            RXBytes.Value = 0
            I2C_COM()
        End If


        'MCP23008 Relay
        If Samples.SelectedNode.ToString = "TreeNode: Step 2: MCP23008 Port Output Mode" Then
            ' Each block in this relay group sends a register byte and then a value byte. Step 2
            ' sends 0, 0, the same pair as Configure Port A for Outputs in the group further down.
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 All Relays Off" Then
            ' The value byte holds one bit per relay, relay n on bit n - 1: relay 1 = 1, relay 5 =
            ' 16, relay 8 = 128, and 255 sets all eight. Each Turn On node writes its bit alone,
            ' so the other seven bits of that byte are 0.
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 All Relays On" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Even Relays On" Then
            ' 170 is 10101010 in binary, bits 1, 3, 5 and 7, which under the bit n - 1 rule are
            ' relays 2, 4, 6 and 8. The 85 below is 01010101, relays 1, 3, 5 and 7.
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 170
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Odd Relays On" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 85
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 1" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 1
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 2" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 2
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 3" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 4
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 4" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 8
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 5" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 16
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 6" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 32
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 7" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 64
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP23008 Turn On Relay 8" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 128
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Address of Port MCP23008" Then
            ' Sends only the register byte 10 (TXBytes 2, one slot) with no value, the same
            ' register the relay writes use. The read node below sends no slot of its own, so it
            ' follows this one.
            A0.Text = 0
            TXBytes.Value = 2
            txArray(1).Text = 10
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Read Port Data MCP23008" Then
            ' A0 goes to 1 here, and TXBytes 1 fills no txArray slot before one byte is requested.
            A0.Text = 1
            TXBytes.Value = 1
            RXBytes.Value = 1
            I2C_COM()
        End If

        '23017 Relay
        If Samples.SelectedNode.ToString = "TreeNode: Configure Port A for Inputs" Then
            ' A-side and B-side registers in this group differ by one: 0/1 for the direction byte
            ' (255 for inputs, 0 for outputs), 2/3 for same or opposite state (0 or 255), 12/13
            ' for pull-ups and 18/19 for the port values.
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Configure Port A for Outputs" Then
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Same Logic State as Input Port A" Then
            TXBytes.Value = 3
            txArray(1).Text = 2
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Same Opposite State of Input Port A" Then
            TXBytes.Value = 3
            txArray(1).Text = 2
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Configure Port B for Inputs" Then
            TXBytes.Value = 3
            txArray(1).Text = 1
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Configure Port B for Outputs" Then
            TXBytes.Value = 3
            txArray(1).Text = 1
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Same Logic State as Input Port B" Then
            TXBytes.Value = 3
            txArray(1).Text = 3
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Same Opposite State of Input Port B" Then
            TXBytes.Value = 3
            txArray(1).Text = 3
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Pull Up Port A" Then
            TXBytes.Value = 3
            txArray(1).Text = 12
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Disable Port A Pull Up" Then
            TXBytes.Value = 3
            txArray(1).Text = 12
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Address of Port A" Then
            ' Sends register 18 with no value byte. Read Port A and B then asks for two bytes, and
            ' Write Address of Port B does the same with 19.
            A0.Text = 0
            TXBytes.Value = 2
            txArray(1).Text = 18
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Read Port A and B" Then
            ' Two bytes come back after a single pointer byte; the two address pointer
            ' auto-increment nodes below change the setting this two-byte read follows.
            A0.Text = 1
            TXBytes.Value = 1
            RXBytes.Value = 2
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Turn Off Address Pointer Auto Increment" Then
            ' 32 sets only bit 5 of the byte written to register 10, and the On node writes 0,
            ' clearing every bit of that byte, not just bit 5.
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 32
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Turn On Address Pointer Auto Increment" Then
            TXBytes.Value = 3
            txArray(1).Text = 10
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Pull Up Port B" Then
            TXBytes.Value = 3
            txArray(1).Text = 13
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Disable Port B Pull Up" Then
            TXBytes.Value = 3
            txArray(1).Text = 13
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If

        If Samples.SelectedNode.ToString = "TreeNode: Write Address of Port B" Then
            A0.Text = 0
            TXBytes.Value = 2
            txArray(1).Text = 19
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port A Value OFF" Then
            ' Port values reuse the relay patterns: 0, 255, 85 (01010101) and 170 (10101010).
            TXBytes.Value = 3
            txArray(1).Text = 18
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port A Value ON" Then
            TXBytes.Value = 3
            txArray(1).Text = 18
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port A Value 85" Then
            TXBytes.Value = 3
            txArray(1).Text = 18
            txArray(2).Text = 85
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port A Value 170" Then
            TXBytes.Value = 3
            txArray(1).Text = 18
            txArray(2).Text = 170
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port B Value OFF" Then
            TXBytes.Value = 3
            txArray(1).Text = 19
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port B Value ON" Then
            TXBytes.Value = 3
            txArray(1).Text = 19
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port B Value 85" Then
            TXBytes.Value = 3
            txArray(1).Text = 19
            txArray(2).Text = 85
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: Write Port B Value 170" Then
            TXBytes.Value = 3
            txArray(1).Text = 19
            txArray(2).Text = 170
            RXBytes.Value = 0
            I2C_COM()
        End If

        '25 SHT25 Humidity and Temperature Sensor
        If Samples.SelectedNode.ToString = "TreeNode: SHT25 Read Temperature (HM)" Then
            ' These read nodes set Address themselves, "1000000" = 64, so no address node has to
            ' be picked first. The two reads differ only in the first byte, 227 versus 229, and
            ' each asks for 3 bytes back.
            TXBytes.Value = 3
            Address.Value = Convert.ToInt32("1000000", 2)
            txArray(1).Text = 227
            txArray(2).Text = 129
            RXBytes.Value = 3
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: SHT25 Read Humidity (HM)" Then
            TXBytes.Value = 3
            Address.Value = Convert.ToInt32("1000000", 2)
            txArray(1).Text = 229
            txArray(2).Text = 129
            RXBytes.Value = 3
            I2C_COM()
        End If

        'BH1750 Light Sensor
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Address 0" Then
            ' "0100011" = 35 and "1011100" = 92. 35 is also the value the expander address 3 nodes
            ' set.
            Address.Value = Convert.ToInt32("0100011", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Address 1" Then
            Address.Value = Convert.ToInt32("1011100", 2)
        End If

        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Power Down" Then
            TXBytes.Value = 2
            ' The single command byte is written in binary so its bits read directly: these six
            ' nodes send 0, 1, 7, 16, 17 and 19. The Integer becomes text on assignment to
            ' txArray.
            txArray(1).Text = Convert.ToInt32("00000000", 2)
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Power On" Then
            TXBytes.Value = 2
            txArray(1).Text = Convert.ToInt32("00000001", 2)
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Reset" Then
            TXBytes.Value = 2
            txArray(1).Text = Convert.ToInt32("00000111", 2)
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Continuous 1 Lux H-Res Mode" Then
            TXBytes.Value = 2
            txArray(1).Text = Convert.ToInt32("00010000", 2)
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Continuous .5 Lux H-Res Mode" Then
            TXBytes.Value = 2
            txArray(1).Text = Convert.ToInt32("00010001", 2)
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Continuous 4 Lux L-Res Mode" Then
            TXBytes.Value = 2
            txArray(1).Text = Convert.ToInt32("00010011", 2)
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: BH1750 Read Result" Then
            ' Same read shape as the other read-only nodes: A0 set to 1, no txArray slot, two
            ' bytes back.
            A0.Text = 1
            TXBytes.Value = 1
            RXBytes.Value = 2
            I2C_COM()
        End If

        'TMP006 Temperature Sensor
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Address 0" Then
            ' "1000000" = 64, "1000001" = 65, "1000100" = 68, "1000101" = 69. 64 is also the
            ' address the humidity nodes set.
            Address.Value = Convert.ToInt32("1000000", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Address 1" Then
            Address.Value = Convert.ToInt32("1000001", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Address 4" Then
            Address.Value = Convert.ToInt32("1000100", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Address 5" Then
            Address.Value = Convert.ToInt32("1000101", 2)
        End If

        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Read Voltage Register" Then
            ' Each register read sends a register number and a 0 byte, then asks for 2 bytes: 0, 1
            ' and 2 for the three registers, and 254 and 255 for the two ID nodes.
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 0
            RXBytes.Value = 2
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Read Temperature Register" Then
            TXBytes.Value = 3
            txArray(1).Text = 1
            txArray(2).Text = 0
            RXBytes.Value = 2
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Read Configuration Register" Then
            TXBytes.Value = 3
            txArray(1).Text = 2
            txArray(2).Text = 0
            RXBytes.Value = 2
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Read Manufacturer ID" Then
            TXBytes.Value = 3
            txArray(1).Text = 254
            txArray(2).Text = 0
            RXBytes.Value = 2
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TMP006 Read Device ID" Then
            TXBytes.Value = 3
            txArray(1).Text = 255
            txArray(2).Text = 0
            RXBytes.Value = 2
            I2C_COM()
        End If

        'MCP4725 Address
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Address 0" Then
            ' "1100000" = 96 and "1100010" = 98. 96 is also the address the four-channel and
            ' Sequence nodes set.
            Address.Value = Convert.ToInt32("1100000", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Address 1" Then
            Address.Value = Convert.ToInt32("1100010", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Set Output to 0 VDC" Then
            ' The output value is the 12-bit number MSB * 256 + LSB: 0 for 0 V, 8 * 256 = 2048 for
            ' 2.5 V, and 15 * 256 + 255 = 4095 for 5 V. The rest follow that scale, e.g. 3 * 256 +
            ' 52 = 820, and 820 / 4095 * 5 is about 1.00 V.
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Set Output to 1 VDC" Then
            TXBytes.Value = 3
            txArray(1).Text = 3 'MSB
            txArray(2).Text = 52 'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Set Output to 2 VDC" Then
            ' 6 * 256 + 103 = 1639, and 1639 / 4095 * 5 is about 2.00 V.
            TXBytes.Value = 3
            txArray(1).Text = 6 'MSB
            txArray(2).Text = 103   'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Set Output to 2.5 VDC" Then
            TXBytes.Value = 3
            txArray(1).Text = 8      'MSB
            txArray(2).Text = 0      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Set Output to 3 VDC" Then
            ' 9 * 256 + 154 = 2458, and 2458 / 4095 * 5 is about 3.00 V.
            TXBytes.Value = 3
            txArray(1).Text = 9    'MSB
            txArray(2).Text = 154  'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Set Output to 4 VDC" Then
            ' 12 * 256 + 205 = 3277, and 3277 / 4095 * 5 is about 4.00 V.
            TXBytes.Value = 3
            txArray(1).Text = 12   'MSB
            txArray(2).Text = 205  'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4725 Set Output to 5 VDC" Then
            TXBytes.Value = 3
            txArray(1).Text = 15   'MSB
            txArray(2).Text = 255  'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If

        'MCP4661 Address
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 0" Then
            ' "0101000" = 40 through "0101111" = 47, with the low three bits equal to the number
            ' in the label. 40 is the same value the LCD address node sets.
            Address.Value = Convert.ToInt32("0101000", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 1" Then
            Address.Value = Convert.ToInt32("0101001", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 2" Then
            Address.Value = Convert.ToInt32("0101010", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 3" Then
            Address.Value = Convert.ToInt32("0101011", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 4" Then
            Address.Value = Convert.ToInt32("0101100", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 5" Then
            Address.Value = Convert.ToInt32("0101101", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 6" Then
            Address.Value = Convert.ToInt32("0101110", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Address 7 (Eval Board)" Then
            Address.Value = Convert.ToInt32("0101111", 2)
        End If

        'MCP4661 Pot 1
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Pot 1 Wiper 0" Then
            ' Pot 1 writes use first byte 0 and pot 2 writes use 16, each followed by a wiper
            ' value of 0, 128 or 255.
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Pot 1 Wiper 128" Then
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 128
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Pot 1 Wiper 255" Then
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If

        'MCP4661 Pot 2
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Pot 2 Wiper 0" Then
            TXBytes.Value = 3
            txArray(1).Text = 16
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Pot 2 Wiper 128" Then
            TXBytes.Value = 3
            txArray(1).Text = 16
            txArray(2).Text = 128
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Pot 2 Wiper 255" Then
            TXBytes.Value = 3
            txArray(1).Text = 16
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Enable" Then
            ' Enable and Disable send the single bytes 8 and 4, the same bytes that Decrease Wiper
            ' 0 and Increase Wiper 0 send below.
            TXBytes.Value = 2
            txArray(1).Text = 8
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Disable" Then
            TXBytes.Value = 2
            txArray(1).Text = 4
            RXBytes.Value = 0
            I2C_COM()
        End If

        'Decrement Wiper
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Decrease Wiper 0" Then
            ' Wiper 1 commands add 16 to the wiper 0 byte, the same offset the pot 2 writes use:
            ' decrease 8 + 16 = 24, increase 4 + 16 = 20.
            TXBytes.Value = 2
            txArray(1).Text = 8
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Increase Wiper 0" Then
            TXBytes.Value = 2
            txArray(1).Text = 4
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Decrease Wiper 1" Then
            TXBytes.Value = 2
            txArray(1).Text = 24
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Increase Wiper 1" Then
            TXBytes.Value = 2
            txArray(1).Text = 20
            RXBytes.Value = 0
            I2C_COM()
        End If

        'Read Data
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Read Last Address Value" Then
            ' Sets A0 to 1 but also sends two zero bytes before asking for 2 back, unlike the
            ' other read-only nodes, which fill no txArray slot.
            A0.Text = 1
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 0
            RXBytes.Value = 2
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Read Wiper 0 Position" Then
            TXBytes.Value = 3
            txArray(1).Text = 12                'First Nibble
            ' The second byte comes from the current Address as Address * 2 + 1; e.g. after the
            ' address 7 node, 47 * 2 + 1 = 95. An address node must be chosen first, and a later
            ' change of Address takes effect only when this node is selected again.
            txArray(2).Text = Int(Address.Value * 2) + 1    'Second Nibble
            RXBytes.Value = 2
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4661 Read Wiper 1 Position" Then
            TXBytes.Value = 3
            ' Wiper 1 uses 28 = 12 + 16, the same +16 offset as the other wiper 1 commands.
            txArray(1).Text = 28                'First Nibble
            txArray(2).Text = Int(Address.Value * 2) + 1    'Second Nibble
            RXBytes.Value = 2
            I2C_COM()
        End If

        'LTC2471 Address
        If Samples.SelectedNode.ToString = "TreeNode: LTC2471 Address 0" Then
            ' "0010100" = 20 and "1010100" = 84.
            Address.Value = Convert.ToInt32("0010100", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: LTC2471 Address 1" Then
            Address.Value = Convert.ToInt32("1010100", 2)
        End If

        'LTC2471 Read
        If Samples.SelectedNode.ToString = "TreeNode: LTC2471 16-Bit Read" Then
            ' Same read shape as the other read-only nodes: A0 set to 1, no txArray slot, two
            ' bytes back.
            A0.Text = 1
            TXBytes.Value = 1
            RXBytes.Value = 2
            I2C_COM()
        End If

        'MCP4728 Address
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Address 0" Then
            Address.Value = Convert.ToInt32("1100000", 2)
        End If

        'MCP4728 Channel 1
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 1 Set Output to 0 V" Then
            TXBytes.Value = 4
            ' The first byte is 64 + 2 * (channel - 1), so 64, 66, 68 and 70 for channels 1 to 4.
            ' It is followed by the same MSB/LSB values as the single-output group (0, 2048,
            ' 4095), three slots in all, hence TXBytes 4.
            txArray(1).Text = 64
            txArray(2).Text = 0      'MSB
            txArray(3).Text = 0      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 1 Set Output to 2.5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 64
            txArray(2).Text = 8      'MSB
            txArray(3).Text = 0      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 1 Set Output to 5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 64
            txArray(2).Text = 15       'MSB
            txArray(3).Text = 255      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If

        'MCP4728 Channel 2
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 2 Set Output to 0 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 66
            txArray(2).Text = 0      'MSB
            txArray(3).Text = 0      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 2 Set Output to 2.5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 66
            txArray(2).Text = 8      'MSB
            txArray(3).Text = 0      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 2 Set Output to 5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 66
            txArray(2).Text = 15       'MSB
            txArray(3).Text = 255      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If

        'MCP4728 Channel 3
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 3 Set Output to 0 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 68
            txArray(2).Text = 0        'MSB
            txArray(3).Text = 0        'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 3 Set Output to 2.5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 68
            txArray(2).Text = 8        'MSB
            txArray(3).Text = 0        'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 3 Set Output to 5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 68
            txArray(2).Text = 15       'MSB
            txArray(3).Text = 255      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If

        'MCP4728 Channel 4
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 4 Set Output to 0 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 70
            txArray(2).Text = 0        'MSB
            txArray(3).Text = 0        'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 4 Set Output to 2.5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 70
            txArray(2).Text = 8        'MSB
            txArray(3).Text = 0        'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If
        If Samples.SelectedNode.ToString = "TreeNode: MCP4728 Channel 4 Set Output to 5 V" Then
            TXBytes.Value = 4
            txArray(1).Text = 70
            txArray(2).Text = 15       'MSB
            txArray(3).Text = 255      'LSB
            RXBytes.Value = 0
            I2C_COM()
        End If

        'TLC59116(1.8)
        'TLC59116 Sequence
        If Samples.SelectedNode.ToString = "TreeNode: TLC59116 Sequence" Then
            ' The Sequence node matches two consecutive Ifs. This one only sets Address to 96, and
            ' the next, which runs right after it in the same call, sets it to 96 again before its
            ' I2C_COM calls.
            Address.Value = Convert.ToInt32("1100000", 2)
        End If
        If Samples.SelectedNode.ToString = "TreeNode: TLC59116 Sequence" Then
            ' These calls pass &HC0, &HC2 and &HC4, which are &H60, &H61 and &H62 shifted left one
            ' bit, the same values the Dark Colors demo passes to this routine.
            I2C_OUT_FAST(1, &HC0, &H2, &HFF)
            I2C_OUT_FAST(1, &HC2, &H2, &H10)
            I2C_OUT_FAST(1, &HC4, &H2, &H10)
            Address.Value = Convert.ToInt32("1100000", 2)
            ' TXBytes is set only here. The later I2C_COM calls change only txArray(1), txArray(2)
            ' and RXBytes, so each of the 14 transfers sends three bytes. The first pair, 0 and 1,
            ' is sent twice.
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 1
            RXBytes.Value = 0
            I2C_COM()
            TXBytes.Value = 3
            txArray(1).Text = 0
            txArray(2).Text = 1
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 1
            txArray(2).Text = 128
            RXBytes.Value = 0
            I2C_COM()
            ' Register bytes 18 and 19 get 128 and 0, then 20 through 28 each get 255, nine writes
            ' in all.
            txArray(1).Text = 18
            txArray(2).Text = 128
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 19
            txArray(2).Text = 0
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 20
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 21
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 22
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 23
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 24
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 25
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 26
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 27
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
            txArray(1).Text = 28
            txArray(2).Text = 255
            RXBytes.Value = 0
            I2C_COM()
        End If

        'TLC59116
        If Samples.SelectedNode.ToString = "TreeNode: TLC59116 Evaluation Kit Demo - Dark Colors" Then
            '           TLC59116 Evaluation Kit Demo - Dark Colors
            TXBytes.Value = 3
            ' TXBytes and RXBytes are set but no I2C_COM call follows. Every write in this demo
            ' goes through I2C_OUT_FAST, and both values stay on the form afterwards.
            RXBytes.Value = 0
            ' Seven passes each sweep the third argument from 2 to 17 (16 values) with three calls
            ' per value, 7 * 16 * 3 = 336 calls. In pass k (1 to 7), the &HC0 call gets &HFF when
            ' bit 0 of k is set, &HC2 when bit 1 is set and &HC4 when bit 2 is set, and the rest
            ' get &H10. Pass 1 gives FF, 10, 10 and pass 7 gives FF, FF, FF.
            For x = 2 To 17
                    I2C_OUT_FAST(1, &HC0, x, &HFF)
                    I2C_OUT_FAST(1, &HC2, x, &H10)
                    I2C_OUT_FAST(1, &HC4, x, &H10)
                Next
            ' y, and z below, do the same job as x; which counter a pass uses makes no difference
            ' to the calls.
            For y = 2 To 17
                    I2C_OUT_FAST(1, &HC0, y, &H10)
                    I2C_OUT_FAST(1, &HC2, y, &HFF)
                    I2C_OUT_FAST(1, &HC4, y, &H10)
                Next
            For z = 2 To 17
                    I2C_OUT_FAST(1, &HC0, z, &HFF)
                    I2C_OUT_FAST(1, &HC2, z, &HFF)
                    I2C_OUT_FAST(1, &HC4, z, &H10)
                Next
            For x = 2 To 17
                    I2C_OUT_FAST(1, &HC0, x, &H10)
                    I2C_OUT_FAST(1, &HC2, x, &H10)
                    I2C_OUT_FAST(1, &HC4, x, &HFF)
                Next
            For y = 2 To 17
                    I2C_OUT_FAST(1, &HC0, y, &HFF)
                    I2C_OUT_FAST(1, &HC2, y, &H10)
                    I2C_OUT_FAST(1, &HC4, y, &HFF)
                Next
            For z = 2 To 17
                    I2C_OUT_FAST(1, &HC0, z, &H10)
                    I2C_OUT_FAST(1, &HC2, z, &HFF)
                    I2C_OUT_FAST(1, &HC4, z, &HFF)
                Next
            ' The last pass writes &HFF to all three targets for every value from 2 to 17, and
            ' nothing after it writes &H10 again.
            For x = 2 To 17
                    I2C_OUT_FAST(1, &HC0, x, &HFF)
                    I2C_OUT_FAST(1, &HC2, x, &HFF)
                    I2C_OUT_FAST(1, &HC4, x, &HFF)
                Next
        End If
    End Sub
End Class
