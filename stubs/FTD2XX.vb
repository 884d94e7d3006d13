''' <summary>
''' Stand-in for the FTDI USB driver (ftd2xx.dll, a Windows DLL) and for the amp board behind it,
''' neither of which can be had here. It has only the members USB_comms calls. It reports one
''' device described "FT232R USB UART", or none while the environment variable VALRETEC_NO_BOARD is
''' set, and answers each frame as the board does. Every frame it receives is printed as one line
''' on standard output.
''' </summary>
Module FTD2XX
    Public FT_Device_Count As Integer
    Public FT_Handle As Integer
    Public FT_Status As Integer
    Public FT_Out_Buffer(255) As Byte
    Public FT_In_Buffer(255) As Byte

    Const Board_description As String = "FT232R USB UART"
    ' The board's memory: register data written with M or D, and EEPROM rows written with W.
    ReadOnly Registers As New Dictionary(Of String, String)
    ReadOnly Eeprom_rows As New Dictionary(Of String, String)
    ReadOnly Frame As New List(Of String)
    ReadOnly Reply As New Queue(Of Byte)

    Public Function GetFTDeviceCount() As Integer
        FT_Device_Count = If(Environment.GetEnvironmentVariable("VALRETEC_NO_BOARD") Is Nothing, 1, 0)
        Return FT_Device_Count
    End Function

    Public Function GetFTDeviceDescription(ByVal index As Integer) As String
        Return Board_description
    End Function

    Public Function GetFTDeviceSerialNumber(ByVal index As Integer) As String
        Return "VALRETEC" & index
    End Function

    Public Function Open_USB_Device_By_Description(ByVal description As String) As Integer
        FT_Handle = 1
        Frame.Clear()
        Reply.Clear()
        Return 0
    End Function

    Public Function FT_SetLatencyTimer(ByVal handle As Integer, ByVal timer As Integer) As Integer
        Return 0
    End Function

    Public Function FT_SetBaudRate(ByVal handle As Integer, ByVal baud As Integer) As Integer
        Return 0
    End Function

    Public Function FT_SetFlowControl(ByVal handle As Integer, ByVal control As Short, ByVal xon As Integer, ByVal xoff As Integer) As Integer
        Return 0
    End Function

    Public Function FT_SetDataCharacteristics(ByVal handle As Integer, ByVal bits As Integer, ByVal stops As Integer, ByVal parity As Integer) As Integer
        Return 0
    End Function

    Public Function Write_Data_String(ByVal data As String) As Integer
        Receive(data)
        Return 0
    End Function

    Public Function Write_Data_Bytes(ByVal count As Integer) As Integer
        Dim data As String = ""
        For i As Integer = 0 To count - 1
            data &= Chr(FT_Out_Buffer(i))
        Next
        Receive(data)
        Return 0
    End Function

    Public Function FT_GetStatus(ByVal handle As Integer, ByRef rx_queue As Integer, ByRef tx_queue As Integer, ByRef events As Long) As Integer
        rx_queue = Reply.Count
        tx_queue = 0
        events = 0
        Return 0
    End Function

    Public Function Read_Data_Bytes(ByVal count As Integer) As Integer
        For i As Integer = 0 To count - 1
            FT_In_Buffer(i) = If(Reply.Count > 0, Reply.Dequeue(), CByte(0))
        Next
        Return 0
    End Function

    Public Function FT_Read_String(ByVal handle As Integer, ByRef buffer As String, ByVal count As Integer, ByRef bytes_read As Integer) As Integer
        buffer = ""
        bytes_read = 0
        While bytes_read < count AndAlso Reply.Count > 0
            buffer &= Chr(Reply.Dequeue())
            bytes_read += 1
        End While
        Return 0
    End Function

    Public Function Close_USB_Device() As Integer
        FT_Handle = 0
        Return 0
    End Function

    ''' <summary>
    ''' Collects the separate writes of one frame (command, Param1, Param2, buffer) and acts on
    ''' the frame once all its parts have arrived.
    ''' </summary>
    Private Sub Receive(ByVal data As String)
        Frame.Add(data)
        Dim parts As Integer
        Select Case Frame(0)
            Case "?", "F" : parts = 1
            Case "A", "S", "R", "V" : parts = 2
            Case "D", "T", "L" : parts = 3
            Case Else : parts = 4
        End Select
        If Frame.Count < parts Then Exit Sub

        Console.WriteLine(String.Join(" ", Frame))
        Dim answer As String = "!"
        Select Case Frame(0)
            Case "M", "D"
                Registers(Frame(1)) = Frame(If(Frame(0) = "M", 3, 2))
            Case "R"
                If Registers.ContainsKey(Frame(1)) Then answer = Registers(Frame(1))
            Case "W"
                Eeprom_rows(Frame(1) & Frame(2)) = Frame(3)
            Case "L"
                Dim row As String = Nothing
                If Not Eeprom_rows.TryGetValue(Frame(1) & Frame(2), row) Then row = New String("F"c, 32)
                answer = row & "!"
        End Select
        Frame.Clear()
        For Each c As Char In answer
            Reply.Enqueue(CByte(AscW(c)))
        Next
    End Sub
End Module
