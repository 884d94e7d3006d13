''' <summary>
''' A form for designing a chain of up to seven second-order filter stages for one loudspeaker
''' driver. It computes the response of each stage and of the whole chain for plotting, and it keeps
''' hex register images that go to the device through USB_comms. Each stage has a type box and Fc, Q
''' and gain boxes that share one handler. That handler validates the inputs and calls
''' update_biquad, which computes the coefficients, converts them to hex, and stores them in the
''' matching Left_ or Right_Biquad image. update_biquad then refreshes that stage's response and,
''' once loading has finished, the chain product, the volume-scaled driver response and both charts.
''' TAS3004_init fills every register image with defaults; EEPROM_block0_write packs the images into
''' 32 rows, and TAS3004_block_write sends them register by register. Three Shared flags
''' (Last_BQ_loaded_flag, ready_to_update, phasewrapflag) gate updates for every instance at once.
''' </summary>
Public Class TAS3004

    ''' <summary>
    ''' Shared across every instance. It stays False while TAS3004_Load sets stages 1 to 6, so their
    ''' updates skip the chain product and the combined chart. It goes True just before stage 7 is
    ''' selected, so that update and every later edit rebuild the product.
    ''' </summary>
    Public Shared Last_BQ_loaded_flag As Boolean = False
    ''' <summary>
    ''' Shared gate read by validateinputs: while False, every stage update is rejected.
    ''' Load_target_Click lowers it around intermediate edits in its 14th-order tweeter preset and
    ''' leaves it True afterwards.
    ''' </summary>
    Public Shared ready_to_update As Boolean = True
    ''' <summary>
    ''' Shared. True keeps each phase point as Atan2 gives it, within -180 to 180 degrees. False
    ''' makes driver_summed pass the whole phase array through Phase.Phase_unwrap before storing it.
    ''' </summary>
    Public Shared phasewrapflag As Boolean = True
    ''' <summary>
    ''' The number of cascaded stages; it sizes the arrays below and bounds the chart loop. A
    ''' different value also needs matching BiquadBox controls, handlers, address entries and
    ''' register images.
    ''' </summary>
    Private Const max_number_of_biquads As Integer = 7
    Private Const FCbox_default As String = "2000"

    ''' <summary>
    ''' One dB column per stage and one row per frequency sample, filled by filter_calc and drawn by
    ''' update_BQ_chart. It is sized from Main.Samples when the form object is built, so a later
    ''' change to Main.Samples does not resize it.
    ''' </summary>
    Public PlotData(Main.Samples - 1, max_number_of_biquads - 1) As Double
    ''' <summary>
    ''' VB array bounds are inclusive, so PlotData2 has PlotData2_series + 1 columns (0 to 6).
    ''' update_BQ_chart draws columns 0 to PlotData2_series - 2, and Update_target writes column
    ''' PlotData2_series - 3, which is 3.
    ''' </summary>
    Public Const PlotData2_series As Integer = 6
    ''' <summary>
    ''' driver_summed fills columns 0, 2 and 4 of this array, and Target fills column 3.
    ''' </summary>
    Public PlotData2(Main.Samples - 1, PlotData2_series) As Double
    ''' <summary>
    ''' The complex response of stages 0 to 6 for each sample, plus column 7 (index
    ''' max_number_of_biquads), which driver_summed reads as the chain product. init_Biquad_response
    ''' starts every entry at 1 + 0j.
    ''' </summary>
    Public Biquadresponse(Main.Samples - 1, max_number_of_biquads) As Complex
    ''' <summary>
    ''' The stage index last written by a handler. update_biquad takes its own parameter of the same
    ''' name, which hides this field inside that method.
    ''' </summary>
    Public biquadnumber As Integer = 1
    ''' <summary>
    ''' One row per stage index, with rows 0 to 7 (one more than the stage count), and seven
    ''' coefficient columns filled by biquad_calc. coef_hex has the same shape and is passed to
    ''' biquad_convert alongside this array; biquad_out sends only its columns 0, 1, 2, 4 and 5.
    ''' </summary>
    Public coef_array(max_number_of_biquads, 6) As Double
    Public coef_hex(max_number_of_biquads, 6) As String
    ''' <summary>
    ''' True asks Target for a low-pass curve and False for a high-pass one; the LP and HP buttons
    ''' set it.
    ''' </summary>
    Public HP_LP_sel As Boolean = True
    ''' <summary>
    ''' When True, biquad_out uses the Woofer (left) register addresses. TAS3004_Load sets driver_ind
    ''' from the group title but does not set this flag.
    ''' </summary>
    Public woofer_flag As Boolean

    ''' <summary>
    ''' 0 for woofer, 1 for tweeter, 2 for midrange and 3 for any other Drivertype text. It chooses
    ''' the default stage types in TAS3004_Load and is passed to driver_summed.
    ''' </summary>
    Public driver_ind As Integer

    ''' <summary>
    ''' Register address per stage index. Each entry equals the reg of the matching Left_Biquad_n
    ''' image in TAS3004_init, just as each Tweeter_Biquad_Addr entry equals a Right_Biquad_n reg;
    ''' biquad_out picks the table by woofer_flag.
    ''' </summary>
    Public Woofer_Biquad_Addr() As String = {"0A", "0B", "0C", "0D", "0E", "0F", "10"}
    Public Tweeter_Biquad_Addr() As String = {"13", "14", "15", "16", "17", "18", "19"}

    ''' <summary>
    ''' Seeds every response with unity before any stage is computed, so unset stages count as 1 in
    ''' any product. It then maps the Drivertype text to driver_ind and picks default stage types,
    ''' which fire the stage handlers.
    ''' </summary>
    Public Sub TAS3004_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        init_Biquad_response()

        Select Case Drivertype.Text
            Case "Tweeter"
                driver_ind = 1
            Case "Woofer"
                driver_ind = 0
            Case "Midrange"
                driver_ind = 2
            Case Else
                driver_ind = 3
        End Select

        ' Setting SelectedIndex raises SelectedIndexChanged when the index actually changes. So
        ' this line redraws the target through Update_target, and each BiquadBox assignment below
        ' runs that stage's handler and update_biquad.
        TargetSlopebox.SelectedIndex = 6

        ' Only woofer and tweeter get default types for the first two stages. For midrange and
        ' other drivers, BiquadBox1 and 2 keep their current index; if that is -1, validateinputs
        ' rejects their updates.
        Select Case driver_ind
            Case 0
                BiquadBox1.SelectedIndex = 2
                BiquadBox2.SelectedIndex = 2
            Case 1
                BiquadBox1.SelectedIndex = 4
                BiquadBox2.SelectedIndex = 4
        End Select

        ' Stages 3 to 6, and stage 7 below, start on the first item of their lists for every
        ' driver type.
        BiquadBox3.SelectedIndex = 0
        BiquadBox4.SelectedIndex = 0
        BiquadBox5.SelectedIndex = 0
        BiquadBox6.SelectedIndex = 0

        ' Raised after stages 1 to 6 but before stage 7, so the product, volume sum and combined
        ' chart are built once, on the last stage, instead of six times over half-loaded stages.
        ' The flag is Shared, so a second instance of the form finds it already True.
        Last_BQ_loaded_flag = True

        ' This is the first update to see the flag True, so it multiplies all seven stage columns
        ' into the product.
        BiquadBox7.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' One handler serves a stage's type box and its gain, Q and Fc boxes, so any edit recomputes
    ''' the stage. Val reads a leading number and gives 0 for empty or non-numeric text, which
    ''' validateinputs then rejects; an empty gain box therefore blocks every update for the stage.
    ''' </summary>
    Public Sub BiquadBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiquadBox1.SelectedIndexChanged, Gbox1.TextChanged, Qbox1.TextChanged, FC1box.TextChanged
        ' Stage indexes are zero-based: BiquadBox1 drives index 0 and BiquadBox7 drives index 6,
        ' matching rows of coef_array and columns of PlotData.
        biquadnumber = 0
        If Not validateinputs(BiquadBox1.SelectedIndex, Val(FC1box.Text), Val(Qbox1.Text), Val(Gbox1.Text)) Then Exit Sub
        update_biquad(biquadnumber, BiquadBox1.SelectedItem, Val(FC1box.Text), Val(Qbox1.Text), Val(Gbox1.Text))
    End Sub

    ''' <summary>
    ''' Same flow as stage 1, using the stage-2 controls and index 1.
    ''' </summary>
    Public Sub BiquadBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiquadBox2.SelectedIndexChanged, Gbox2.TextChanged, Qbox2.TextChanged, FC2box.TextChanged
        biquadnumber = 1
        If Not validateinputs(BiquadBox2.SelectedIndex, Val(FC2box.Text), Val(Qbox2.Text), Val(Gbox2.Text)) Then Exit Sub
        update_biquad(biquadnumber, BiquadBox2.SelectedItem, Val(FC2box.Text), Val(Qbox2.Text), Val(Gbox2.Text))
    End Sub

    Public Sub BiquadBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiquadBox3.SelectedIndexChanged, Gbox3.TextChanged, Qbox3.TextChanged, FC3box.TextChanged
        biquadnumber = 2
        If Not validateinputs(BiquadBox3.SelectedIndex, Val(FC3box.Text), Val(Qbox3.Text), Val(Gbox3.Text)) Then Exit Sub
        update_biquad(biquadnumber, BiquadBox3.SelectedItem, Val(FC3box.Text), Val(Qbox3.Text), Val(Gbox3.Text))
    End Sub

    Public Sub BiquadBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiquadBox4.SelectedIndexChanged, Gbox4.TextChanged, Qbox4.TextChanged, FC4box.TextChanged
        biquadnumber = 3
        If Not validateinputs(BiquadBox4.SelectedIndex, Val(FC4box.Text), Val(Qbox4.Text), Val(Gbox4.Text)) Then Exit Sub
        update_biquad(biquadnumber, BiquadBox4.SelectedItem, Val(FC4box.Text), Val(Qbox4.Text), Val(Gbox4.Text))
    End Sub

    Public Sub BiquadBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiquadBox5.SelectedIndexChanged, Gbox5.TextChanged, Qbox5.TextChanged, FC5box.TextChanged
        biquadnumber = 4
        If Not validateinputs(BiquadBox5.SelectedIndex, Val(FC5box.Text), Val(Qbox5.Text), Val(Gbox5.Text)) Then Exit Sub
        update_biquad(biquadnumber, BiquadBox5.SelectedItem, Val(FC5box.Text), Val(Qbox5.Text), Val(Gbox5.Text))
    End Sub

    Public Sub BiquadBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiquadBox6.SelectedIndexChanged, Gbox6.TextChanged, Qbox6.TextChanged, FC6box.TextChanged
        biquadnumber = 5
        If Not validateinputs(BiquadBox6.SelectedIndex, Val(FC6box.Text), Val(Qbox6.Text), Val(Gbox6.Text)) Then Exit Sub
        update_biquad(biquadnumber, BiquadBox6.SelectedItem, Val(FC6box.Text), Val(Qbox6.Text), Val(Gbox6.Text))
    End Sub

    ''' <summary>
    ''' Stage 7's handler; update_BQ_noparams triggers it on purpose through Gbox7 to force a full
    ''' recompute.
    ''' </summary>
    Public Sub BiquadBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiquadBox7.SelectedIndexChanged, Gbox7.TextChanged, Qbox7.TextChanged, FC7box.TextChanged
        biquadnumber = 6
        If Not validateinputs(BiquadBox7.SelectedIndex, Val(FC7box.Text), Val(Qbox7.Text), Val(Gbox7.Text)) Then Exit Sub
        update_biquad(biquadnumber, BiquadBox7.SelectedItem, Val(FC7box.Text), Val(Qbox7.Text), Val(Gbox7.Text))
    End Sub

    ''' <summary>
    ''' Sets the result and keeps going instead of returning early, so every check runs and any
    ''' single failure gives False. For example, type selected, Fc 2000, Q .71 and gain 1 pass; Fc
    ''' 5, Q 0 or gain 0 each fail; and while ready_to_update is False, even valid inputs fail.
    ''' </summary>
    Public Function validateinputs(ByVal BQselect As Object, ByVal FCtext As Object, ByVal Qtext As Object, ByVal Gtext As Object) As Boolean
        validateinputs = True

        ' SelectedIndex is -1 when the box has no selection, for instance before a default is
        ' chosen.
        If BQselect < 0 Then validateinputs = False

        ' Both bounds are inclusive: Fc 10 and Fc 20000 pass, while 9.9 or 20001 fail.
        If Val(FCtext) > 20000 Or Val(FCtext) < 10 Then validateinputs = False
        ' Q must be strictly positive, so first-order presets still set a Q such as 1 or .5 to get
        ' through.
        If Val(Qtext) <= 0 Then validateinputs = False
        ' Gain is compared with exactly 0, so any nonzero value, negative ones included, passes.
        If Val(Gtext) = 0 Then validateinputs = False
        If Not ready_to_update Then validateinputs = False

    End Function

    Public Sub Phase_off_button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Phase_off_button.CheckedChanged

    End Sub

    ''' <summary>
    ''' Turns wrapping off, so driver_summed unwraps the phase on its next run. Nothing is
    ''' recomputed here; the change shows at the next stage update.
    ''' </summary>
    Public Sub Phase_on_button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Phase_on_button.CheckedChanged
        phasewrapflag = False
    End Sub

    Public Sub Phase_wrap_button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Phase_wrap_button.CheckedChanged
        phasewrapflag = True
    End Sub

    ''' <summary>
    ''' Parameters are untyped, so calls are late-bound. The order matters: biquad_convert reads the
    ''' coef_array row biquad_calc just wrote, biquad_out stages hex from that same row, and
    ''' filter_calc uses those coefficients to refresh this stage's response column and PlotData
    ''' before any product over all stages is rebuilt.
    ''' </summary>
    Public Sub update_biquad(ByVal biquadnumber, ByVal filtertype, ByVal FC, ByVal Q, ByVal gain)

        ' The filter type is the selected item of the stage's combo box, and Main.Sample_rate
        ' fixes the design rate.
        biquad_calc(coef_array, biquadnumber, filtertype, FC, Q, gain, Main.Sample_rate)
        ' Main.VALRETEC.Biquads.Coef_format controls how the numbers become hex text in coef_hex.
        biquad_convert(coef_array, coef_hex, biquadnumber, Main.VALRETEC.Biquads.Coef_format)

        ' Only fills USB_comms fields and the register image; biquad_out itself calls no
        ' OpenDevice.
        Call biquad_out(coef_hex, biquadnumber, woofer_flag)
        filter_calc(Biquadresponse, coef_array, biquadnumber, Main.Frequency, Main.Sample_rate, PlotData)

        If Last_BQ_loaded_flag Then    ' Only give on-the-fly updates to the combined chart after the last biquad has been calculated
            ' The count 7 is both the number of stage columns and the column index driver_summed
            ' later reads.
            filter_prod(Biquadresponse, max_number_of_biquads, PlotData2, 1)
            ' Must follow filter_prod, because driver_summed reads the product column it just
            ' produced.
            update_with_volume()
        End If

        ' Runs on every update, whether or not loading has finished; both charts are then redrawn
        ' from PlotData and PlotData2.
        Main.System_Del()
        update_BQ_chart()

        ' Gives keyboard focus back to the form after each recompute.
        Me.Focus()

    End Sub

    ''' <summary>
    ''' Combines the chain product with the driver and volume into Main.System_complex, then passes
    ''' that array to system_response_plot.
    ''' </summary>
    Public Sub update_with_volume()
        driver_summed(Biquadresponse, max_number_of_biquads, driver_ind, PlotData2)
        system_response_plot(Main.System_complex)
    End Sub

    ''' <summary>
    ''' The channel's driver (Driver1 for channel 1, Driver2 for channel 2) times the stage product
    ''' in column count times the channel's volume into Main.System_complex, and the driver level,
    ''' that product's level and its phase into PlotData2 columns 0, 2 and 4.
    ''' </summary>
    Public Sub driver_summed(ByVal Biquadresponse(,) As Complex, ByVal count As Integer, ByVal driver_ind As Integer, ByVal PlotData2(,) As Double)
        ' woofer_flag picks the channel: slot 1 with Main.Woofer_vol when True, otherwise slot 0
        ' with Main.Tweeter_vol. The same slot indexes both Main.driver_with_offset and
        ' Main.System_complex.
        Dim slot As Integer = If(woofer_flag, 1, 0)
        ' Converts the volume from dB to linear amplitude, 10^(dB/20), with a zero imaginary part
        ' so it scales without shifting phase. For example, -6 dB gives about 0.501, 0 dB gives 1
        ' and +20 dB gives 10.
        Dim volume As Complex = toComplex(10 ^ (If(woofer_flag, Main.Woofer_vol, Main.Tweeter_vol) / 20), 0)
        Dim phases(Main.Samples - 1) As Double
        For i As Integer = 0 To Main.Samples - 1
            ' The complex product per sample is driver times chain times volume, and it becomes
            ' the channel's system response.
            Dim total As Complex = Main.driver_with_offset(slot, i) * Biquadresponse(i, count) * volume
            Main.System_complex(i, slot) = total
            ' Level in dB as 20·log10 of the magnitude; a zero magnitude gives negative infinity
            ' in the plot data.
            PlotData2(i, 0) = 20 * Math.Log10(Mag(Main.driver_with_offset(slot, i)))
            PlotData2(i, 2) = 20 * Math.Log10(Mag(total))
            ' Atan2 returns radians between -π and π, and 180/π turns them into degrees. For
            ' example, total = 0 + 1j gives 90, and -1 + 0j gives 180.
            phases(i) = 180 / Math.PI * Math.Atan2(total.Im, total.Re)
        Next
        ' Unwrapping runs on the full array after the loop, so it sees the frequency sweep in
        ' order; the returned array replaces phases.
        If Not phasewrapflag Then phases = Phase.Phase_unwrap(phases)
        For i As Integer = 0 To Main.Samples - 1
            PlotData2(i, 4) = phases(i)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds both charts from scratch: each series is cleared, then gets one point per frequency
    ''' sample. Biquad_response_chart needs at least seven series and Combined_response_chart at
    ''' least five.
    ''' </summary>
    Public Sub update_BQ_chart()
        Dim i As Integer
        Dim j As Integer

        ' Series i shows stage i's PlotData column, so series and stages stay in step.
        For i = 0 To max_number_of_biquads - 1
            Biquad_response_chart.Series(i).Points.Clear()

            For j = 0 To Main.Samples - 1
                Biquad_response_chart.Series(i).Points.AddXY(Main.Frequency(j), PlotData(j, i))
            Next

        Next i

        ' The loop runs 0 to PlotData2_series - 2, which is 0 to 4, so PlotData2 columns 5 and 6
        ' are never drawn.
        For i = 0 To PlotData2_series - 2
            Combined_response_chart.Series(i).Points.Clear()

            For j = 0 To Main.Samples - 1
                Combined_response_chart.Series(i).Points.AddXY(Main.Frequency(j), PlotData2(j, i))
            Next

        Next i

    End Sub

    ''' <summary>
    ''' hexcoefs is coef_hex and BQ is the stage index. The buffer joins coefficient columns 0, 1,
    ''' 2, 4 and 5 in that order; with six hex characters per piece, that is the 30-character length
    ''' of the biquad images in TAS3004_init.
    ''' </summary>
    Public Overridable Sub biquad_out(ByVal hexcoefs, ByVal BQ, ByVal woofer_flag)
        USB_comms.cmdbuf = hexcoefs(BQ, 0) + hexcoefs(BQ, 1) + hexcoefs(BQ, 2) + hexcoefs(BQ, 4) + hexcoefs(BQ, 5)
        ' Command code M, with Param1 set to the stage address and Param2 to the length; the
        ' caller decides when anything is sent.
        USB_comms.Command_code = "M"
        ' This woofer_flag is the parameter, which hides the field of the same name inside this
        ' method.
        If woofer_flag = True Then

            ' The address lookup comes before the Select, so a BQ outside 0 to 6 fails on the
            ' array index before Case Else is reached. Within range, Case Else means stage 6.
            USB_comms.Param1 = Woofer_Biquad_Addr(BQ)
            Select Case BQ
                Case 0
                    ' Copying into the register image lets later block writes and EEPROM packing
                    ' carry the new coefficients.
                    Left_Biquad_0.data = USB_comms.cmdbuf
                Case 1
                    Left_Biquad_1.data = USB_comms.cmdbuf
                Case 2
                    Left_Biquad_2.data = USB_comms.cmdbuf
                Case 3
                    Left_Biquad_3.data = USB_comms.cmdbuf
                Case 4
                    Left_Biquad_4.data = USB_comms.cmdbuf
                Case 5
                    Left_Biquad_5.data = USB_comms.cmdbuf
                Case Else
                    Left_Biquad_6.data = USB_comms.cmdbuf
            End Select
        Else
            ' The tweeter branch mirrors the woofer branch, using the Right_ images and the second
            ' address table.
            USB_comms.Param1 = Tweeter_Biquad_Addr(BQ)
            Select Case BQ
                Case 0
                    Right_Biquad_0.data = USB_comms.cmdbuf
                Case 1
                    Right_Biquad_1.data = USB_comms.cmdbuf
                Case 2
                    Right_Biquad_2.data = USB_comms.cmdbuf
                Case 3
                    Right_Biquad_3.data = USB_comms.cmdbuf
                Case 4
                    Right_Biquad_4.data = USB_comms.cmdbuf
                Case 5
                    Right_Biquad_5.data = USB_comms.cmdbuf
                Case Else
                    Right_Biquad_6.data = USB_comms.cmdbuf
            End Select
        End If
        ' 0F matches the len of every biquad image in TAS3004_init, so live updates and block
        ' writes use the same size.
        USB_comms.Param2 = "0F"

    End Sub

    ''' <summary>
    ''' The inner loop runs to max_number_of_biquads inclusive, so the product column 7 also starts
    ''' at 1 + 0j.
    ''' </summary>
    Public Sub init_Biquad_response()
        Dim i As Integer
        Dim j As Integer

        For i = 0 To Main.Samples - 1
            For j = 0 To max_number_of_biquads
                Biquadresponse(i, j) = toComplex(1, 0)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reruns stage 7 with unchanged inputs to force a full recompute. Setting Gbox7 to junk raises
    ''' TextChanged, but Val("junk") is 0, so validateinputs rejects it. Restoring the saved text
    ''' raises TextChanged again; if the inputs are valid, update_biquad runs for index 6 and, with
    ''' Last_BQ_loaded_flag True, rebuilds the product and charts.
    ''' </summary>
    Public Sub update_BQ_noparams()
        Dim grab As String

        grab = Gbox7.Text
        Gbox7.Text = "junk"
        Gbox7.Text = grab

    End Sub

    Private Sub TargetSlopebox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetSlopebox.SelectedIndexChanged
        Update_target()
    End Sub

    ''' <summary>
    ''' Target fills PlotData2 column 3 from the slope text, the target frequency read with Val, and
    ''' HP_LP_sel.
    ''' </summary>
    Public Sub Update_target()

        Target(Main.Frequency, PlotData2, PlotData2_series - 3, TargetSlopebox.SelectedItem, Val(Targetfreqbox.Text), HP_LP_sel)

    End Sub

    ''' <summary>
    ''' Picks the high-pass target and redraws it; the LP handler below does the same for low-pass.
    ''' </summary>
    Private Sub Target_HP_button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Target_HP_button.CheckedChanged
        HP_LP_sel = False
        Update_target()
    End Sub

    Private Sub Target_LP_button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Target_LP_button.CheckedChanged
        HP_LP_sel = True
        Update_target()
    End Sub

    Private Sub Target_Off_button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Target_Off_button.CheckedChanged

    End Sub

    ''' <summary>
    ''' Presets exist only for Tweeter (high-pass types) and Woofer (low-pass types); other driver
    ''' types and unmatched slope names change nothing. Every used stage takes the target frequency
    ''' as Fc, gain boxes are left alone, and unused stages are set to None.
    ''' </summary>
    Private Sub Load_target_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load_target.Click

        Select Case Drivertype.Text
            Case "Tweeter"
                Select Case TargetSlopebox.SelectedItem
                    ' Each assignment raises its own event, so the type change updates with the
                    ' old Fc and Q, and the Fc change updates with the old Q. Whichever of the
                    ' three edits is the last real change sees all new values, so the final state
                    ' is still computed.
                    Case "First Order Butterworth"
                        ' A first-order stage still gets a Q, because validateinputs rejects Q at
                        ' or below zero.
                        BiquadBox1.SelectedItem = ("1st order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = "1"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Second Order Butterworth"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".71"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "2nd Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Second Order Bessel"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".58"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    ' Odd orders join one first-order stage with second-order stages; higher
                    ' orders cascade stages at one Fc, each with its own Q.
                    Case "Third Order Butterworth"
                        BiquadBox1.SelectedItem = ("1st order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = "1"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fourth Order Butterworth"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".54"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = "1.31"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fourth Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".71"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".71"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fourth Order Bessel"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".52"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".81"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fifth Order Butterworth"
                        BiquadBox1.SelectedItem = ("1st order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".62"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.62"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fifth Order Bessel"
                        BiquadBox1.SelectedItem = ("1st order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".56"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = ".92"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Sixth Order Butterworth"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".52"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".71"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.93"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Sixth Order Bessel"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".51"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".61"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.02"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Sixth Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = "1"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    ' Eighth to twelfth order use four to six stages; the 14th-order preset below
                    ' fills all seven.
                    Case "Eighth Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".54"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".54"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.31"
                        BiquadBox4.SelectedItem = ("2nd order HP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = "1.31"
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "10th Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".62"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = ".62"
                        BiquadBox4.SelectedItem = ("2nd order HP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = "1.62"
                        BiquadBox5.SelectedItem = ("2nd order HP")
                        FC5box.Text = Targetfreqbox.Text
                        Qbox5.Text = "1.62"
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "12th Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".52"
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".52"
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = ".71"
                        BiquadBox4.SelectedItem = ("2nd order HP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = ".71"
                        BiquadBox5.SelectedItem = ("2nd order HP")
                        FC5box.Text = Targetfreqbox.Text
                        Qbox5.Text = "1.93"
                        BiquadBox6.SelectedItem = ("2nd order HP")
                        FC6box.Text = Targetfreqbox.Text
                        Qbox6.Text = "1.93"
                        BiquadBox7.SelectedItem = ("None")

                    ' While ready_to_update is False, the type, Fc and temporary Q "0" edits are
                    ' all rejected, so no update runs on a half-set stage. The "0" also makes the
                    ' next Q text differ, so its TextChanged is sure to fire. Raising the flag
                    ' just before the real Q makes that edit the stage's only update, and the
                    ' branch ends with the flag True.
                    Case "14th Order Linkwitz-Riley"
                        ready_to_update = False
                        BiquadBox1.SelectedItem = ("2nd order HP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = "0"
                        ready_to_update = True
                        Qbox1.Text = ".5"
                        ready_to_update = False
                        BiquadBox2.SelectedItem = ("2nd order HP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = "0"
                        ready_to_update = True
                        Qbox2.Text = ".55"
                        ready_to_update = False
                        BiquadBox3.SelectedItem = ("2nd order HP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "0"
                        ready_to_update = True
                        Qbox3.Text = ".55"
                        ready_to_update = False
                        BiquadBox4.SelectedItem = ("2nd order HP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = "0"
                        ready_to_update = True
                        Qbox4.Text = ".8"
                        ready_to_update = False
                        BiquadBox5.SelectedItem = ("2nd order HP")
                        FC5box.Text = Targetfreqbox.Text
                        Qbox5.Text = "0"
                        ready_to_update = True
                        Qbox5.Text = ".8"
                        ready_to_update = False
                        BiquadBox6.SelectedItem = ("2nd order HP")
                        FC6box.Text = Targetfreqbox.Text
                        Qbox6.Text = "0"
                        ready_to_update = True
                        Qbox6.Text = "2.25"
                        ready_to_update = False
                        BiquadBox7.SelectedItem = ("2nd order HP")
                        FC7box.Text = Targetfreqbox.Text
                        Qbox7.Text = "0"
                        ready_to_update = True
                        Qbox7.Text = "2.25"

                End Select

            ' Mirrors the Tweeter presets with low-pass types and the same Q values. Its
            ' 14th-order case sets the boxes directly, without the ready_to_update gating, so each
            ' edit may trigger an update.
            Case "Woofer"
                Select Case TargetSlopebox.SelectedItem
                    Case "First Order Butterworth"
                        BiquadBox1.SelectedItem = ("1st order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = "1"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Second Order Butterworth"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".71"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "2nd Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Second Order Bessel"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".58"
                        BiquadBox2.SelectedItem = ("None")
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Third Order Butterworth"
                        BiquadBox1.SelectedItem = ("1st order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = "1"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fourth Order Butterworth"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".54"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = "1.31"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fourth Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".71"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".71"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fourth Order Bessel"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".52"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".81"
                        BiquadBox3.SelectedItem = ("None")
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fifth Order Butterworth"
                        BiquadBox1.SelectedItem = ("1st order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".62"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.62"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Fifth Order Bessel"
                        BiquadBox1.SelectedItem = ("1st order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".56"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = ".92"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Sixth Order Butterworth"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".52"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".71"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.93"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Sixth Order Bessel"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".51"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".61"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.02"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Sixth Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = "1"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1"
                        BiquadBox4.SelectedItem = ("None")
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "Eighth Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".54"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".54"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = "1.31"
                        BiquadBox4.SelectedItem = ("2nd order LP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = "1.31"
                        BiquadBox5.SelectedItem = ("None")
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "10th Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".62"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = ".62"
                        BiquadBox4.SelectedItem = ("2nd order LP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = "1.62"
                        BiquadBox5.SelectedItem = ("2nd order LP")
                        FC5box.Text = Targetfreqbox.Text
                        Qbox5.Text = "1.62"
                        BiquadBox6.SelectedItem = ("None")
                        BiquadBox7.SelectedItem = ("None")

                    Case "12th Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".52"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".52"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = ".71"
                        BiquadBox4.SelectedItem = ("2nd order LP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = ".71"
                        BiquadBox5.SelectedItem = ("2nd order LP")
                        FC5box.Text = Targetfreqbox.Text
                        Qbox5.Text = "1.93"
                        BiquadBox6.SelectedItem = ("2nd order LP")
                        FC6box.Text = Targetfreqbox.Text
                        Qbox6.Text = "1.93"
                        BiquadBox7.SelectedItem = ("None")

                    ' All seven stages are used here, so no stage is set to None.
                    Case "14th Order Linkwitz-Riley"
                        BiquadBox1.SelectedItem = ("2nd order LP")
                        FC1box.Text = Targetfreqbox.Text
                        Qbox1.Text = ".5"
                        BiquadBox2.SelectedItem = ("2nd order LP")
                        FC2box.Text = Targetfreqbox.Text
                        Qbox2.Text = ".55"
                        BiquadBox3.SelectedItem = ("2nd order LP")
                        FC3box.Text = Targetfreqbox.Text
                        Qbox3.Text = ".55"
                        BiquadBox4.SelectedItem = ("2nd order LP")
                        FC4box.Text = Targetfreqbox.Text
                        Qbox4.Text = ".8"
                        BiquadBox5.SelectedItem = ("2nd order LP")
                        FC5box.Text = Targetfreqbox.Text
                        Qbox5.Text = ".8"
                        BiquadBox6.SelectedItem = ("2nd order LP")
                        FC6box.Text = Targetfreqbox.Text
                        Qbox6.Text = "2.25"
                        BiquadBox7.SelectedItem = ("2nd order LP")
                        FC7box.Text = Targetfreqbox.Text
                        Qbox7.Text = "2.25"

                End Select

        End Select
    End Sub


    ''' <summary>
    ''' Each keystroke redraws the target; because Val reads partial text, typing 2000 draws targets
    ''' at 2, 20 and 200 on the way.
    ''' </summary>
    Private Sub Targetfreqbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Targetfreqbox.TextChanged
        Update_target()
    End Sub

    ''' <summary>
    ''' Fills every register image with its reg address, its length in bytes as two hex digits, and
    ''' data as hex text twice that long; for example, len 09 goes with 18 characters and 0F with
    ''' 30. Until biquad_out replaces a stage's data, these are what TAS3004_block_write and
    ''' EEPROM_block0_write send.
    ''' </summary>
    Public Sub TAS3004_init()

        MCR.reg = "01"
        MCR.len = "01"
        MCR.data = "60"

        Mixer_Left_Gain.reg = "07"
        Mixer_Left_Gain.len = "09"
        Mixer_Left_Gain.data = "000000000000100000"

        Mixer_Right_Gain.reg = "08"
        Mixer_Right_Gain.len = "09"
        Mixer_Right_Gain.data = "000000000000100000"

        DRC.reg = "02"
        DRC.len = "06"
        DRC.data = "0302EF404040"

        Bass_level.reg = "06"
        Bass_level.len = "01"
        Bass_level.data = "72"

        Treble_level.reg = "05"
        Treble_level.len = "01"
        Treble_level.data = "72"

        Volume.reg = "04"
        Volume.len = "06"
        Volume.data = "010000010000"

        ' Left images use the addresses in Woofer_Biquad_Addr and right images those in
        ' Tweeter_Biquad_Addr, so live updates and block writes agree.
        Left_Biquad_0.reg = "0A"
        Left_Biquad_0.len = "0F"
        Left_Biquad_0.data = "0053C200A7840053C2E8A5FC08A90D"

        Left_Biquad_1.reg = "0B"
        Left_Biquad_1.len = "0F"
        Left_Biquad_1.data = "0060BA00C1740060BAE508430C7AA7"

        Left_Biquad_2.reg = "0C"
        Left_Biquad_2.len = "0F"
        Left_Biquad_2.data = "0053C200A7840053C2E8A5FC08A90D"

        Left_Biquad_3.reg = "0D"
        Left_Biquad_3.len = "0F"
        Left_Biquad_3.data = "0156EB02ADD70156EBEB6DDC09EDD3"

        Left_Biquad_4.reg = "0E"
        Left_Biquad_4.len = "0F"
        Left_Biquad_4.data = "1004ADE04CCD0FB046E04C9F0FB4C6"

        Left_Biquad_5.reg = "0F"
        Left_Biquad_5.len = "0F"
        Left_Biquad_5.data = "1003F8E041230FBB87E041120FBF6F"

        Left_Biquad_6.reg = "10"
        Left_Biquad_6.len = "0F"
        Left_Biquad_6.data = "01DC8301DC83000000F3B908000000"

        Right_Biquad_0.reg = "13"
        Right_Biquad_0.len = "0F"
        Right_Biquad_0.data = "0C00C4E7FE770C00C4E8A5FC08A90D"

        Right_Biquad_1.reg = "14"
        Right_Biquad_1.len = "0F"
        Right_Biquad_1.data = "0DDC99E446CE0DDC99E508430C7AA7"

        Right_Biquad_2.reg = "15"
        Right_Biquad_2.len = "0F"
        Right_Biquad_2.data = "0A24C20A24C2000000044985000000"

        Right_Biquad_3.reg = "16"
        Right_Biquad_3.len = "0F"
        Right_Biquad_3.data = "0C00C4E7FE770C00C4E8A5FC08A90D"

        Right_Biquad_4.reg = "17"
        Right_Biquad_4.len = "0F"
        Right_Biquad_4.data = "0DDC99E446CE0DDC99E508430C7AA7"

        Right_Biquad_5.reg = "18"
        Right_Biquad_5.len = "0F"
        Right_Biquad_5.data = "12B011F1BD0607A109F5E94B0624D6"

        Right_Biquad_6.reg = "19"
        Right_Biquad_6.len = "0F"
        Right_Biquad_6.data = "0B91B0E5E4DD100000E5E4DD0B91B0"

        ' filler is 38 characters long; EEPROM_block0_write uses its first 34 to finish the last
        ' two rows.
        filler = "12345678901234567890123456789012345678"

        Analog_Control.reg = "40"
        Analog_Control.len = "01"
        Analog_Control.data = "06"

        MCR2.reg = "43"
        MCR2.len = "01"
        MCR2.data = "00"


    End Sub

    ''' <summary>
    ''' Packs the register images and other hex fields into 32 rows; each row built here from
    ''' fixed-length images is 32 hex characters, that is 16 bytes. The rows go to successive
    ''' 16-byte offsets, so changing any image's length shifts every later row. Mid is 1-based, and
    ''' Mid(s, 9) runs from the ninth character to the end.
    ''' </summary>
    Public Sub EEPROM_block0_write(ByVal blocknum)

        Dim edata(31) As String
        Dim k As Integer
        Dim j As Integer


        edata(0) = signature + ID_Byte + MCR.data + Mixer_Left_Gain.data + Mid(Mixer_Right_Gain.data, 1, 8)
        edata(1) = Mid(Mixer_Right_Gain.data, 9) + DRC.data + Bass_level.data + Treble_level.data + Mid(Volume.data, 1, 6)
        edata(2) = Mid(Volume.data, 7) + Mid(Dummy_Bytes, 1, 26)
        ' Each 30-character left biquad image spans two rows. Row 4 holds Left_1 whole plus 2
        ' characters of Left_2, row 5 holds the remaining 28 plus 4 of Left_3, and the split moves
        ' by 2 characters each row.
        edata(3) = Mid(Dummy_Bytes, 25, 2) + Left_Biquad_0.data
        edata(4) = Left_Biquad_1.data + Mid(Left_Biquad_2.data, 1, 2)
        edata(5) = Mid(Left_Biquad_2.data, 3, 28) + Mid(Left_Biquad_3.data, 1, 4)
        edata(6) = Mid(Left_Biquad_3.data, 5, 26) + Mid(Left_Biquad_4.data, 1, 6)
        edata(7) = Mid(Left_Biquad_4.data, 7, 24) + Mid(Left_Biquad_5.data, 1, 8)
        edata(8) = Mid(Left_Biquad_5.data, 9, 22) + Mid(Left_Biquad_6.data, 1, 10)
        edata(9) = Mid(Left_Biquad_6.data, 11, 20) + Bass_data + Treble_data + Mid(Bass_break, 1, 8)
        edata(10) = Mid(Bass_break, 9, 4) + Treble_break + Mid(Bass_delta1, 1, 16)
        ' Rows 11 to 23 are all zeros; row 24 opens with 12 zero characters before the right
        ' images start.
        edata(11) = "00000000000000000000000000000000"
        edata(12) = "00000000000000000000000000000000"
        edata(13) = "00000000000000000000000000000000"
        edata(14) = "00000000000000000000000000000000"
        edata(15) = "00000000000000000000000000000000"
        edata(16) = "00000000000000000000000000000000"
        edata(17) = "00000000000000000000000000000000"
        edata(18) = "00000000000000000000000000000000"
        edata(19) = "00000000000000000000000000000000"
        edata(20) = "00000000000000000000000000000000"
        edata(21) = "00000000000000000000000000000000"
        edata(22) = "00000000000000000000000000000000"
        edata(23) = "00000000000000000000000000000000"
        ' The right images are split the same way: 20 then 10, 22 then 8, and so on, until row 29
        ' holds 2 characters of Right_4 and all of Right_5. Row 30 holds Right_6 plus 2 filler
        ' characters.
        edata(24) = "000000000000" + Mid(Right_Biquad_0.data, 1, 20)
        edata(25) = Mid(Right_Biquad_0.data, 21, 10) + Mid(Right_Biquad_1.data, 1, 22)
        edata(26) = Mid(Right_Biquad_1.data, 23, 8) + Mid(Right_Biquad_2.data, 1, 24)
        edata(27) = Mid(Right_Biquad_2.data, 25, 6) + Mid(Right_Biquad_3.data, 1, 26)
        edata(28) = Mid(Right_Biquad_3.data, 27, 4) + Mid(Right_Biquad_4.data, 1, 28)
        edata(29) = Mid(Right_Biquad_4.data, 29, 2) + Right_Biquad_5.data
        edata(30) = Right_Biquad_6.data + Mid(filler, 1, 2)
        edata(31) = Mid(filler, 3, 32)

        ' Command W; each of the 32 OpenDevice calls sends one row. Param1 is 2·blocknum + k as
        ' two hex digits, so blocknum 1 writes under 02 and then 03, with 16 rows of 16 bytes (256
        ' bytes) under each.
        USB_comms.Command_code = "W"
        For k = 0 To 1
            USB_comms.Param1 = Hex(2 * blocknum + k)
            If Len(USB_comms.Param1) < 2 Then USB_comms.Param1 = "0" + USB_comms.Param1

            For j = 0 To 15
                ' j·16 in hex gives 00, 10 … F0; only j = 0 yields a single digit, which the next
                ' line pads.
                USB_comms.Param2 = Hex(j * 16)
                If Len(USB_comms.Param2) < 2 Then USB_comms.Param2 = "0" + USB_comms.Param2
                ' Row index k·16 + j: the first pass sends rows 0 to 15 and the second rows 16 to
                ' 31.
                USB_comms.cmdbuf = edata(k * 16 + j)
                USB_comms.OpenDevice()
            Next
        Next

    End Sub

    ''' <summary>
    ''' Sends command T with Param1 00 and the given block spec, then every register image as an N
    ''' command (reg, len, data) in a fixed order. The order is MCR, Analog_Control, MCR2, Volume,
    ''' DRC, bass, treble, both mixers, left biquads 0 to 6, right biquads 0 to 6, and a closing
    ''' F1/F2/F3 record. Main.progress_del is called eleven times between groups.
    ''' </summary>
    Public Sub TAS3004_block_write(ByVal block_spec)


        USB_comms.Command_code = "T"
        USB_comms.Param1 = "00"
        USB_comms.Param2 = block_spec

        USB_comms.OpenDevice()

        Main.progress_del()

        ' Command_code is set to N once here and not reassigned in this method, so each OpenDevice
        ' below reuses it with new Param1, Param2 and cmdbuf.
        USB_comms.Command_code = "N"
        USB_comms.Param1 = MCR.reg
        USB_comms.Param2 = MCR.len
        USB_comms.cmdbuf = MCR.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Analog_Control.reg
        USB_comms.Param2 = Analog_Control.len
        USB_comms.cmdbuf = Analog_Control.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = MCR2.reg
        USB_comms.Param2 = MCR2.len
        USB_comms.cmdbuf = MCR2.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = Volume.reg
        USB_comms.Param2 = Volume.len
        USB_comms.cmdbuf = Volume.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = DRC.reg
        USB_comms.Param2 = DRC.len
        USB_comms.cmdbuf = DRC.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Bass_level.reg
        USB_comms.Param2 = Bass_level.len
        USB_comms.cmdbuf = Bass_level.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Treble_level.reg
        USB_comms.Param2 = Treble_level.len
        USB_comms.cmdbuf = Treble_level.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Mixer_Left_Gain.reg
        USB_comms.Param2 = Mixer_Left_Gain.len
        USB_comms.cmdbuf = Mixer_Left_Gain.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Mixer_Right_Gain.reg
        USB_comms.Param2 = Mixer_Right_Gain.len
        USB_comms.cmdbuf = Mixer_Right_Gain.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = Left_Biquad_0.reg
        USB_comms.Param2 = Left_Biquad_0.len
        USB_comms.cmdbuf = Left_Biquad_0.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Left_Biquad_1.reg
        USB_comms.Param2 = Left_Biquad_1.len
        USB_comms.cmdbuf = Left_Biquad_1.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = Left_Biquad_2.reg
        USB_comms.Param2 = Left_Biquad_2.len
        USB_comms.cmdbuf = Left_Biquad_2.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Left_Biquad_3.reg
        USB_comms.Param2 = Left_Biquad_3.len
        USB_comms.cmdbuf = Left_Biquad_3.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Left_Biquad_4.reg
        USB_comms.Param2 = Left_Biquad_4.len
        USB_comms.cmdbuf = Left_Biquad_4.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = Left_Biquad_5.reg
        USB_comms.Param2 = Left_Biquad_5.len
        USB_comms.cmdbuf = Left_Biquad_5.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Left_Biquad_6.reg
        USB_comms.Param2 = Left_Biquad_6.len
        USB_comms.cmdbuf = Left_Biquad_6.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = Right_Biquad_0.reg
        USB_comms.Param2 = Right_Biquad_0.len
        USB_comms.cmdbuf = Right_Biquad_0.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Right_Biquad_1.reg
        USB_comms.Param2 = Right_Biquad_1.len
        USB_comms.cmdbuf = Right_Biquad_1.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = Right_Biquad_2.reg
        USB_comms.Param2 = Right_Biquad_2.len
        USB_comms.cmdbuf = Right_Biquad_2.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Right_Biquad_3.reg
        USB_comms.Param2 = Right_Biquad_3.len
        USB_comms.cmdbuf = Right_Biquad_3.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Right_Biquad_4.reg
        USB_comms.Param2 = Right_Biquad_4.len
        USB_comms.cmdbuf = Right_Biquad_4.data
        USB_comms.OpenDevice()

        Main.progress_del()

        USB_comms.Param1 = Right_Biquad_5.reg
        USB_comms.Param2 = Right_Biquad_5.len
        USB_comms.cmdbuf = Right_Biquad_5.data
        USB_comms.OpenDevice()

        USB_comms.Param1 = Right_Biquad_6.reg
        USB_comms.Param2 = Right_Biquad_6.len
        USB_comms.cmdbuf = Right_Biquad_6.data
        USB_comms.OpenDevice()

        Main.progress_del()

        ' The closing record uses fixed values rather than a register image, and it is sent only
        ' after every image.
        USB_comms.Param1 = "F1"
        USB_comms.Param2 = "F2"
        USB_comms.cmdbuf = "F3"
        USB_comms.OpenDevice()

        Main.progress_del()

    End Sub

    ''' <summary>
    ''' Sends the same T command that opens TAS3004_block_write, but with Param1 01, and sends no
    ''' register data.
    ''' </summary>
    Public Sub TAS3004_block_switch(ByVal block_spec)
        USB_comms.Command_code = "T"
        USB_comms.Param1 = "01"
        USB_comms.Param2 = block_spec

        USB_comms.OpenDevice()

    End Sub

End Class
