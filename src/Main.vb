' Holds the shared project object and per-frequency arrays as Shared fields that other windows
' read and write. Menu clicks pick a chip and a speaker layout, and the Design button opens the
' windows that do the design. On load it builds a log-spaced frequency grid from the project's
' processing options, fills the driver and system responses with the flat value 1+0j, and applies
' the TAS3004 two-way layout. Design_Crossover probes the USB device, then opens one response
' window and, for some chips, per-channel biquad windows, and stores their refresh methods in
' Update_Delegate fields so other code can redraw them. The bank writes set USB_comms command
' fields and call OpenDevice once per register block.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Math
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' This is the main form. It holds the shared project state (VALRETEC) and the per-frequency arrays the
''' other windows read, sets the chip and speaker layout, and starts the design and the bank writes.
''' </summary>
Public Class Main
    Public Const CR As String = ControlChars.CrLf
    ''' <summary>
    ''' Upper bound on drivers and channels; the array dimensions below are sized from it, so
    ''' changing it resizes every shared array when the class loads.
    ''' </summary>
    Public Const maxdrivers As Integer = 3
    Public Shared VALRETEC As New Project_XML

    ''' <summary>
    ''' Only the initial value of 500 sizes the arrays below; Init_Processing later overwrites
    ''' Samples from the project, which does not resize them, so Steps must not exceed this length
    ''' or the loops that index up to Samples - 1 run past the arrays.
    ''' </summary>
    Public Shared Samples As Integer = 500
    ''' <summary>
    ''' Holds the log-spaced analysis frequencies filled by Init_Processing; the other per-sample
    ''' arrays are indexed by the same sample index.
    ''' </summary>
    Public Shared Frequency(0 To Samples - 1) As Double
    Public Shared freq_low, freq_high, Sample_rate As Double
    Public Shared Channel_map(0 To maxdrivers - 1, 0 To maxdrivers - 1) As Integer
    Public Shared driver_data(0 To maxdrivers - 1, 0 To maxdrivers - 1, 0 To Samples - 1) As Double
    Public Shared driver_complex(0 To maxdrivers - 1, 0 To Samples - 1) As Complex
    Public Shared driver_with_offset(0 To maxdrivers - 1, 0 To Samples - 1) As Complex
    ''' <summary>
    ''' Unlike driver_complex, the sample index comes first here, and the second dimension runs to
    ''' maxdrivers, giving one more column than there are drivers; Main_Load only fills columns 0 to
    ''' maxdrivers - 1.
    ''' </summary>
    Public Shared System_complex(0 To Samples - 1, 0 To maxdrivers) As Complex
    Public Shared SystemAmp(0 To Samples - 1, 0 To maxdrivers) As Double 'Contains channel 1&2 amp before any eq
    ''' <summary>
    ''' With maxdrivers = 3 the second index runs 0 to 7, so there are eight phase columns per
    ''' sample.
    ''' </summary>
    Public Shared SystemPhase(0 To Samples - 1, 0 To (2 * maxdrivers) + 1) As Double
    Public Shared Tweeter_offset As Double = 0
    Public Shared Tweeter_phase_sel As Boolean = True
    Public Shared Sys_Phase_unwrap As Boolean = False
    Public Shared Tweeter_vol As Integer = 0
    Public Shared Woofer_vol As Integer = 0
    Public Shared Mid_vol As Integer = 0
    Public Shared Bass_level As Integer = 0
    Public Shared Treble_level As Integer = 0
    Public Shared Bank_notes As New note

    ''' <summary>
    ''' Defaults to "inches"; this class only sets the initial text.
    ''' </summary>
    Public Shared Delay_units As String = "inches"


    ''' <summary>
    ''' Cleared when the user declines the amp after a failed probe in Design_Crossover; nothing in
    ''' this class sets it back to True, so later design clicks skip the probe.
    ''' </summary>
    Public USB_enabled As Boolean = True

    Public Response_window_open As Boolean = False
    Public Biquad_Chan1_window_open As Boolean = False
    Public Biquad_Chan2_window_open As Boolean = False
    Public Biquad_Chan3_window_open As Boolean = False
    ''' <summary>
    ''' Each delegate is bound to a method of a window that Design_Crossover or
    ''' LoadDriverDataToolStripMenuItem_Click creates, letting other code refresh that window
    ''' without holding a reference to it.
    ''' </summary>
    Public System_Del As Update_Delegate
    Public Chan1_Del As Update_Delegate
    Public Chan2_Del As Update_Delegate
    Public Chan3_Del As Update_Delegate
    Public Load_Driver_Del As Update_Delegate
    Public Chan1_vol_del, Chan2_vol_del As Update_Delegate
    Public Chan1_vol_update, Chan2_vol_update As Update_Delegate
    Public progress_del As Update_Delegate

    Public Const raw_driver As Integer = 0
    Public Const BQ_amp As Integer = 1
    Public Const BQ_and_driver_amp As Integer = 2
    Public Const Target_responseLPF As Integer = 3
    Public Const Target_responseHPF As Integer = 4
    ''' <summary>
    ''' BQ_and_driver_phase_series and BQ_and_driver_phase_wrap share the value 5, so a Select on
    ''' these codes treats them as the same case.
    ''' </summary>
    Public Const BQ_and_driver_phase_series As Integer = 5
    Public Const BQ_and_driver_phase_wrap As Integer = 5
    Public Const BQ_and_driver_phase_unwrap As Integer = 6
    Public Const speedofsound As Double = 13560

    ''' <summary>
    ''' The ToolTip delays are in milliseconds, so a tip appears after half a second and hides after
    ''' five seconds.
    ''' </summary>
    Public Sub Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim tips As New System.Windows.Forms.ToolTip
        tips.AutoPopDelay = 5000
        tips.InitialDelay = 500
        tips.ReshowDelay = 500
        tips.ShowAlways = True

        tips.SetToolTip(Me.PictureBox2, "Click for more information on this product")
        tips.SetToolTip(Me.PictureBox1, "Click to update the driver data")
        tips.SetToolTip(Me.Button1, "Start the design")

        Dim i As Integer
        ' Init_Processing runs first so that Samples, and with it the bounds of the fill loop
        ' below, match the project's Steps before the arrays are filled.
        Init_Processing()
        For i = 0 To Samples - 1
            For j As Integer = 0 To maxdrivers - 1
                ' 1+0j is unity gain with zero phase, so until driver data is loaded every driver
                ' and system response is flat.
                driver_complex(j, i) = toComplex(1, 0)
                driver_with_offset(j, i) = toComplex(1, 0)

                System_complex(i, j) = toComplex(1, 0)

            Next
        Next
        ' Calling the handler directly with Nothing arguments makes TAS3004 two-way the starting
        ' chip and layout.
        TAS3004TwoWay_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Reads the range and step count from VALRETEC, so the project options must be set before this
    ''' runs; Main_Load calls it once at startup.
    ''' </summary>
    Public Sub Init_Processing()
        Samples = VALRETEC.Project.Processing_Options.Steps
        freq_low = VALRETEC.Project.Processing_Options.Frequency_min
        freq_high = VALRETEC.Project.Processing_Options.Frequency_max
        Dim delta As Double
        ' Dividing by Samples rather than Samples - 1 means the last point falls one step below
        ' freq_high; with 20 to 20000 and 500 steps, delta = 3/500 = 0.006, Frequency(0) = 20, and
        ' Frequency(499) = 20 * 10^2.994, about 19726.
        delta = Math.Log10(freq_high / freq_low) / (Samples)
        For i As Integer = 0 To Samples - 1
            ' Each step multiplies the previous frequency by the same ratio 10^delta, so points
            ' are evenly spaced on a log axis.
            Frequency(i) = freq_low * 10 ^ (i * delta)
        Next
        Sample_rate = VALRETEC.Project.Processing_Options.Sample_rate
    End Sub

    ''' <summary>
    ''' Despite the handler's name, it shows a save dialog and writes the text of TextBox1 to the
    ''' chosen file, replacing its contents because append is False.
    ''' </summary>
    Private Sub OpenProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenProjectToolStripMenuItem.Click
        Dim TextBox1 As System.Windows.Forms.TextBox = Me.TextBox1

        '-- Data to save could come from a TEXTBOX control.
        Dim objReader As New SaveFileDialog()

        objReader.Filter = "Text Files|*.txt|All Files|*.*"
        objReader.Title = "Save a Text File"
        If objReader.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(objReader.FileName, TextBox1.Text, False)
        End If
    End Sub

    Private Sub SaveProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProjectToolStripMenuItem.Click

        Dim myStream As Stream = Nothing
        Dim openFileDialog1 As New OpenFileDialog()


        openFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        ' FilterIndex is 1-based, so 2 preselects the "All files" entry.
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                myStream = openFileDialog1.OpenFile()

            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Load_drivers is shown modeless, so the call continues at once; System_Del is then invoked
    ''' before the user has loaded anything, redrawing the response window with the current data.
    ''' </summary>
    Sub LoadDriverDataToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadDriverDataToolStripMenuItem.Click
        Dim Loader As New Load_drivers

        Loader.Show()
        If Response_window_open = False Then
            Dim Resp As New Systemview
            System_Del = AddressOf Resp.Updateit
            Resp.Show()
            Response_window_open = True
        End If
        ' If no window existed, the block above has just created one and bound System_Del to it;
        ' otherwise the earlier binding is reused.
        System_Del.Invoke()
    End Sub

    Private Sub SaveProjectToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProjectToolStripMenuItem1.Click
        ' Serializes the whole VALRETEC object graph, so any public field added to Project_XML or
        ' its children is saved too.
        Dim ser As XmlSerializer = New XmlSerializer(GetType(Project_XML))
        Dim wtr As StreamWriter
        ' This always writes VALRETEC_proj.xml in My Documents, replacing any earlier file of that
        ' name.
        wtr = New StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\VALRETEC_proj.xml")
        ser.Serialize(wtr, VALRETEC)
        wtr.Close()


    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Every chip handler follows this pattern: the chip type and coefficient format get the same
    ''' string, the chip picture changes, and a layout routine sets driver count, types and visible
    ''' boxes.
    ''' </summary>
    Private Sub TAS3004Stereo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAS3004Stereo.Click
        VALRETEC.Chip.chip_type = "TAS3004"
        VALRETEC.Biquads.Coef_format = "TAS3004"
        Me.PictureBox2.Image = My.Resources.TAS3004
        FullrangeConfig()
    End Sub

    Private Sub TAS3004TwoWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAS3004TwoWay.Click
        VALRETEC.Chip.chip_type = "TAS3004"
        VALRETEC.Biquads.Coef_format = "TAS3004"
        Me.PictureBox2.Image = My.Resources.TAS3004
        TwowayConfig()
    End Sub
    Private Sub STA32XMono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STA32XMono.Click
        VALRETEC.Chip.chip_type = "STA32X"
        VALRETEC.Biquads.Coef_format = "STA32X"
        Me.PictureBox2.Image = My.Resources.STA32X
        MonoConfig()
    End Sub

    Private Sub STA32XStereo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STA32XStereo.Click
        VALRETEC.Chip.chip_type = "STA32X"
        VALRETEC.Biquads.Coef_format = "STA32X"
        Me.PictureBox2.Image = My.Resources.STA32X
        FullrangeConfig()
    End Sub

    Private Sub STA32XTwoWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STA32XTwoWay.Click
        VALRETEC.Chip.chip_type = "STA32X"
        VALRETEC.Biquads.Coef_format = "STA32X"
        Me.PictureBox2.Image = My.Resources.STA32X
        TwowayConfig()
    End Sub

    Private Sub STA32XStereoPlusSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STA32XStereoPlusSub.Click
        VALRETEC.Chip.chip_type = "STA32X"
        VALRETEC.Biquads.Coef_format = "STA32X"
        Me.PictureBox2.Image = My.Resources.STA32X
        Twodot1Config()
    End Sub

    Private Sub STA32XThreeWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STA32XThreeWay.Click
        VALRETEC.Chip.chip_type = "STA32X"
        VALRETEC.Biquads.Coef_format = "STA32X"
        Me.PictureBox2.Image = My.Resources.STA32X
        ThreewayConfig()
    End Sub
    Private Sub TAS5706Stereo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAS5706Stereo.Click
        VALRETEC.Chip.chip_type = "TAS5706"
        VALRETEC.Biquads.Coef_format = "TAS5706"
        Me.PictureBox2.Image = My.Resources.TAS5706
        FullrangeConfig()
    End Sub

    Private Sub TAS5706TwoWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAS5706TwoWay.Click
        VALRETEC.Chip.chip_type = "TAS5706"
        VALRETEC.Biquads.Coef_format = "TAS5706"
        Me.PictureBox2.Image = My.Resources.TAS5706
        TwowayConfig()
    End Sub

    Private Sub TAS5706StereoPlusSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAS5706StereoPlusSub.Click
        VALRETEC.Chip.chip_type = "TAS5706"
        VALRETEC.Biquads.Coef_format = "TAS5706"
        Me.PictureBox2.Image = My.Resources.TAS5706
        Twodot1Config()
    End Sub

    Private Sub TAS5706ThreeWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAS5706ThreeWay.Click
        VALRETEC.Chip.chip_type = "TAS5706"
        VALRETEC.Biquads.Coef_format = "TAS5706"
        Me.PictureBox2.Image = My.Resources.TAS5706
        ThreewayConfig()
    End Sub

    Private Sub CS4245Stereo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS4245Stereo.Click
        VALRETEC.Chip.chip_type = "CS4245"
        VALRETEC.Biquads.Coef_format = "CS4245"
        Me.PictureBox2.Image = My.Resources.CS4245
        FullrangeConfig()
    End Sub

    Private Sub CS4245TwoWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS4245TwoWay.Click
        VALRETEC.Chip.chip_type = "CS4245"
        VALRETEC.Biquads.Coef_format = "CS4245"
        Me.PictureBox2.Image = My.Resources.CS4245
        TwowayConfig()
    End Sub

    Private Sub CS4245StereoPlusSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS4245StereoPlusSub.Click
        VALRETEC.Chip.chip_type = "CS4245"
        VALRETEC.Biquads.Coef_format = "CS4245"
        Me.PictureBox2.Image = My.Resources.CS4245
        Twodot1Config()
    End Sub

    Private Sub CS4245ThreeWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CS4245ThreeWay.Click
        VALRETEC.Chip.chip_type = "CS4245"
        VALRETEC.Biquads.Coef_format = "CS4245"
        Me.PictureBox2.Image = My.Resources.CS4245
        ThreewayConfig()
    End Sub
    Private Sub AD1953Stereo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AD1953Stereo.Click
        VALRETEC.Chip.chip_type = "AD1953"
        VALRETEC.Biquads.Coef_format = "AD1953"
        Me.PictureBox2.Image = My.Resources.AD1953
        FullrangeConfig()
    End Sub

    Private Sub AD1953TwoWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AD1953TwoWay.Click
        VALRETEC.Chip.chip_type = "AD1953"
        VALRETEC.Biquads.Coef_format = "AD1953"
        Me.PictureBox2.Image = My.Resources.AD1953
        TwowayConfig()
    End Sub

    Private Sub AD1953StereoPlusSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AD1953StereoPlusSub.Click
        VALRETEC.Chip.chip_type = "AD1953"
        VALRETEC.Biquads.Coef_format = "AD1953"
        Me.PictureBox2.Image = My.Resources.AD1953
        Twodot1Config()
    End Sub

    Private Sub AD1953ThreeWay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AD1953ThreeWay.Click
        VALRETEC.Chip.chip_type = "AD1953"
        VALRETEC.Biquads.Coef_format = "AD1953"
        Me.PictureBox2.Image = My.Resources.AD1953
        ThreewayConfig()
    End Sub
    ''' <summary>
    ''' Sets only Driver1; Driver2 and Driver3 keep whatever an earlier layout wrote, and
    ''' number_of_drivers = 1 is what tells readers to ignore them.
    ''' </summary>
    Private Sub MonoConfig()
        Me.PictureBox1.Image = My.Resources.fullrange
        TweeterBox.Visible = False
        Tweeterlabel.Visible = False
        MidBox.Visible = True
        Midlabel.Visible = True
        Midlabel.Text = "Fullrange"
        WooferBox.Visible = False
        Wooferlabel.Visible = False
        VALRETEC.Drivers.number_of_drivers = 1
        VALRETEC.Drivers.driver_config = "Mono"
        VALRETEC.Drivers.Driver1.type = "Mono"
        VALRETEC.Drivers.Driver1.filter_init = "None"
    End Sub
    ''' <summary>
    ''' Shows only the middle box, labelled "Fullrange", yet records two drivers, Left and Right,
    ''' both unfiltered.
    ''' </summary>
    Private Sub FullrangeConfig()
        Me.PictureBox1.Image = My.Resources.fullrange
        TweeterBox.Visible = False
        Tweeterlabel.Visible = False
        MidBox.Visible = True
        Midlabel.Visible = True
        Midlabel.Text = "Fullrange"
        WooferBox.Visible = False
        Wooferlabel.Visible = False
        VALRETEC.Drivers.number_of_drivers = 2
        VALRETEC.Drivers.driver_config = "Fullrange"
        VALRETEC.Drivers.Driver1.type = "Left"
        VALRETEC.Drivers.Driver2.type = "Right"
        VALRETEC.Drivers.Driver1.filter_init = "None"
        VALRETEC.Drivers.Driver2.filter_init = "None"

    End Sub
    ''' <summary>
    ''' Tweeter becomes Driver1 with an HPF start and Woofer Driver2 with an LPF start, matching the
    ''' channel order that Design_Crossover gives its chan 1 and chan 2 windows.
    ''' </summary>
    Private Sub TwowayConfig()


        Me.PictureBox1.Image = My.Resources._2_way

        TweeterBox.Visible = True
        Tweeterlabel.Visible = True
        MidBox.Visible = False
        Midlabel.Visible = False
        WooferBox.Visible = True
        ' Wooferlabel text is reset here because Twodot1Config renames it "Sub".
        Wooferlabel.Text = "Woofer"
        Wooferlabel.Visible = True
        VALRETEC.Drivers.number_of_drivers = 2
        VALRETEC.Drivers.driver_config = "2-way"
        VALRETEC.Drivers.Driver1.type = "Tweeter"
        VALRETEC.Drivers.Driver2.type = "Woofer"
        VALRETEC.Drivers.Driver1.filter_init = "HPF"
        VALRETEC.Drivers.Driver2.filter_init = "LPF"
    End Sub

    ''' <summary>
    ''' The woofer box is reused for the sub, hence the label change; all three drivers start with
    ''' an HPF filter setting.
    ''' </summary>
    Private Sub Twodot1Config()
        Me.PictureBox1.Image = My.Resources.full_sub

        TweeterBox.Visible = False
        Tweeterlabel.Visible = False
        MidBox.Visible = True
        Midlabel.Visible = True
        Midlabel.Text = "Fullrange"
        WooferBox.Visible = True
        Wooferlabel.Visible = True
        Wooferlabel.Text = "Sub"
        VALRETEC.Drivers.number_of_drivers = 3
        VALRETEC.Drivers.driver_config = "2.1"
        VALRETEC.Drivers.Driver1.type = "Left"
        VALRETEC.Drivers.Driver2.type = "Right"
        VALRETEC.Drivers.Driver3.type = "Sub"
        VALRETEC.Drivers.Driver1.filter_init = "HPF"
        VALRETEC.Drivers.Driver2.filter_init = "HPF"
        VALRETEC.Drivers.Driver3.filter_init = "HPF"
    End Sub
    ''' <summary>
    ''' Driver order runs from highest to lowest band: Tweeter HPF, Midrange BPF, Woofer LPF.
    ''' </summary>
    Private Sub ThreewayConfig()

        Me.PictureBox1.Image = My.Resources._3_way

        TweeterBox.Visible = True
        Tweeterlabel.Visible = True
        MidBox.Visible = True
        Midlabel.Visible = True
        Midlabel.Text = "Mid"
        WooferBox.Visible = True
        Wooferlabel.Visible = True
        Wooferlabel.Text = "Woofer"
        VALRETEC.Drivers.number_of_drivers = 3
        VALRETEC.Drivers.driver_config = "3-way"
        VALRETEC.Drivers.Driver1.type = "Tweeter"
        VALRETEC.Drivers.Driver2.type = "Midrange"
        VALRETEC.Drivers.Driver3.type = "Woofer"
        VALRETEC.Drivers.Driver1.filter_init = "HPF"
        VALRETEC.Drivers.Driver2.filter_init = "BPF"
        VALRETEC.Drivers.Driver3.filter_init = "LPF"
    End Sub

    Private Sub I2CDebug_MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I2CDebug_MenuItem1.Click
        Dim i2cdbg As New I2Cdebug
        i2cdbg.ShowDialog()
    End Sub

    Private Sub WriteMemory_MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteMemory_MenuItem1.Click
        Dim mem_entry As New Block_entry
        mem_entry.ShowDialog()
    End Sub

    Private Sub Toggle_Blocks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toggle_Blocks.Click
        Dim blknotes As New Block_notes
        blknotes.ShowDialog()
    End Sub

    Private Sub IntoBank1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntoBank1ToolStripMenuItem.Click
        ' Bank 1 starts at &H0 and bank 2 at &H80; the second and later blocks of each bank go to
        ' the base plus one.
        Write_TAS3004state_to_Bank(&H0)

    End Sub

    Private Sub IntoBank2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntoBank2ToolStripMenuItem.Click
        Write_TAS3004state_to_Bank(&H80)

    End Sub

    ''' <summary>
    ''' Bank is typed Object, so Hex and the addition below are late-bound; with &amp;H80, Param1
    ''' becomes "80" for the first block and "81" for all later ones.
    ''' </summary>
    Public Sub Write_TAS3004state_to_Bank(ByVal Bank As Object)
        ' The first block joins the control, volume, DRC, bass and treble register data into one
        ' buffer that goes out with Param2 "10".
        USB_comms.cmdbuf = T.MCR.data + T.Analog_Control.data + T.MCR2.data + T.Volume.data + T.Volume.data + T.DRC.data + T.Bass_level.data + T.Treble_level.data
        USB_comms.Command_code = "B"
        USB_comms.Param1 = Hex(Bank)
        USB_comms.Param2 = "10"
        USB_comms.OpenDevice()

        ' From here on Param1 and Command_code stay unchanged, so every later OpenDevice call
        ' reuses them; only cmdbuf, and Param2 at two points, change between writes.
        USB_comms.Param1 = Hex(Bank + 1)
        USB_comms.cmdbuf = T.Mixer_Left_Gain.data
        USB_comms.Param2 = "09"
        USB_comms.OpenDevice()
        ' Param2 is still "09" from the left mixer write, so both mixer gains go out with the same
        ' size field.
        USB_comms.cmdbuf = T.Mixer_Right_Gain.data
        USB_comms.OpenDevice()


        ' All fourteen biquad writes, seven left then seven right, share Param2 "0F", so the
        ' left/right order of the calls sets the order in which they reach the device.
        USB_comms.Param2 = "0F"
        USB_comms.cmdbuf = T.Left_Biquad_0.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Left_Biquad_1.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Left_Biquad_2.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Left_Biquad_3.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Left_Biquad_4.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Left_Biquad_5.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Left_Biquad_6.data
        USB_comms.OpenDevice()

        USB_comms.cmdbuf = T.Right_Biquad_0.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Right_Biquad_1.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Right_Biquad_2.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Right_Biquad_3.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Right_Biquad_4.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Right_Biquad_5.data
        USB_comms.OpenDevice()
        USB_comms.cmdbuf = T.Right_Biquad_6.data
        USB_comms.OpenDevice()

    End Sub

    Private Sub Resolution_and_Range_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resolution_and_Range.Click
        Proc_Options.ShowDialog()
    End Sub

    Private Sub ColorSchemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorSchemeToolStripMenuItem.Click

    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim about As New AboutBox1
        about.ShowDialog()
    End Sub

    Private Sub AudioDevelopersRoadmapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AudioDevelopersRoadmapToolStripMenuItem.Click
        Dim roadmap_window As New Roadmap
        roadmap_window.Show()
    End Sub

    Private Sub TutorialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutorialToolStripMenuItem.Click
        Dim instructions As New Tutorial
        instructions.Show()

    End Sub

    ''' <summary>
    ''' Handles Button1, the button whose tooltip reads "Start the design".
    ''' </summary>
    Private Sub Design_Crossover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Command_code is set to "?" even when USB is disabled and the probe is skipped, so a
        ' later USB_comms call without its own Command_code would send "?".
        USB_comms.Command_code = "?"

        If USB_enabled = True Then
            USB_comms.OpenDevice()
            ' Any reply other than "!" counts as the amp missing; answering No keeps USB enabled,
            ' and the next click probes again.
            If USB_comms.returnstring <> "!" Then
                If MsgBoxResult.Yes = MsgBox("Sooper-duper amp not found.  Disable USB Interface?", MsgBoxStyle.YesNo) Then
                    USB_enabled = False
                End If
            End If
        End If


        'set up forms and function pointers to update them
        If Response_window_open = False Then
            'reserve process, start response, crossover windows, and for the amp-- EQ for each channel.
            Dim Resp As New Systemview
            ' Response_window_open is shared with LoadDriverDataToolStripMenuItem_Click, so both
            ' paths reuse one Systemview and System_Del. This class never sets the flag back to
            ' False.
            System_Del = AddressOf Resp.Updateit
            Resp.Show()
            Response_window_open = True
        End If


        'Biquadratic Re: chan 1
        Dim BQ_Control_Chan1 As TAS3004
        Dim BQ_Control_Chan2 As TAS3004
        Dim Maincontrol As TAS3004control
        Dim STA32XBQ1 As STA32X
        Dim STA32XBQ2 As STA32X

        Dim STA32Xcontrol As STA328control
        ' Every click builds new channel windows, and the delegates are rebound to the newest
        ' ones, so earlier windows are no longer reached through these fields.
        Select Case VALRETEC.Chip.chip_type
            Case "TAS3004"

                ' Both TAS3004 windows are created whatever number_of_drivers says, so this chip
                ' always gets two channel windows.
                BQ_Control_Chan1 = New TAS3004
                BQ_Control_Chan1.Drivertype.Text = VALRETEC.Drivers.Driver1.type
                ' Chan 1 takes Driver1 with woofer_flag and HP_LP_sel False; chan 2 takes Driver2
                ' with both True, matching the two-way layout where Driver2 is the woofer.
                BQ_Control_Chan1.woofer_flag = False
                Chan1_Del = AddressOf BQ_Control_Chan1.update_BQ_noparams
                Biquad_Chan1_window_open = True

                BQ_Control_Chan1.Show()

                Chan1_vol_del = AddressOf BQ_Control_Chan1.update_with_volume
                Chan1_vol_update = AddressOf BQ_Control_Chan1.update_BQ_chart
                BQ_Control_Chan1.HP_LP_sel = False

                'Biquadratic Re: chan 2
                BQ_Control_Chan2 = New TAS3004
                BQ_Control_Chan2.Drivertype.Text = VALRETEC.Drivers.Driver2.type
                BQ_Control_Chan2.woofer_flag = True

                Chan2_Del = AddressOf BQ_Control_Chan2.update_BQ_noparams
                Biquad_Chan2_window_open = True
                BQ_Control_Chan2.Show()
                Chan2_vol_del = AddressOf BQ_Control_Chan2.update_with_volume
                Chan2_vol_update = AddressOf BQ_Control_Chan2.update_BQ_chart
                BQ_Control_Chan2.HP_LP_sel = True

                Maincontrol = New TAS3004control
                Maincontrol.Show()
                ' The shared TAS3004_init runs only after both channel windows and the control
                ' window are shown.
                TAS3004.TAS3004_init()


            Case "STA32X"
                ' For STA32X the shared init runs before any channel window exists, the reverse of
                ' the TAS3004 order.
                STA32X.STA32X_init()

                STA32XBQ1 = New STA32X
                STA32XBQ1.Drivertype.Text = VALRETEC.Drivers.Driver1.type
                STA32XBQ1.woofer_flag = False
                ' Chan_number is set here but not for the TAS3004 windows.
                STA32XBQ1.Chan_number = 1
                Chan1_Del = AddressOf STA32XBQ1.update_BQ_noparams
                Biquad_Chan1_window_open = True
                STA32XBQ1.Show()
                STA32XBQ1.Text = VALRETEC.Drivers.Driver1.type
                Chan1_vol_del = AddressOf STA32XBQ1.update_with_volume
                Chan1_vol_update = AddressOf STA32XBQ1.update_BQ_chart
                STA32XBQ1.HP_LP_sel = False

                If VALRETEC.Drivers.number_of_drivers > 1 Then

                    STA32XBQ2 = New STA32X
                    STA32XBQ2.Drivertype.Text = VALRETEC.Drivers.Driver2.type
                    STA32XBQ2.woofer_flag = True
                    STA32XBQ2.Chan_number = 2
                    Chan2_Del = AddressOf STA32XBQ2.update_BQ_noparams
                    ' Chan3_Del is bound to the second window too, so a channel 3 refresh redraws
                    ' that window; only the second window is created, and only when there is more
                    ' than one driver.
                    Chan3_Del = AddressOf STA32XBQ2.update_BQ_noparams

                    Biquad_Chan2_window_open = True
                    STA32XBQ2.Show()
                    STA32XBQ2.Text = VALRETEC.Drivers.Driver2.type
                    Chan2_vol_del = AddressOf STA32XBQ2.update_with_volume
                    Chan2_vol_update = AddressOf STA32XBQ2.update_BQ_chart
                    STA32XBQ2.HP_LP_sel = True

                End If
                If VALRETEC.Drivers.number_of_drivers > 2 Then
                Else
                End If
                ' The flag is set True on every STA32X design, whether or not a second or third
                ' channel window exists.
                Biquad_Chan3_window_open = True


                STA32Xcontrol = New STA328control
                STA32Xcontrol.Show()

            ' These three chips do nothing here, so for them the Design button only opens the
            ' response window and runs the USB probe.
            Case "TAS5706"
            Case "CS4245"
            Case "AD1953"
        End Select
    End Sub

    ''' <summary>
    ''' The parameterless signature that every window refresh method above must match to be bound to
    ''' these fields.
    ''' </summary>
    Public Delegate Sub Update_Delegate()

End Class
