' Loads a driver's measured frequency response from a text file and turns it into a complex
' response on the program's frequency grid, then applies that driver's offset and polarity and
' refreshes the plots. Opening a file runs getFRDdata, whose steps must run in order: skip the
' header, parse rows into FRD_data, unwrap phase, resample into Main.driver_data and
' Main.driver_complex, apply offset into Main.driver_with_offset, then convert to dB and degrees
' and notify open windows. The offset box, trackbar and polarity button rerun only the last three
' steps on the data already resampled. driver_index picks which driver's settings and which slot
' of the shared Main arrays every step reads and writes.
Imports System.IO
Public Class Load_drivers
    Public FRD_filename As String 'holds short file name for import
    ''' <summary>
    ''' Selected driver (0, 1, anything else means the third); set by Driver_select_box and used as
    ''' the first index into the Main driver arrays.
    ''' </summary>
    Public driver_index As Integer
    ''' <summary>
    ''' Set only when a file is opened; BQ_window_update compares it to pick which channel window to
    ''' refresh.
    ''' </summary>
    Public Channelnumber As String
    ''' <summary>
    ''' Current text line; get_past_header leaves the first data line here so Parse_FRD can start
    ''' from it without rereading.
    ''' </summary>
    Public linebuf As String
    ''' <summary>
    ''' Sum of absolute unwrapped phase over all grid points, recomputed by Driver_plot and shown by
    ''' the trackbar handler.
    ''' </summary>
    Public phase_sum As Double
    Dim FRD_file As Stream = Nothing
    Public results As New resultswindow

    ''' <summary>
    ''' Index of the amplitude plane in Main.driver_data; holds dB after interpolation, then linear
    ''' gain.
    ''' </summary>
    Public Const resampled_amp = 0
    ''' <summary>
    ''' Index of the phase plane in Main.driver_data, in degrees.
    ''' </summary>
    Public Const resampled_phase = 1
    Const maxFRDsamples As Integer = 2100 'maximum samples per FRD
    ''' <summary>
    ''' Rows 0 to maxFRDsamples+2; row 0 stays zero and data starts at row 1. Columns: 0 frequency,
    ''' 1 amplitude in dB, 2 phase as read, 3 unwrapped phase.
    ''' </summary>
    Public FRD_data(maxFRDsamples + 2, 3) As Double 'array to store raw FRD data

    ''' <summary>
    ''' Shared scratch: Parse_FRD uses them to mark where a number starts and how many numbers a
    ''' line held; resample_FRD reuses startnumber as the row to resume its search from.
    ''' </summary>
    Public startnumber, numbercount As Integer '2 global vars used  in parsing
    Dim numberofsamples As Integer
    Private FRD_streamreader As StreamReader
    Private Sub Open_Driver_File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open_Driver_File.Click
        Dim dialog_text As String
        ' The selected driver decides the dialog title and the channel name later used by
        ' BQ_window_update.
        Select Case driver_index
            Case 0
                dialog_text = Main.VALRETEC.Drivers.Driver1.type
                Channelnumber = "Chan1"

            Case 1
                dialog_text = Main.VALRETEC.Drivers.Driver2.type
                Channelnumber = "Chan2"

            Case Else
                dialog_text = Main.VALRETEC.Drivers.Driver3.type
                Channelnumber = "Chan3"

        End Select

        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Filter = "FRD Files (*.frd)|*.frd|Text Files (*.txt)|*.txt"
        OpenFileDialog1.Title = "Select " & dialog_text & " Response File"

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try

                ' The stream from the dialog only proves the file opened; the data itself is read
                ' through a separate StreamReader opened by file name in getFRDdata.
                FRD_file = OpenFileDialog1.OpenFile()
                If Not (FRD_file Is Nothing) Then
                    FRD_filename = OpenFileDialog1.FileName
                    ' Any exception in the whole load pipeline, such as a line longer than the
                    ' parse buffers, lands in the Catch below and is only reported.
                    getFRDdata(Channelnumber, FRD_filename)

                End If
            Catch Ex As Exception
                MessageBox.Show("Cannot driver read file from disk. Original error: " & Ex.Message)
            Finally
                If Not (FRD_file Is Nothing) Then
                    FRD_file.Close()
                End If
                ' A parse error leaves the reader that getFRDdata opened, so it is closed here too.
                If FRD_streamreader IsNot Nothing Then FRD_streamreader.Close()
            End Try
        End If

    End Sub
    Sub getFRDdata(ByVal driver, ByVal FRD_filename)
        ' The reader goes into a field because get_past_header reads from it directly and
        ' Parse_FRD continues from where it stopped.
        FRD_streamreader = File.OpenText(FRD_filename)
        get_past_header()
        Parse_FRD(FRD_streamreader)
        Unwrap_FRD()
        resample_FRD()
        Offset_and_Polarity()
        Driver_plot()
        BQ_window_update()
    End Sub

    ''' <summary>
    ''' Reads lines until one of at least 3 characters contains no '*', '/', 'F' or apostrophe and
    ''' no character above ASCII 57 ('9'). Digits, '.', '-', ',', space and tab pass, so "20 85.5
    ''' -12" is kept while "Freq dB Phase" is skipped. If the file ends first, linebuf keeps the
    ''' last line read. Always returns True.
    ''' </summary>
    Public Function get_past_header()
        Dim arewedone = True
        While FRD_streamreader.EndOfStream <> True
            arewedone = False
            linebuf = FRD_streamreader.ReadLine()
            If InStr(1, linebuf, "*") Or InStr(1, linebuf, "/") Or InStr(1, linebuf, "F") Or InStr(1, linebuf, "'") Then arewedone = True
            For x = 1 To Len(linebuf)
                If Asc(Mid(linebuf, x, 1)) > 57 Then arewedone = True 'any ascii characters greater than 0-9 numbers mean cancel line
            Next
            If Len(linebuf) < 3 Then arewedone = True
            If arewedone = False Then
                Exit While
            End If
        End While
        Return True
    End Function

    ''' <summary>
    ''' Splits each line into up to four numbers by scanning for runs of digits, '.' and '-',
    ''' storing them in one FRD_data row per line from row 1. Lines must be at most 120 characters
    ''' to fit TwoD and OneD, and a line with more than four numbers goes past column 3.
    ''' </summary>
    Sub Parse_FRD(ByVal FRD_streamreader)
        Dim index As Integer
        Dim TwoD(121) As Integer, OneD(121) As Integer

        For index = 0 To maxFRDsamples 'zero array
            FRD_data(index, 0) = 0
            FRD_data(index, 1) = 0
            FRD_data(index, 2) = 0
        Next

        ' Zeroing covers columns 0 to 2 only; column 3 is filled later by Unwrap_FRD.
        For index = 1 To maxFRDsamples
            For x = 1 To Len(linebuf)
                If (Mid(linebuf, x, 1) >= "0" And Mid(linebuf, x, 1) <= "9") Or Mid(linebuf, x, 1) = "." Or Mid(linebuf, x, 1) = "-" Then
                    TwoD(x) = 1
                Else
                    TwoD(x) = 0
                End If
                ' OneD is TwoD shifted right by one, so OneD(x) flags whether the previous
                ' character was numeric.
                OneD(x + 1) = TwoD(x)
            Next
            '*********LOGICAL OPERATIONS
            OneD(1) = 0
            ' Sentinel past the end so a number touching the end of the line still gets an
            ' end-of-number code.
            TwoD(Len(linebuf) + 1) = 0
            For x = 1 To Len(linebuf) + 1
                ' Code = 2*current + previous: 3 inside a number, 0 outside, 2 a number starts
                ' here, 1 the character after a number ends. For "20 85.5 -12" starts fall at 1,
                ' 4, 9 and ends at 3, 8, 12, giving 20, 85.5 and -12 in columns 0, 1 and 2.
                TwoD(x) = 2 * TwoD(x) + OneD(x) 'Map into two  bit binary

            Next

            'find numbers
            numbercount = 0 'set to 0 so we start with the number "1" in the FRD_data array
            startnumber = 0

            For x = 1 To Len(linebuf) + 1
                Select Case TwoD(x)
                    Case 3 'numeric
                    Case 0 'nonumeric

                    Case 1 'end of number
                        ' Length x - startnumber spans from the first numeric character up to but
                        ' not including x; Val then reads it.
                        FRD_data(index, numbercount - 1) = Val(Mid(linebuf, startnumber, x - startnumber))

                    Case 2 'start of number
                        startnumber = x
                        numbercount = numbercount + 1
                End Select
            Next

            If numbercount = 2 Then 'if the FRD has only amplitude and frequency data...(2 points per line) no phase...
                FRD_data(index, 3) = 0
            End If

            If FRD_streamreader.EndOfStream = True Then  'if we have reached the end of the file
                Exit For
            End If
            ' Reading at the end of the pass means linebuf already holds the next row when the
            ' loop continues.
            linebuf = FRD_streamreader.ReadLine()

            If Len(linebuf) < 2 Then
                Exit For
            End If
        Next
        ' Whether the loop ends at end of file or on a short line, index is the last row filled,
        ' so numberofsamples is one less; other methods therefore loop to numberofsamples+1. With
        ' 3 data rows, numberofsamples is 2 and loops cover rows 0 to 3.
        numberofsamples = index - 1
        FRD_streamreader.Close()

    End Sub

    ''' <summary>
    ''' Copies the raw phase column, unwraps it with Phase.Phase_unwrap and stores the result in
    ''' column 3, including the zero row 0.
    ''' </summary>
    Sub Unwrap_FRD()
        Dim phase_values(numberofsamples + 1) As Double

        For x = 0 To numberofsamples + 1
            phase_values(x) = FRD_data(x, 2)
        Next

        phase_values = Phase.Phase_unwrap(phase_values)

        For x = 0 To numberofsamples + 1
            FRD_data(x, 3) = phase_values(x)
        Next

    End Sub
    ''' <summary>
    ''' For each grid frequency it takes the nearest FRD row, then turns its dB amplitude and degree
    ''' phase into a complex value in Main.driver_complex.
    ''' </summary>
    Sub resample_FRD() 'The FRD data is resampled onto my 1/9th octave raster this is not a ralm interpolator, so I try to find the closest data pairs and convert them to a vector sum
        Dim closestfreq As Integer
        startnumber = 0

        ' The forward search only works if Main.Frequency and the FRD frequencies both rise, since
        ' it resumes from the previous match.
        For current_ind = 0 To Main.Samples - 1  'find the two closest frequencies
            Dim temp As Double
            ' Start value for the distance; if the first row checked is more than 20000 Hz away
            ' the loop exits at once and closestfreq keeps its earlier value (0 on the first grid
            ' point).
            Dim oldtemp As Double = 20000
            Dim x As Integer
            For x = startnumber To (numberofsamples + 1)

                temp = Math.Abs(Main.Frequency(current_ind) - FRD_data(x, 0))
                ' Stops at the first row that moves away. For target 100 Hz over rows 90, 98, 103
                ' the distances are 10, 2, 5, so the row at 98 Hz is chosen.
                If temp > oldtemp Then
                    Exit For
                End If
                oldtemp = temp
                closestfreq = x
            Next
            ' Resumes one row before where the search stopped, which is the row just chosen, so
            ' the next grid point can pick it again.
            startnumber = (x - 1)

            'pick the resampling technique from the project options
            Main.driver_data(driver_index, resampled_amp, current_ind) = interpolate_amp(FRD_data, closestfreq)
            Main.driver_data(driver_index, resampled_phase, current_ind) = interpolate_phase(FRD_data, closestfreq)

            'vector sum
            Main.driver_data(driver_index, resampled_amp, current_ind) = 10 ^ (Main.driver_data(driver_index, resampled_amp, current_ind) / 20) 'convert to linear

            Dim realpart, imaginarypart As Double

            ' Degrees to radians; 0 dB at 90 degrees becomes the complex value (0, 1).
            realpart = Math.Cos(Main.driver_data(driver_index, resampled_phase, current_ind) / 360 * 2 * Math.PI)
            imaginarypart = Math.Sin(Main.driver_data(driver_index, resampled_phase, current_ind) / 360 * 2 * Math.PI)

            realpart = realpart * Main.driver_data(driver_index, resampled_amp, current_ind)
            imaginarypart = imaginarypart * Main.driver_data(driver_index, resampled_amp, current_ind)

            Main.driver_complex(driver_index, current_ind) = ComplexMath.toComplex(realpart, imaginarypart)
        Next
    End Sub
    ''' <summary>
    ''' Amplitude comes from column 1 in every branch of the option.
    ''' </summary>
    Function interpolate_amp(ByVal FRD, ByVal closestfreq)

        If Main.VALRETEC.Project.Processing_Options.Resampling_method = "Nearest Neighbor" Then
            interpolate_amp = FRD(closestfreq, 1)
        ElseIf Main.VALRETEC.Project.Processing_Options.Resampling_method = "Linear Interpolate" Then
            interpolate_amp = FRD(closestfreq, 1)
        Else
            interpolate_amp = FRD(closestfreq, 1)
        End If

    End Function
    ''' <summary>
    ''' "Nearest Neighbor" returns the phase as read (column 2); any other option returns the
    ''' unwrapped phase from column 3.
    ''' </summary>
    Function interpolate_phase(ByVal FRD, ByVal closestfreq)

        If Main.VALRETEC.Project.Processing_Options.Resampling_method = "Nearest Neighbor" Then
            interpolate_phase = FRD(closestfreq, 2)
        ElseIf Main.VALRETEC.Project.Processing_Options.Resampling_method = "Linear Interpolate" Then
            interpolate_phase = FRD(closestfreq, 3)
        Else
            interpolate_phase = FRD(closestfreq, 3)
        End If

    End Function
    ''' <summary>
    ''' Multiplies each grid point of Main.driver_complex by a unit phasor for the driver's delay
    ''' and polarity and stores the result in Main.driver_with_offset, which Driver_plot reads, so
    ''' it must run before Driver_plot.
    ''' </summary>
    Sub Offset_and_Polarity()
        Dim angular_frequency As Double
        Dim tempoffset As Double
        Dim tempoffsetpolarity As Double
        Dim tempdriver As ComplexMath.Complex

        ' Offset is the sum of physical and measurement offsets; polarity is 0 for normal and pi
        ' for reversed.
        Select Case driver_index
            Case 0
                tempoffset = Main.VALRETEC.Drivers.Driver1.Physical_offset + Main.VALRETEC.Drivers.Driver1.Measurement_offset
                If Main.VALRETEC.Drivers.Driver1.norm_polarity = True Then
                    tempoffsetpolarity = 0
                Else
                    tempoffsetpolarity = Math.PI
                End If
            Case 1
                tempoffset = Main.VALRETEC.Drivers.Driver2.Physical_offset + Main.VALRETEC.Drivers.Driver2.Measurement_offset
                If Main.VALRETEC.Drivers.Driver2.norm_polarity = True Then
                    tempoffsetpolarity = 0
                Else
                    tempoffsetpolarity = Math.PI
                End If
            Case Else
                tempoffset = Main.VALRETEC.Drivers.Driver3.Physical_offset + Main.VALRETEC.Drivers.Driver3.Measurement_offset
                If Main.VALRETEC.Drivers.Driver3.norm_polarity = True Then
                    tempoffsetpolarity = 0
                Else
                    tempoffsetpolarity = Math.PI
                End If

        End Select

        For x = 0 To Main.Samples - 1
            ' 1000 Hz gives about 6283.2 rad/s.
            angular_frequency = Main.Frequency(x) * 2 * Math.PI                 'freq in rads/second
            ' The delay term grows linearly with frequency: angular frequency times the summed
            ' offset divided by the speed of sound, in radians. Reversed polarity adds pi, which
            ' multiplies the response by -1.
            tempdriver = ComplexMath.Exp(ComplexMath.toComplex(0, (angular_frequency * tempoffset / Main.speedofsound + tempoffsetpolarity)))   'phase shift for offset
            Main.driver_with_offset(driver_index, x) = Main.driver_complex(driver_index, x) * tempdriver  'and apply offset
        Next
    End Sub
    ''' <summary>
    ''' Converts each shifted complex value to dB and degrees in Main.SystemAmp and
    ''' Main.SystemPhase. Wrapped phase goes in column driver_index and unwrapped phase in column
    ''' driver_index + 4.
    ''' </summary>
    Sub Driver_plot()
        Dim aComplex As ComplexMath.Complex
        Dim temp_arr(Main.Samples - 1) As Double       'temp variable

        phase_sum = 0

        For n = 0 To Main.Samples - 1
            aComplex = Main.driver_with_offset(driver_index, n)        'convert complex to amp phase
            ' A magnitude of 1 gives 0 dB; a magnitude of zero gives negative infinity from Log10.
            Main.SystemAmp(n, driver_index) = 20 * Math.Log10(ComplexMath.Mag(aComplex))
            ' The constant is 180/pi; Atan2 returns values in -180 to 180 degrees before
            ' unwrapping.
            Main.SystemPhase(n, driver_index) = 57.29577951308232 * Math.Atan2(aComplex.Im, aComplex.Re)
            temp_arr(n) = Main.SystemPhase(n, driver_index)
        Next
        temp_arr = Phase.Phase_unwrap(temp_arr)

        For n = 0 To Main.Samples - 1
            Main.SystemPhase(n, driver_index + 4) = temp_arr(n)
            phase_sum = phase_sum + Math.Abs(Main.SystemPhase(n, driver_index + 4))
        Next

        If Main.Response_window_open = True Then  'update main response window
            Main.System_Del.Invoke()
        End If

    End Sub
    ''' <summary>
    ''' Before any file has been opened, Channelnumber matches neither string and the Chan3 branch
    ''' runs.
    ''' </summary>
    Sub BQ_window_update()
        If Channelnumber = "Chan1" Then
            If Main.Biquad_Chan1_window_open = True Then
                Main.Chan1_Del.Invoke()
            End If
        ElseIf Channelnumber = "Chan2" Then
            If Main.Biquad_Chan2_window_open = True Then
                Main.Chan2_Del.Invoke()
            End If
        Else
            If Main.Biquad_Chan3_window_open = True Then
                Main.Chan3_Del.Invoke()
            End If
        End If

    End Sub

    
    ''' <summary>
    ''' Val reads the leading number of the text, so an empty or non-numeric box sets the offset to
    ''' 0. Setting the box from code, as the trackbar and driver selector do, also runs this
    ''' handler.
    ''' </summary>
    Sub Driver_offset_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Driver_offset_box.TextChanged


        Select Case driver_index
            Case 0
                Main.VALRETEC.Drivers.Driver1.Physical_offset = Val(Driver_offset_box.Text)
            Case 1
                Main.VALRETEC.Drivers.Driver2.Physical_offset = Val(Driver_offset_box.Text)
            Case Else
                Main.VALRETEC.Drivers.Driver3.Physical_offset = Val(Driver_offset_box.Text)

        End Select
        Offset_and_Polarity()
        Driver_plot()
        BQ_window_update()

    End Sub

    ''' <summary>
    ''' Flips the selected driver's polarity flag and the button sign, then recomputes from the
    ''' resampled data without reloading the file.
    ''' </summary>
    Sub Driver_phase_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Driver_phase_button.Click

        Select Case driver_index
            Case 0

                If Main.VALRETEC.Drivers.Driver1.norm_polarity = True Then
                    Main.VALRETEC.Drivers.Driver1.norm_polarity = False
                    Driver_phase_button.Text = "-"
                Else
                    Main.VALRETEC.Drivers.Driver1.norm_polarity = True
                    Driver_phase_button.Text = "+"
                End If
            Case 1
                If Main.VALRETEC.Drivers.Driver2.norm_polarity = True Then
                    Main.VALRETEC.Drivers.Driver2.norm_polarity = False
                    Driver_phase_button.Text = "-"
                Else
                    Main.VALRETEC.Drivers.Driver2.norm_polarity = True
                    Driver_phase_button.Text = "+"
                End If
            Case Else
                If Main.VALRETEC.Drivers.Driver3.norm_polarity = True Then
                    Main.VALRETEC.Drivers.Driver3.norm_polarity = False
                    Driver_phase_button.Text = "-"
                Else
                    Main.VALRETEC.Drivers.Driver3.norm_polarity = True
                    Driver_phase_button.Text = "+"
                End If

        End Select

        Offset_and_Polarity()
        Driver_plot()
        BQ_window_update()

    End Sub

   
    Private Sub Load_drivers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Driver_select_box.Items.Add(Main.VALRETEC.Drivers.Driver1.type)
        If (Main.VALRETEC.Drivers.number_of_drivers > 1) Then
            Driver_select_box.Items.Add(Main.VALRETEC.Drivers.Driver2.type)
        End If

        If (Main.VALRETEC.Drivers.number_of_drivers > 2) Then
            Driver_select_box.Items.Add(Main.VALRETEC.Drivers.Driver3.type)
        End If

        ' Setting the index raises SelectedIndexChanged, which sets driver_index to 0 and fills
        ' the offset, polarity and calculated-offset fields.
        Driver_select_box.SelectedIndex = 0


        ' This assignment raises Driver_offset_TextChanged, which stores Main.Tweeter_offset as
        ' Driver1's physical offset and recomputes.
        Driver_offset_box.Text = Main.Tweeter_offset.ToString

        ' The button shows Driver1's polarity, the one Offset_and_Polarity applies.
        If Main.VALRETEC.Drivers.Driver1.norm_polarity = True Then
            Driver_phase_button.Text = "+"
        Else
            Driver_phase_button.Text = "-"
        End If

    End Sub

    Private Sub Close_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_button.Click
        Close()

    End Sub


    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll '+- 10mm of travel...
        ' Half the trackbar value is the offset: a value of 7 gives 3.5. Main.Tweeter_offset is
        ' updated for whichever driver is selected.
        Main.Tweeter_offset = (TrackBar1.Value / 2)

        Select Case driver_index
            Case 0
                Main.VALRETEC.Drivers.Driver1.Physical_offset = (TrackBar1.Value / 2)
                ' Writing the box raises Driver_offset_TextChanged, which stores the same offset
                ' and recomputes once before the calls below recompute again.
                Driver_offset_box.Text = Str(Main.VALRETEC.Drivers.Driver1.Physical_offset)
            Case 1
                Main.VALRETEC.Drivers.Driver2.Physical_offset = (TrackBar1.Value / 2)
                Driver_offset_box.Text = Str(Main.VALRETEC.Drivers.Driver2.Physical_offset)
            Case Else
                Main.VALRETEC.Drivers.Driver3.Physical_offset = (TrackBar1.Value / 2)
                Driver_offset_box.Text = Str(Main.VALRETEC.Drivers.Driver3.Physical_offset)

        End Select

        Offset_and_Polarity()
        Driver_plot()
        BQ_window_update()

        ' Unlike Driver_plot, this refreshes the response window without checking
        ' Main.Response_window_open.
        Main.System_Del.Invoke()

        Phase_sum_text.Text = Str(phase_sum)

    End Sub

    

    Private Sub Driver_select_box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Driver_select_box.SelectedIndexChanged
        ' driver_index must change first, because the offset text assignments below raise
        ' TextChanged, which writes to and recomputes the newly selected driver.
        driver_index = Driver_select_box.SelectedIndex
        Select Case Driver_select_box.SelectedIndex
            Case 0
                Driver_offset_box.Text = Val(Main.VALRETEC.Drivers.Driver1.Physical_offset)
                If Main.VALRETEC.Drivers.Driver1.norm_polarity = True Then
                    Driver_phase_button.Text = "+"
                Else
                    Driver_phase_button.Text = "-"
                End If
                Calculated_Offset_Text.Text = Val(Main.VALRETEC.Drivers.Driver1.Measurement_offset)
            Case 1
                Driver_offset_box.Text = Val(Main.VALRETEC.Drivers.Driver2.Physical_offset)
                If Main.VALRETEC.Drivers.Driver2.norm_polarity = True Then
                    Driver_phase_button.Text = "+"
                Else
                    Driver_phase_button.Text = "-"
                End If
                Calculated_Offset_Text.Text = Val(Main.VALRETEC.Drivers.Driver2.Measurement_offset)
            Case Else
                Driver_offset_box.Text = Val(Main.VALRETEC.Drivers.Driver3.Physical_offset)

                If Main.VALRETEC.Drivers.Driver3.norm_polarity = True Then
                    Driver_phase_button.Text = "+"
                Else
                    Driver_phase_button.Text = "-"
                End If
                Calculated_Offset_Text.Text = Val(Main.VALRETEC.Drivers.Driver3.Measurement_offset)
        End Select

    End Sub

    Private Sub Analyze_Phase_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Analyze_Phase_Button.Click

        ' Shows the value from Phase.Min_Phase for the selected driver, rounded to 2 decimal
        ' places.
        Calculated_Offset_Text.Text = Str(Math.Round(Phase.Min_Phase(Me.driver_index), 2))
    End Sub

End Class
