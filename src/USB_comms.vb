''' <summary>
''' Each OpenDevice call is one exchange. Callers set Command_code, Param1, Param2 and cmdbuf first,
''' then read ackreceived, returnstring and cmdbuf afterwards. These fields are shared, so two
''' exchanges must not overlap.
''' </summary>
Module USB_comms

    Public returncode As String = ""  'execution returns this code 0 - OK, -1 error
    Public returnstring As String = ""

    Public ackreceived As String = ""    'tells if no acknowledge was received

    Dim FT_result As Integer  '0 = OK

    '/* used by the GetQueueStatus function to determine the number */
    '/* of bytes in the receive queue. */
    Dim RX_Queue As Integer
    '/* used by the GetQueueStatus function to determine the number */
    '/* of bytes in the transmit queue. */
    Dim TX_Queue As Integer
    '/* used by the GetQueueStatus function to determine the status */
    '/* of the receive and transmit events. */
    Dim Events As Long
    Dim echoflag As Integer
    Dim timeout As Long
    Public Command_code As String
    Public Param1 As String
    Public Param2 As String
    Dim Message_length As Integer
    Dim Start As Long
    Dim BytesRead As Integer
    Public cmdbuf As String
    Const readtimeout As Integer = 3

    ''' <summary>
    ''' Opens the adapter, sends one command, waits for the reply and closes the adapter again, so
    ''' every command pays for the open and the port setup. Returns at once while Main.USB_enabled
    ''' is False.
    ''' </summary>
    Public Sub OpenDevice()
        Dim ftstatus As Integer
        Dim device_handle As Integer
        Dim status_events As Long = 0
        Dim FT_device_index As Integer
        Dim desc, serial1, FT_ID As String
        Dim token_status As Boolean
        Dim device_found As Boolean

        If Not Main.USB_enabled Then Exit Sub

        FT_ID = "FT232R USB UART"
        ' The first driver call is wrapped and any exception is taken as a missing driver library.
        ' Clearing USB_enabled makes later calls return at once instead of failing again.
        Try
            GetFTDeviceCount()
        Catch ex As Exception
            MessageBox.Show("Cannot find the FTDI device driver (ftd2xx.dll) in the Windows/System32 directory")
            Main.USB_enabled = False
            Exit Sub
        End Try

        If GetFTDeviceCount() = 0 Then
            MsgBox("cannot find any FTDI USB devices")
            Main.USB_enabled = False
            Exit Sub
        End If

        device_found = False
        For FT_device_index = 0 To (FT_Device_Count - 1)
            desc = GetFTDeviceDescription(FT_device_index)
            If ftstatus = 0 AndAlso desc = FT_ID Then
                device_handle = FT_device_index
                device_found = True
                Exit For
            End If
        Next

        ' Without a match the message is shown and nothing is sent, so no other FTDI device gets
        ' the board's commands.
        If Not device_found Then
            MsgBox("Could not find FT232R device")
            Exit Sub
        End If

        desc = GetFTDeviceDescription(device_handle)
        serial1 = GetFTDeviceSerialNumber(device_handle)

        Open_USB_Device_By_Description(desc)
        ' The port settings must match the board: 19200 baud, 8 data bits, no parity, 1 stop bit.
        ' They are applied before the first write.
        ftstatus = FT_SetLatencyTimer(FT_Handle, 16)
        '** Set baud rate to 19200
        ftstatus = FT_SetBaudRate(FT_Handle, 19200)
        '** Turn off flow control
        ftstatus = FT_SetFlowControl(FT_Handle, &H0S, 2, 2)
        '** Set data characteristics - 8 data bits, 1 stop bit, no parity
        ftstatus = FT_SetDataCharacteristics(FT_Handle, 8, 0, 0)

        ' A frame is the one-character command code, then its parameters as two-character strings,
        ' then any buffer. The reply is read by get_ACK for every command except "L".
        Select Case Command_code
            Case "?", "F"  'function code with one char arg only
                ftstatus = Write_Data_String(Command_code)
                get_ACK()
                If returnstring = "!" Then
                    ackreceived = "Acknowledge received"
                Else
                    ackreceived = "No acknowledge"
                End If

            Case "A", "S", "R", "V"  'one parameter commands
                ftstatus = Write_Data_String(Command_code)
                ' A one-character parameter is zero-padded, so "5" goes out as "05". Longer values
                ' are sent unchanged and change the frame length.
                If Len(Param1) = 1 Then
                    Param1 = "0" & Microsoft.VisualBasic.Right(Param1, 1)
                End If
                ftstatus = Write_Data_String(Param1)
                get_ACK()

            Case "D", "T"  'two parameter commands
                ftstatus = Write_Data_String(Command_code)
                If Len(Param1) = 1 Then
                    Param1 = "0" & Microsoft.VisualBasic.Right(Param1, 1)
                End If
                ftstatus = Write_Data_String(Param1)
                If Len(Param2) = 1 Then
                    Param2 = "0" & Microsoft.VisualBasic.Right(Param2, 1)
                End If
                ftstatus = Write_Data_String(Param2)
                get_ACK()

            Case "M", "B", "N"  'commands with 32 byte command buffer 
                ftstatus = Write_Data_String(Command_code)
                If Len(Param1) = 1 Then
                    Param1 = "0" & Microsoft.VisualBasic.Right(Param1, 1)
                End If
                ftstatus = Write_Data_String(Param1)
                If Len(Param2) = 1 Then
                    Param2 = "0" & Microsoft.VisualBasic.Right(Param2, 1)
                End If
                ftstatus = Write_Data_String(Param2)
                ftstatus = Write_Data_String(cmdbuf)  'send command buffer
                get_ACK()         'acknowledge

                If ackreceived = "No Acknowledge" Then MsgBox(ackreceived & " " & Command_code & " " & Param1 & " " & Param2 & " " & cmdbuf)

            Case "L"  'receive a 32 byte buffer command string from the uC 
                ftstatus = Write_Data_String(Command_code)  'send command, channel and master/driver number
                ' "L" and "W" send Param1 and Param2 without zero-padding, so callers must pass
                ' two-character values.
                ftstatus = Write_Data_String(Param1)
                ftstatus = Write_Data_String(Param2)
                token_status = False
                Start = DateTime.UtcNow.Ticks / TimeSpan.TicksPerSecond
                ' The board answers with 33 bytes: a 32-byte buffer followed by one status
                ' character.
                While (DateTime.UtcNow.Ticks / TimeSpan.TicksPerSecond < Start + readtimeout)  '3 second timeout
                    ftstatus = FT_GetStatus(FT_Handle, RX_Queue, TX_Queue, status_events)
                    If (RX_Queue >= 33) Then 'wait for 33 bytes of data to be received
                        token_status = True
                        Exit While
                    End If
                End While
                If token_status Then
                    ackreceived = "Message sent OK"
                Else
                    ackreceived = "No Acknowledge"
                End If

                ' With no reply, cmdbuf and returnstring are left empty.
                cmdbuf = ""
                returnstring = ""
                If RX_Queue > 0 Then

                    ftstatus = Read_Data_Bytes(33)
                    ' Bytes 0 to 31 become cmdbuf and byte 32 goes to returnstring.
                    For FT_device_index = 0 To 32 - 1
                        cmdbuf = cmdbuf & Microsoft.VisualBasic.Chr(FT_In_Buffer(FT_device_index))
                    Next
                    returnstring = Microsoft.VisualBasic.Chr(FT_In_Buffer(32))
                End If

            Case "W"  'transmit a 32 byte command string to the uC
                ftstatus = Write_Data_String(Command_code)  'send command, channel and master/driver number
                ftstatus = Write_Data_String(Param1)
                ftstatus = Write_Data_String(Param2)

                ' cmdbuf needs at least 32 characters, because Mid past the end gives an empty
                ' string and Asc of an empty string throws.
                For FT_device_index = 0 To 32 - 1
                    FT_Out_Buffer(FT_device_index) = Microsoft.VisualBasic.Asc(Microsoft.VisualBasic.Mid(cmdbuf, FT_device_index + 1, 1))
                Next
                ftstatus = Write_Data_Bytes(32)
                get_ACK()

            Case Else
                MsgBox("Not a supported command")

        End Select

        ftstatus = Close_USB_Device()
    End Sub

    ''' <summary>
    ''' Polls the receive queue until at least one byte arrives or the timeout expires. It
    ''' busy-waits, so the calling thread is blocked for up to 2 seconds, or 8 for "N".
    ''' </summary>
    Public Sub get_ACK()
        echoflag = 0
        timeout = 2  '2 second timeout for ACK

        If Command_code = "N" Then timeout = 8 '8 second timeout for save to EEPROM

        Start = DateTime.UtcNow.Ticks / TimeSpan.TicksPerSecond
        Message_length = 1
        While (DateTime.UtcNow.Ticks / TimeSpan.TicksPerSecond < Start + timeout)
            FT_result = FT_GetStatus(FT_Handle, RX_Queue, TX_Queue, Events)
            If (RX_Queue >= Message_length) Then
                echoflag = 1
                Exit While
            End If
        End While
        If echoflag = 1 Then
            ackreceived = "Message sent OK"
        Else
            ackreceived = "No Acknowledge"
        End If

        ' Everything queued is read, not only the acknowledge byte. When nothing arrived,
        ' returnstring is left empty.
        returnstring = ""
        If RX_Queue > 0 Then
            ' One spare character, and Trim strips the padding that is left over.
            returnstring = Space(RX_Queue + 1)
            FT_Status = FT_Read_String(FT_Handle, returnstring, RX_Queue, BytesRead)
            returnstring = Trim(returnstring)
        End If
    End Sub

End Module
