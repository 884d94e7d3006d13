''' <summary>
''' A Windows Forms dialog that sends single-letter debug commands to a device through the shared
''' USB_comms object and shows its reply. Each action sets Command_code and, as needed, Param1,
''' Param2 or cmdbuf on USB_comms, calls OpenDevice, and only then copies returnstring and
''' ackreceived into the Response and Acknowledge boxes, so the parameters must be in place before
''' the call. Picking an entry in I2C_Command runs most commands at once, while Button2 re-runs the
''' selected entry and is the only handler for the EEPROM listing and the "T" command. Chip_type
''' sets the I2C address and sends it with "A", and Block_select_box sets block_num, which the
''' listing reads.
''' </summary>
Public Class I2Cdebug
    Dim biquad_format As String                 'TAS3004 or DDX8001?
    ''' <summary>
    ''' High byte of the first EEPROM address to list; the listing covers this page and the next, so
    ''' 2 lists 0200 to 03FF.
    ''' </summary>
    Dim block_num As Integer
    Dim block_num_string As String
    ''' <summary>
    ''' Full address for one listed row: page times 256 plus the row offset.
    ''' </summary>
    Dim EE_Address As Integer
    Dim EE_Address_string As String
    Const CR As String = vbCrLf                 'carriage return
    ''' <summary>
    ''' Only closes the dialog; the letters below name the command set the other handlers send.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'A - set I2C addr 
        'D - Data into register 
        'M - multiple data (reg, len, data*len)
        'P - Port B
        'R - reads from I2C register
        'S - reg + data (bit-packed)
        'T,3 - Clear EEPROM
        ' "?" - returns "!" if present
        'L - display EEPROM contents
        Close()
    End Sub

    ''' <summary>
    ''' The Case numbers are list positions in I2C_Command, so reordering the list items changes
    ''' which command each entry sends.
    ''' </summary>
    Private Sub I2C_Command_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2C_Command.SelectedIndexChanged
        Select Case I2C_Command.SelectedIndex
            Case 0 '"? - Dead or alive--returns ""!""",
                USB_comms.Command_code = "?"
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 1 '"A - set i2c addr",
                USB_comms.Command_code = "A"
                USB_comms.Param1 = I2C_addr.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 2 '"S - reg + data (bit-packed)",
                USB_comms.Param1 = "S"
            Case 3 '"R - reads from I2C register",
                USB_comms.Command_code = "R"
                USB_comms.Param1 = Register.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 4 '"D - Data into register ",
                USB_comms.Command_code = "D"
                USB_comms.Param1 = Register.Text
                USB_comms.Param2 = CMD_buf.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 5 '"M - multiple data (reg, len, data*len)",
                USB_comms.Command_code = "M"
                USB_comms.Param1 = Register.Text
                USB_comms.Param2 = CMD_len.Text
                USB_comms.cmdbuf = CMD_buf.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 6 '"L - display EEPROM contents",
                USB_comms.Command_code = "L"
                USB_comms.Param1 = block_num
            Case 7 '"P - Port B (relays)",
                USB_comms.Command_code = "P"
                ' Only the first two characters of CMD_buf go out, so "3F7" sends "3F", and
                ' shorter text sends what there is.
                USB_comms.Param1 = Mid(CMD_buf.Text, 1, 2)
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
        End Select
    End Sub
    
    ''' <summary>
    ''' Re-sends the command selected in I2C_Command; entries 6 and 8 act only from here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Select Case I2C_Command.SelectedIndex
            Case 0 '"? - Dead or alive--returns ""!""",
                USB_comms.Command_code = "?"
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 1 '"A - set i2c addr",
                USB_comms.Command_code = "A"
                USB_comms.Param1 = I2C_addr.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 2 '"S - reg + data (bit-packed)",
                USB_comms.Param1 = "S"
            Case 3 '"R - reads from I2C register",
                USB_comms.Command_code = "R"
                USB_comms.Param1 = Register.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 4 '"D - Data into register ",
                USB_comms.Command_code = "D"
                USB_comms.Param1 = Register.Text
                USB_comms.Param2 = CMD_buf.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 5 '"M - multiple data (reg, len, data*len)",
                USB_comms.Command_code = "M"
                USB_comms.Param1 = Register.Text
                USB_comms.Param2 = CMD_len.Text
                USB_comms.cmdbuf = CMD_buf.Text
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
            Case 6 '"L - display EEPROM contents",
                USB_comms.Command_code = "L"
                ' Two passes cover two 256-byte pages, block_num and block_num + 1.
                For block_num_index As Integer = 0 To 1
                    ' Hex adds no leading zero, so page 2 gives "2" and the next line pads it to
                    ' "02"; page &HF8 stays "F8".
                    USB_comms.Param1 = Hex(block_num + block_num_index)    'start from beginning of selected block and display #
                    If Len(USB_comms.Param1) < 2 Then USB_comms.Param1 = "0" + USB_comms.Param1 'for low block numbers (0-9)
                    For k As Integer = 0 To 15                 'display 16 bytes at a time to fit on a line
                        ' Row offsets run 00, 10, and so on up to F0, one request per 16-byte row.
                        USB_comms.Param2 = Hex(k * 16)
                        If Len(USB_comms.Param2) < 2 Then USB_comms.Param2 = "0" + USB_comms.Param2
                        ' Each call reads one row, and the row text comes from USB_comms.cmdbuf
                        ' after the call returns.
                        USB_comms.OpenDevice()
                        Response.Text = USB_comms.returnstring
                        Acknowledge.Text = USB_comms.ackreceived
                        ' With block_num 2, block_num_index 1 and k 3 this is 3 * 256 + 48 = 816,
                        ' written as "330" and padded to "0330".
                        EE_Address = (block_num + block_num_index) * 256 + k * 16       'add up the total EEPROM address
                        EE_Address_string = Hex(EE_Address)
                        While Len(EE_Address_string) < 4
                            EE_Address_string = "0" + EE_Address_string
                        End While                                                       'pad with zeroes if necessary
                        RTB1.AppendText(EE_Address_string + " " + USB_comms.cmdbuf + CR)
                    Next k
                Next block_num_index
                ' A blank line after the 32 rows separates one listing from the next.
                RTB1.AppendText(CR)
            Case 7 '"P - Port B (relays)",
                USB_comms.Command_code = "P"
                USB_comms.Param1 = Mid(CMD_buf.Text, 1, 2)
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived

            ' Sends "T" with Param1 "03", the clear-EEPROM form from the list in Button1_Click.
            Case 8 'Clear EEPROM
                USB_comms.Command_code = "T"
                USB_comms.Param1 = "03"
                USB_comms.OpenDevice()
                Response.Text = USB_comms.returnstring
                Acknowledge.Text = USB_comms.ackreceived
        End Select
    End Sub

    ''' <summary>
    ''' Fills in the chip's I2C address and then always sends "A" with it, so the device follows the
    ''' choice at once.
    ''' </summary>
    Private Sub Chip_type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chip_type.SelectedIndexChanged
        Select Case Chip_type.SelectedItem
            Case "TAS3004"
                I2C_addr.Text = "68"
                ' Only TAS3004, DDX8001 and STA326 set biquad_format; the other chips leave
                ' whatever value was there before.
                biquad_format = "TAS3004"                           '24 bit, TAS3004 format
            Case "DDX8001"
                I2C_addr.Text = "40"
                biquad_format = "DDX8001"                           '32 bit, DDX 8001 format
            Case "LM4970"
                I2C_addr.Text = "F4"
            Case "24LC16"
                I2C_addr.Text = "A0"
            Case "TPA5051"
                I2C_addr.Text = "D0"
            Case "STA326"
                I2C_addr.Text = "34"
                biquad_format = "DDX8001"
            Case "8416"
                I2C_addr.Text = "20"
        End Select
        ' Runs after the Select as well, so an unlisted item re-sends the address already in
        ' I2C_addr.
        USB_comms.Command_code = "A"
        USB_comms.Param1 = I2C_addr.Text
        USB_comms.OpenDevice()
        Response.Text = USB_comms.returnstring
        Acknowledge.Text = USB_comms.ackreceived
    End Sub

    ''' <summary>
    ''' Index 1 selects the second list entry before Block_select reads SelectedItem.
    ''' </summary>
    Private Sub I2Cdebug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Block_select_box.SelectedIndex = 1
        Block_select()      'Default dialog value comes out right
    End Sub
    ''' <summary>
    ''' Maps the chosen text to a page number; the EEPROM blocks step by 2 because each listing
    ''' spans two pages, and an unmatched item leaves block_num unchanged.
    ''' </summary>
    Sub Block_select()
        Select Case Block_select_box.SelectedItem
            Case "EEPROM block 0 (self-load)"
                block_num = 0
            Case "EEPROM block 1"
                block_num = 2
            Case "EEPROM block 2"
                block_num = 4
            Case "EEPROM block 3"
                block_num = 6
            Case "CPU Block 1 (F800)"
                block_num = &HF8
            Case "CPU Block 2 (FA00)"
                block_num = &HFA
        End Select
    End Sub
    ''' <summary>
    ''' Keeps block_num in step with the list, so the next listing from Button2 starts at the new
    ''' block.
    ''' </summary>
    Private Sub Block_select_box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_select_box.SelectedIndexChanged
        Block_select()
    End Sub
End Class
