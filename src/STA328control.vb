''' <summary>
''' Settings form for the STA32X amp: a volume for channel 1 and, where there is more than one
''' driver, for channel 2, in dB. A change is stored, written to the amp (C1Vol or C2Vol: &amp;H60 is
''' 0 dB, half a dB a step) and redrawn through that channel's delegates.
''' </summary>
Public Class STA328control

    ''' <summary>
    ''' The bar runs 0 to 97 and the volume is 18 minus its value, as in TAS3004control. A typed
    ''' volume is held within the bar's range.
    ''' </summary>
    Const vol_slider_max As Integer = 18

    Private Sub STA328control_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim two_channels As Boolean = Main.VALRETEC.Drivers.number_of_drivers > 1
        Chan2label.Visible = two_channels
        Chan2text.Visible = two_channels
        Chan2bar.Visible = two_channels
        Chan1label.Text = Main.VALRETEC.Drivers.Driver1.type
        Chan2label.Text = Main.VALRETEC.Drivers.Driver2.type

        ' Assigning Text raises TextChanged, so each volume is sent to the amp as the form loads.
        Chan1text.Text = Main.VALRETEC.Chip.Chan1volume
        If two_channels Then Chan2text.Text = Main.VALRETEC.Chip.Chan2volume
    End Sub

    Public Sub Chan1text_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chan1text.TextChanged
        Main.VALRETEC.Chip.Chan1volume = Math.Max(Math.Min(Val(Chan1text.Text), vol_slider_max), vol_slider_max - Chan1bar.Maximum)
        Main.Tweeter_vol = Main.VALRETEC.Chip.Chan1volume
        Chan1bar.Value = vol_slider_max - Main.Tweeter_vol
        Volume_write(ST.C1Vol, Main.Tweeter_vol)
        Main.Chan1_vol_del.Invoke()
        Main.Chan1_vol_update.Invoke()
        Main.System_Del.Invoke()
    End Sub

    Public Sub Chan2text_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chan2text.TextChanged
        Main.VALRETEC.Chip.Chan2volume = Math.Max(Math.Min(Val(Chan2text.Text), vol_slider_max), vol_slider_max - Chan2bar.Maximum)
        Main.Woofer_vol = Main.VALRETEC.Chip.Chan2volume
        Chan2bar.Value = vol_slider_max - Main.Woofer_vol
        Volume_write(ST.C2Vol, Main.Woofer_vol)
        Main.Chan2_vol_del.Invoke()
        Main.Chan2_vol_update.Invoke()
        Main.System_Del.Invoke()
    End Sub

    Private Sub Chan1bar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Chan1bar.Scroll
        Chan1text.Text = vol_slider_max - Chan1bar.Value
    End Sub

    Private Sub Chan2bar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Chan2bar.Scroll
        Chan2text.Text = vol_slider_max - Chan2bar.Value
    End Sub

    Private Sub Volume_write(ByVal volume_register As Register, ByVal dB As Integer)
        volume_register.data = Hex(&H60 - 2 * dB).PadLeft(2, "0"c)
        USB_comms.Command_code = "M"
        USB_comms.Param1 = volume_register.reg
        USB_comms.Param2 = volume_register.len
        USB_comms.cmdbuf = volume_register.data
        USB_comms.OpenDevice()
    End Sub

End Class
