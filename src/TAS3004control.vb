''' <summary>
''' A Windows form that turns tweeter and woofer volume, bass, treble, de-emphasis, input select, EQ
''' all-pass and loudness controls into hex command strings. Each change loads USB_comms.cmdbuf,
''' Command_code "M", Param1 and Param2, then calls OpenDevice. The levels live in fields of Main.
''' Each scrollbar's Scroll handler writes the level into Main and into its text box, and that box's
''' TextChanged handler clamps the level, moves the bar, looks up the table entry and sends it. Bit
''' settings read a two-digit hex byte from Analog_Control.data or MCR2.data with gethex, set or
''' clear bits, format the byte with Hex2digits, store it back and send it. For this to work, Load
''' must fill both strings before it checks the default radio buttons.
''' </summary>
Public Class TAS3004control
    'locally used array of Volume table values
    Dim Volumetable() As String = {"07F17B", "071457", "064F40", "059F98", "05030A", "047783", "03FB28", "038C53", "03298B", _
    "02D182", "02830B", "023D1D", "01FECA", "01C73D", "0195BC", "01699C", "014249", "011F3D", "010000", "00E429", "00CB59", _
    "00B53C", "00A186", "008FF6", "00804E", "00725A", "0065EA", "005AD5", "0050F4", "004827", "00404E", "003950", "003314", _
    "002D86", "002893", "002429", "00203A", "001CB9", "00199A", "0016D1", "001456", "001220", "001027", "000E65", "000CD5", _
    "000B6F", "000A31", "000915", "000818", "000737", "00066E", "0005BB", "00051C", "00048D", "00040F", "00039E", "000339", _
    "0002DF", "00028F", "000248", "000209", "0001D0", "00019E", "000171", "000148", "000125", "000105", "0000E9", "0000CF", _
    "0000B9", "0000A5", "000093", "000083", "000075", "000068", "00005D", "000053", "00004A", "000042", "00003A", "000034", _
    "00002E", "000029", "000025", "000021", "00001D", "00001A", "000000", "000000"}
    'locally used array of Channel Mixer values
    Dim Mixertable() As String = {"7F17AF", "714575", "64F403", "59F980", "5030A1", "477828", "3FB278", "38C528", "3298B0", "2D1818", _
    "2830AF", "23D1CD", "1FEC98", "1C73D5", "195BB8", "1699C0", "14248E", "11F3C9", "100000", "0E4290", "0CB591", "0B53BE", "0A1866", _
    "08FF59", "0804DC", "07259D", "065EA5", "05AD50", "050F44", "048268", "0404DE", "0394FA", "033142", "02D862", "02892C", "024293", _
    "0203A7", "01CB94", "019999", "016D0E", "01455B", "0121F9", "010270", "00E655", "00CD49", "00B6F6", "00A310", "009154", "008186", _
    "007370", "0066E3", "005BB2", "0051B9", "0048D6", "0040EA", "0039DB", "003390", "002DF5", "0028F5", "002481", "002089", "001CFF", _
    "0019D8", "001708", "001487", "00124B", "00104E", "000E88", "000CF3", "000B8B", "000A49", "00092B", "00082C", "000748", "00067D", _
    "0005C9", "000528", "000498", "000418", "0003A6", "000340", "0002E6", "000295", "00024D", "00020D", "0001D4", "0001A1", "000174", "000000"}

    ''' <summary>
    ''' Holds 37 entries, indexed by 18 minus the level, so the level is held within -18 to 18.
    ''' Level 0 picks index 18, which is "72".
    ''' </summary>
    Dim Trebletable() As String = {"01", "04", "13", "20", "2C", "36", "3F", "47", "4D", "53", "59", "5D", "62", _
    "65", "68", "6B", "6D", "70", "72", "74", "76", "78", "7A", "7C", _
    "7E", "80", "82", "84", "86", "88", "8A", "8C", "8E", "90", "92", _
    "94", "96"}

    ''' <summary>
    ''' Uses the same 37-entry layout and indexing as Trebletable, so bass level 18 picks "01",
    ''' level 0 picks "72" and level -18 picks "96".
    ''' </summary>
    Dim Basstable() As String = {"01", "11", "1E", "29", "33", "3B", "43", "49", "4F", "55", "5B", "5F", "62", _
    "65", "67", "6A", "6D", "6F", "72", "74", "76", "78", "7A", "7C", _
    "7E", "80", "82", "84", "86", "88", "8A", "8C", "8E", "90", "92", _
    "94", "96"}
    Dim Tweeter_amp As Integer
    Dim Woofer_amp As Integer

    Dim Vol_string As String

    ''' <summary>
    ''' Besides being the top volume level, this is the offset that turns a level into both the bar
    ''' Value and the Volumetable index: level 18 gives 0 for both, and level -70 gives 88.
    ''' </summary>
    Const vol_slider_max As Integer = 18
    ''' <summary>
    ''' Also serves, negated, as the lower limit, so bass and treble are held within -18 to 18.
    ''' </summary>
    Const BassTreble_slider_max As Integer = 18
    ''' <summary>
    ''' Load uses this value for all four levels, including bass and treble.
    ''' </summary>
    Const Default_volume As Integer = 0
    Public Woofer_Biquad_Addr() As String = {"0A", "0B", "0C", "0D", "0E", "0F", "10"}
    Public Tweeter_Biquad_Addr() As String = {"13", "14", "15", "16", "17", "18", "19"}

 
    Private Sub Tweetertext_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tweetertext.TextChanged


        ' Val returns 0 for empty or non-numeric text, so clearing the box sends volume 0. The
        ' volume is held within Volumetable, 18 down to -70.
        Main.Tweeter_vol = Math.Max(Math.Min(Val(Tweetertext.Text), vol_slider_max), vol_slider_max - Volumetable.Length + 1)
        ' Setting Value from code does not raise Scroll, so this does not loop back.
        Tweeterbar.Value = vol_slider_max - Main.Tweeter_vol
        ' Both volumes go out in one command, so the woofer level currently in Main is resent
        ' alongside the new tweeter level.
        Call TAS3004_vol_update(Main.Tweeter_vol, Main.Woofer_vol)
        ' Calls Main's channel-1 delegates and then System_Del; the woofer handler makes the same
        ' calls with the channel-2 ones.
        Main.Chan1_vol_del.Invoke()
        Main.Chan1_vol_update.Invoke()
        Main.System_Del.Invoke()

    End Sub

    ''' <summary>
    ''' Only stores the level and writes the text box; the resulting TextChanged does the clamping
    ''' and the sending.
    ''' </summary>
    Private Sub Tweeterbar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Tweeterbar.Scroll

        Main.Tweeter_vol = (vol_slider_max - Tweeterbar.Value)

        Tweetertext.Text = Main.Tweeter_vol

    End Sub

    ''' <summary>
    ''' Each Text assignment that changes a box raises that box's TextChanged, so every level is
    ''' sent from here. The first volume update pairs the new tweeter level with whatever
    ''' Main.Woofer_vol held before it is reset below.
    ''' </summary>
    Private Sub TAS3004control_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Main.Tweeter_vol = Default_volume
        Tweetertext.Text = Main.Tweeter_vol

        Main.Woofer_vol = Default_volume
        Woofertext.Text = Main.Woofer_vol

        Main.Bass_level = Default_volume
        BassText.Text = Main.Bass_level

        Main.Treble_level = Default_volume
        TrebleText.Text = Main.Treble_level

        ' These two strings must be set before the radio buttons below are checked, because those
        ' buttons' handlers read and rewrite them. For example, checking Input_Left_button clears
        ' bit &H2 of &H86 and sends "84".
        T.Analog_Control.data = "86"
        T.MCR2.data = "00"
        EQ_normal_button.Checked = True
        Input_Left_button.Checked = True

    End Sub

    Private Sub Woofertext_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Woofertext.TextChanged

        Main.Woofer_vol = Math.Max(Math.Min(Val(Woofertext.Text), vol_slider_max), vol_slider_max - Volumetable.Length + 1)
        Wooferbar.Value = vol_slider_max - Main.Woofer_vol
        Call TAS3004_vol_update(Main.Tweeter_vol, Main.Woofer_vol)

        Main.Chan2_vol_del.Invoke()
        Main.Chan2_vol_update.Invoke()
        Main.System_Del.Invoke()
     
    End Sub

    Private Sub Wooferbar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Wooferbar.Scroll

        Main.Woofer_vol = (vol_slider_max - Wooferbar.Value)

        Woofertext.Text = Main.Woofer_vol

    End Sub

    ''' <summary>
    ''' Does no bounds check, so both levels must already lie within 18 to -70 (index 0 to 88). The
    ''' callers clamp them first.
    ''' </summary>
    Public Sub TAS3004_vol_update(ByVal tvol As Object, ByVal wvol As Object)


        ' Builds a 12-digit string with the woofer entry first, then the tweeter. With both levels
        ' at 0, index 18 gives "010000010000".
        USB_comms.cmdbuf = Volumetable(vol_slider_max - wvol) & Volumetable(vol_slider_max - tvol)
        T.Volume.data = Volumetable(vol_slider_max - wvol) & Volumetable(vol_slider_max - tvol)
        USB_comms.Command_code = "M"
        USB_comms.Param1 = "04"
        ' In every call in this class, Param2 equals the number of bytes in cmdbuf: 6 here, 1 for
        ' each two-digit string and 3 for loudness.
        USB_comms.Param2 = "06"
        USB_comms.OpenDevice()

    End Sub




    Private Sub Deemphasis_on_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Deemphasis_on_button.CheckedChanged
        Dim temp As Integer

        ' CheckedChanged also fires when the button is unchecked, so the handler acts only on the
        ' button that became checked.
        If Deemphasis_on_button.Checked = True Then
            temp = gethex(T.Analog_Control.data)
            ' Sets bit &H4 for analog input and &H8 otherwise. For example, "84" becomes &H8C and
            ' is sent as "8C".
            If Input_analog_button.Checked Then
                temp = temp Or &H4
            Else
                temp = temp Or &H8
            End If
            T.Analog_Control.data = Hex2digits(temp)
            USB_comms.cmdbuf = T.Analog_Control.data
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "40"
            USB_comms.Param2 = "01"
            USB_comms.OpenDevice()
        End If

    End Sub

    Private Sub Deemphasis_off_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Deemphasis_off_button.CheckedChanged
        Dim temp As Integer

        If Deemphasis_off_button.Checked = True Then
            ' The mask &HF3 clears both de-emphasis bits whichever input is chosen, so &H8C
            ' becomes "80".
            temp = gethex(T.Analog_Control.data) And &HF3
            T.Analog_Control.data = Hex2digits(temp)
            USB_comms.cmdbuf = T.Analog_Control.data
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "40"
            USB_comms.Param2 = "01"
            USB_comms.OpenDevice()
        End If


    End Sub

    Private Sub BassText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BassText.TextChanged
        ' Val gives 0 for non-numeric text. For example, "25" clamps to 18, which gives index 0
        ' and sends "01".
        Main.Bass_level = Math.Max(Math.Min(Val(BassText.Text), BassTreble_slider_max), -BassTreble_slider_max)
        Bass_Bar.Value = BassTreble_slider_max - Main.Bass_level

        USB_comms.cmdbuf = Basstable(BassTreble_slider_max - Main.Bass_level)
        T.Bass_level.data = Basstable(BassTreble_slider_max - Main.Bass_level)
        USB_comms.Command_code = "M"
        USB_comms.Param1 = "06"
        USB_comms.Param2 = "01"
        USB_comms.OpenDevice()

    End Sub

    Private Sub Bass_Bar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Bass_Bar.Scroll
        Main.Bass_level = BassTreble_slider_max - Bass_Bar.Value
        BassText.Text = Main.Bass_level


    End Sub

    ''' <summary>
    ''' Works like the bass handler but with Trebletable and Param1 "05". For example, level 5 gives
    ''' index 13 and sends "65".
    ''' </summary>
    Private Sub TrebleText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrebleText.TextChanged
        Main.Treble_level = Math.Max(Math.Min(Val(TrebleText.Text), BassTreble_slider_max), -BassTreble_slider_max)
        Treble_Bar.Value = BassTreble_slider_max - Main.Treble_level
        USB_comms.cmdbuf = Trebletable(BassTreble_slider_max - Main.Treble_level)
        T.Treble_level.data = Trebletable(BassTreble_slider_max - Main.Treble_level)
        USB_comms.Command_code = "M"
        USB_comms.Param1 = "05"
        USB_comms.Param2 = "01"
        USB_comms.OpenDevice()
    End Sub

    Private Sub Treble_Bar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Treble_Bar.Scroll
        Main.Treble_level = BassTreble_slider_max - Treble_Bar.Value
        TrebleText.Text = Main.Treble_level


    End Sub
    ''' <summary>
    ''' Reads only the first two characters as hex digits, so "86" gives 16 * 8 + 6 = 134. Any
    ''' longer text is ignored.
    ''' </summary>
    Public Function gethex(ByVal hexstring) As Integer
        Return 16 * (Val("&H" & Mid(hexstring, 1, 1))) + Val("&H" & Mid(hexstring, 2, 1))

    End Function

    ''' <summary>
    ''' Pads single-digit results to two digits, so 5 becomes "05" and &amp;H8C stays "8C". Callers
    ''' pass values from 0 to 255, so the result is always two digits.
    ''' </summary>
    Function Hex2digits(ByVal temp) As String
        Dim tempstring As String

        tempstring = Hex(temp)
        If (Len(tempstring) < 2) Then
            Hex2digits = "0" & tempstring
        Else
            Hex2digits = tempstring
        End If

    End Function

    Private Sub EQ_normal_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EQ_normal_button.CheckedChanged
        Dim temp As Integer
        ' disable all pass
        If EQ_normal_button.Checked = True Then
            temp = gethex(T.MCR2.data)
            ' Clears only bit &H2 and keeps the other MCR2 bits. The all-pass handler sets the
            ' same bit, so "00" becomes "02".
            temp = temp And &HFD
            T.MCR2.data = Hex2digits(temp)
            USB_comms.cmdbuf = T.MCR2.data
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "43"
            USB_comms.Param2 = "01"
            USB_comms.OpenDevice()
        End If


    End Sub

    Private Sub EQ_Allpass_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EQ_Allpass_button.CheckedChanged
        Dim temp As Integer
        'enable all pass
        If EQ_Allpass_button.Checked = True Then
            temp = gethex(T.MCR2.data)
            temp = temp Or &H2
            T.MCR2.data = Hex2digits(temp)
            USB_comms.cmdbuf = T.MCR2.data
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "43"
            USB_comms.Param2 = "01"
            USB_comms.OpenDevice()
        End If
    End Sub

    Private Sub Loudness_on_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loudness_on_button.CheckedChanged
        If Loudness_on_button.Checked = True Then
            ' A fixed three-byte value that is written to no stored field, unlike the other
            ' settings. Loudness off sends "000000" to the same Param1.
            USB_comms.cmdbuf = "04C6D0"
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "23"
            USB_comms.Param2 = "03"
            USB_comms.OpenDevice()
        End If
    End Sub

    Private Sub Loudness_off_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loudness_off_button.CheckedChanged
        If Loudness_off_button.Checked = True Then
            USB_comms.cmdbuf = "000000"
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "23"
            USB_comms.Param2 = "03"
            USB_comms.OpenDevice()
        End If
    End Sub

    Private Sub Input_Left_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Input_Left_button.CheckedChanged
        Dim temp As Integer
        If Input_Left_button.Checked = True Then
            temp = gethex(T.Analog_Control.data)
            ' Clears bit &H2 for left input, while the right-input handler sets it. Starting from
            ' "86", left sends "84" and right sends "86".
            temp = temp And &HFD
            T.Analog_Control.data = Hex2digits(temp)
            USB_comms.cmdbuf = T.Analog_Control.data
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "40"
            USB_comms.Param2 = "01"
            USB_comms.OpenDevice()
        End If
    End Sub

    Private Sub Input_right_button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Input_right_button.CheckedChanged
        Dim temp As Integer
        If Input_right_button.Checked = True Then
            temp = gethex(T.Analog_Control.data)
            temp = temp Or &H2
            T.Analog_Control.data = Hex2digits(temp)
            USB_comms.cmdbuf = T.Analog_Control.data
            USB_comms.Command_code = "M"
            USB_comms.Param1 = "40"
            USB_comms.Param2 = "01"
            USB_comms.OpenDevice()
        End If
    End Sub
End Class
