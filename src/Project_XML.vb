Option Explicit On

Imports System
Imports System.IO
Imports System.Xml  'used for XML file handling

''' <summary>
''' Root of the project settings. Every part is created here, so a new project already holds all
''' defaults and no member is Nothing.
''' </summary>
Public Class Project_XML
    Public Project As Project_spec = New Project_spec  'hierarchical structure of project file
    Public Board As board_spec = New board_spec
    Public Drivers As Driver_spec = New Driver_spec
    Public Biquads As Biquad_spec = New Biquad_spec
    Public Chip As chip_spec = New chip_spec
End Class

Public Class Project_spec
    Public filename As String = ""
    Public Project_name As String = ""
    Public Designer As String = ""
    Public Initial_Date As String = ""
    Public Update_date As String = ""
    Public Release_notes As String = ""
    Public code_revision As String = ""
    Public Processing_Options As Proc_spec = New Proc_spec
    Public Charts As Chart_group = New Chart_group
End Class

''' <summary>
''' Default analysis sweep: 10 Hz to 20000 Hz in 500 steps at a 48000 Hz sample rate.
''' </summary>
Public Class Proc_spec
    Public Frequency_min As Double = 10
    Public Frequency_max As Double = 20000
    Public Steps As Integer = 500
    Public Sample_rate As Integer = 48000
    Public Resampling_method As String = "Nearest Neighbor"
End Class

''' <summary>
''' Both fields start as Nothing until a project sets them.
''' </summary>
Public Class board_spec
    Public board_type As String
    Public revision As String
End Class

''' <summary>
''' Three driver slots always exist whatever number_of_drivers says. The defaults pair 2 with
''' "2-way".
''' </summary>
Public Class Driver_spec
    Public Driver1 As New Driver
    Public Driver2 As New Driver
    Public Driver3 As New Driver
    Public Response_file As String = ""
    Public number_of_drivers As Integer = 2
    Public driver_config As String = "2-way"
End Class

''' <summary>
''' One filter bank per channel, matching the three channel volumes of chip_spec. Coef_format starts
''' as Nothing.
''' </summary>
Public Class Biquad_spec
    Public Coef_format As String 'hex or dec
    Public Chan1bank As New biquadbank
    Public Chan2bank As New biquadbank
    Public Chan3bank As New biquadbank
End Class

''' <summary>
''' Amplifier chip settings as chosen in the project, with volumes and tone in dB.
''' </summary>
Public Class chip_spec
    Public chip_type As String = "TAS3004" 'chip type to use
    Public Chan1volume As Integer = 0 '0db
    Public Chan2volume As Integer = 0
    Public Chan3volume As Integer = 0
    ''' <summary>
    ''' Matches the "4C" default of ST.Mvol, which is also marked -40 dB, so change both together.
    ''' </summary>
    Public Mastervolume As Integer = -40 '-40db
    Public Treble As Integer = 0  'driver output
    Public Bass As Integer = 0  'driver output
    Public bank_select As Integer = 0  '1 = Dual input  0 = single input
    Public DRC As Boolean
    ''' <summary>
    ''' This is a code, not a rate in Hz as in Proc_spec.Sample_rate.
    ''' </summary>
    Public sample_rate As Integer = 0  '0 = 48khz   1 = 44.1khz
    Public Chan1_input As String = "Left"
    Public Chan2_input As String = "Right"
    Public Pre_emphasis As Integer = 0
    Public Auto_Mute As Boolean = False
    Public Enable As Boolean = False
    Public Crossover As String = "Custom" 'by LPF, by BPF or Custom
End Class

Public Class Driver
    Public name As String = ""
    Public type As String = "Tweeter" 'Tweeter, woofer, midrange, subwoofer
    Public Physical_offset As Double = 0
    Public filespec As String = ""
    Public Measurement_offset As Double = 0
    Public norm_polarity As Boolean = True
    Public filter_init As String = "LPF"
    Public delay As Integer = 0
End Class

''' <summary>
''' Twelve biquad slots are always allocated, and the bank never grows past BQ12.
''' </summary>
Public Class biquadbank
    Public Number_of_biquads As Integer
    Public Number_format As String 'hex or dec
    Public BQ1 As New biquad
    Public BQ2 As New biquad
    Public BQ3 As New biquad
    Public BQ4 As New biquad
    Public BQ5 As New biquad
    Public BQ6 As New biquad
    Public BQ7 As New biquad
    Public BQ8 As New biquad
    Public BQ9 As New biquad
    Public BQ10 As New biquad
    Public BQ11 As New biquad
    Public BQ12 As New biquad
    Public Delay As Integer = 0
    Public Colorscheme As String = "Default"
    Public phasewrap As Boolean = False
End Class

Public Class biquad
    Public filtertype As String = "none"
    Public freq As Double = 1000  'LPF
    Public Q As Double = 1
    Public gain As Double = 1
    ''' <summary>
    ''' Nothing until coefficients have been computed or loaded.
    ''' </summary>
    Public Coef_hex_data As String 'slot for storing hex form of Biquad coefficients
End Class

''' <summary>
''' One chip register held as text, where reg and data are hex bytes with two characters per byte.
''' len is a String, so the default 1 becomes "1" while ST entries use "01"; compare lengths as
''' numbers.
''' </summary>
Public Class Register
    Public reg As String = "00"
    Public len As String = 1
    Public data As String = "00"
End Class

Public Class Chart_group
    Public Sample As New chart_spec
    Public Biquad As New chart_spec
    Public Driver_resp As New chart_spec
    Public System_amp As New chart_spec
    Public System_phase As New chart_spec
End Class

''' <summary>
''' Gradient styles and the palette are kept as Integer codes, not enum values. The colour defaults
''' give a white chart with black axes.
''' </summary>
Public Class chart_spec
    Public Area3DStyle As Boolean = False
    Public Inclination As Double = 0
    Public Rotation As Double = 0
    Public PointDepth As Double = 50
    Public Background_color As System.Drawing.Color = System.Drawing.Color.White
    Public Sec_back_color As System.Drawing.Color = System.Drawing.Color.WhiteSmoke
    Public Back_gradient_style As Integer = 4
    Public chart_back_color As System.Drawing.Color = System.Drawing.Color.White
    Public chart_sec_back_color As System.Drawing.Color = System.Drawing.Color.AliceBlue
    Public Chart_gradient_style As Integer = 4
    Public Line_palette As Integer = 8
    Public Line_thickness As Integer = 1
    Public X_Minor_Grid As Boolean = False
    Public Y_Minor_Grid As Boolean = False
    Public X_Axis_color As System.Drawing.Color = System.Drawing.Color.Black
    Public Y_Axis_color As System.Drawing.Color = System.Drawing.Color.Black
    Public X_MinorAxis_color As System.Drawing.Color = System.Drawing.Color.LightGray
    Public Y_MinorAxis_color As System.Drawing.Color = System.Drawing.Color.LightGray
    Public Phasewrap As Boolean = False
End Class

''' <summary>
''' Fixed byte strings are hex text with two characters per byte. Bass_break has 12 characters, so 6
''' bytes, and each delta has 30 characters, so 15 bytes.
''' </summary>
Public Class T 'TAS3004 device registers
    Public Const signature As String = "2A"
    Public Const ID_Byte As String = "00"
    Public Const Dummy_Bytes As String = "0000000000000000000000000000"
    Public Const Bass_data As String = "72"
    Public Const Treble_data As String = "72"
    Public Const Bass_break As String = "5062727E848C"
    Public Const Treble_break As String = "6272787E868E"
    Public Const Bass_delta1 As String = "000000000000000000000000000000" '15 bytes
    Public Const Bass_delta2 As String = "000000000000000000000000000000" '15 bytes
    Public Const Bass_delta3 As String = "000000000000000000000000000000" '15 bytes
    Public Const Bass_delta4 As String = "000000000000000000000000000000" '15 bytes
    Public Const Bass_delta5 As String = "000000000000000000000000000000" '15 bytes
    Public Const Bass_delta6 As String = "000000000000000000000000000000" '15 bytes
    Public Const Bass_delta7 As String = "000000000000000000000000000000" '15 bytes
    Public Const Treble_delta1 As String = "000000000000000000000000000000" '15 bytes
    Public Const Treble_delta2 As String = "000000000000000000000000000000" '15 bytes
    Public Const Treble_delta3 As String = "000000000000000000000000000000" '15 bytes
    Public Const Treble_delta4 As String = "000000000000000000000000000000" '15 bytes
    Public Const Treble_delta5 As String = "000000000000000000000000000000" '15 bytes
    Public Const Treble_delta6 As String = "000000000000000000000000000000" '15 bytes
    Public Const Treble_delta7 As String = "000000000000000000000000000000" '15 bytes
    Public Const Bass_setpoint As String = "000000000000"
    Public Const Treble_setpoint As String = "000000000000"

    ''' <summary>
    ''' Shared and Nothing until assigned.
    ''' </summary>
    Public Shared filler As String

    ''' <summary>
    ''' These registers are Shared, so one copy serves the whole program. Each starts with the
    ''' Register defaults, address "00", until it is set.
    ''' </summary>
    Public Shared MCR As New Register      'master control register
    Public Shared Mixer_Left_Gain As New Register 'mixer input gain left - 3 bytes
    Public Shared Mixer_Right_Gain As New Register 'mixer input gain right - 3 bytes
    Public Shared DRC As New Register      'Dynamic range control - 14 bytes
    Public Shared Bass_level As New Register 'bass level register - 14 bytes
    Public Shared Treble_level As New Register 'treble level register - 14 bytes
    Public Shared Volume As New Register 'volume register
    Public Shared Left_Biquad_0 As New Register 'Left Biquad 0 coeffecients - 15 bytes
    Public Shared Left_Biquad_1 As New Register 'Left Biquad 1 coeffecients - 15 bytes
    Public Shared Left_Biquad_2 As New Register 'Left Biquad 2 coeffecients - 15 bytes
    Public Shared Left_Biquad_3 As New Register 'Left Biquad 3 coeffecients - 15 bytes
    Public Shared Left_Biquad_4 As New Register 'Left Biquad 4 coeffecients - 15 bytes
    Public Shared Left_Biquad_5 As New Register 'Left Biquad 5 coeffecients - 15 bytes
    Public Shared Left_Biquad_6 As New Register 'Left Biquad 6 coeffecients - 15 bytes
    Public Shared Right_Biquad_0 As New Register 'Right Biquad 0 coeffecients - 15 bytes
    Public Shared Right_Biquad_1 As New Register 'Right Biquad 1 coeffecients - 15 bytes
    Public Shared Right_Biquad_2 As New Register 'Right Biquad 2 coeffecients - 15 bytes
    Public Shared Right_Biquad_3 As New Register 'Right Biquad 3 coeffecients - 15 bytes
    Public Shared Right_Biquad_4 As New Register 'Right Biquad 4 coeffecients - 15 bytes
    Public Shared Right_Biquad_5 As New Register 'Right Biquad 5 coeffecients - 15 bytes
    Public Shared Right_Biquad_6 As New Register 'Right Biquad 6 coeffecients - 15 bytes
    Public Shared Analog_Control As New Register  'Analog Control register
    Public Shared MCR2 As New Register     'master control register 2

End Class

''' <summary>
''' Register map with default contents. Entries are Shared and created once, so a change made
''' anywhere lasts for the session and is seen by every user of ST.
''' </summary>
Public Class ST
    'TAS5112A registers 
    'TAS5112A STRAPPING PINS (if state machine is disabled)
    Public Shared Config_A As New Register With {.reg = "00", .len = "01", .data = "63"}      'DSP mode for state machine disabled, state machine disabled, 
    Public Shared Config_B As New Register With {.reg = "01", .len = "01", .data = "80"}      'Auto mute disabled, ch1 input = left, ch2 input = right, ch3 input = left + right, Auto volume disabled
    Public Shared Config_C As New Register With {.reg = "02", .len = "01", .data = "42"}
    Public Shared Config_D As New Register With {.reg = "03", .len = "01", .data = "02"}      'Mixer gain 0db, CAR mode, BD modulation - 1 Mhz , ch3 output source 0db, ch2 output 0db, ch1 output 0db, fault clear enabled,
    Public Shared Config_E As New Register With {.reg = "04", .len = "01", .data = "44"}      'Volume slew disabled, Zero cross enabled, 0db gain
    Public Shared Config_F As New Register With {.reg = "05", .len = "01", .data = "D1"}      'ch3 bridge tied, 384fs PWM freq 

    Public Shared Mmute As New Register With {.reg = "06", .len = "01", .data = "00"}        'ch3-1 mute disabled    
    Public Shared Mvol As New Register With {.reg = "07", .len = "01", .data = "4C"}         ' -40db
    Public Shared C1Vol As New Register With {.reg = "08", .len = "01", .data = "60"}        ' 0db    *** - 24dB *** 
    Public Shared C2Vol As New Register With {.reg = "09", .len = "01", .data = "60"}        ' 0db    *** - 24dB *** 
    Public Shared C3Vol As New Register With {.reg = "0A", .len = "01", .data = "60"}        ' 0db    *** - 24dB *** 
    Public Shared Auto1 As New Register With {.reg = "0B", .len = "01", .data = "90"}        'Auto volume curve registers
    Public Shared Auto2 As New Register With {.reg = "0C", .len = "01", .data = "10"}
    Public Shared Auto3 As New Register With {.reg = "0D", .len = "01", .data = "00"}
    Public Shared C1Cfg As New Register With {.reg = "0E", .len = "01", .data = "00"}        'master mode, I2S, 24 bit   - byte select bit 0 (reserved) 
    Public Shared C2Cfg As New Register With {.reg = "0F", .len = "01", .data = "40"}        'byte select bit 1 (reserved) - Output D enabled - Output D source ch2, output C, B, A enabled
    Public Shared C3Cfg As New Register With {.reg = "10", .len = "01", .data = "80"}        'byte select bits 3,4 (reserved) - 1db per step treble and bass range

    Public Shared Tone As New Register With {.reg = "11", .len = "01", .data = "77"}         'bass and treble = 0db
    Public Shared L1ar As New Register With {.reg = "12", .len = "01", .data = "00"}         'DRC1, lv compression
    Public Shared L1atrt As New Register With {.reg = "13", .len = "01", .data = "00"}       'DRC1, limiter
    Public Shared L2ar As New Register With {.reg = "14", .len = "01", .data = "00"}         'DRC2, volume comp = none, lv compression
    Public Shared L2atrt As New Register With {.reg = "15", .len = "01", .data = "00"}       'DRC2, limiter = none

    ''' <summary>
    ''' The coefficient block runs from 17h to 25h in the order B1, B2, A1, A2, B0, three bytes
    ''' each: 5 x 3 = 15 bytes, the size of one biquad in T.
    ''' </summary>
    Public Shared Cfaddr2 As New Register With {.reg = "16", .len = "01", .data = "00"}
    Public Shared B1cf1 As New Register With {.reg = "17", .len = "01", .data = "00"}
    Public Shared B1cf2 As New Register With {.reg = "18", .len = "01", .data = "00"}
    Public Shared B1cf3 As New Register With {.reg = "19", .len = "01", .data = "00"}
    Public Shared B2cf1 As New Register With {.reg = "1A", .len = "01", .data = "00"}
    Public Shared B2cf2 As New Register With {.reg = "1B", .len = "01", .data = "00"}
    Public Shared B2cf3 As New Register With {.reg = "1C", .len = "01", .data = "00"}
    Public Shared A1cf1 As New Register With {.reg = "1D", .len = "01", .data = "00"}
    Public Shared A1cf2 As New Register With {.reg = "1E", .len = "01", .data = "00"}
    Public Shared A1cf3 As New Register With {.reg = "1F", .len = "01", .data = "00"}
    Public Shared A2cf1 As New Register With {.reg = "20", .len = "01", .data = "00"}
    Public Shared A2cf2 As New Register With {.reg = "21", .len = "01", .data = "00"}
    Public Shared A2cf3 As New Register With {.reg = "22", .len = "01", .data = "00"}
    Public Shared B0cf1 As New Register With {.reg = "23", .len = "01", .data = "00"}
    Public Shared B0cf2 As New Register With {.reg = "24", .len = "01", .data = "00"}
    Public Shared B0cf3 As New Register With {.reg = "25", .len = "01", .data = "00"}
    Public Shared Cfud As New Register With {.reg = "26", .len = "01", .data = "00"}

    Public Shared MPCC1 As New Register With {.reg = "27", .len = "01", .data = "00"}
    Public Shared MPCC2 As New Register With {.reg = "28", .len = "01", .data = "00"}

    ''' <summary>
    ''' Addresses 29h and 2Ah have no entry here.
    ''' </summary>
    Public Shared FDRC1 As New Register With {.reg = "2B", .len = "01", .data = "00"}
    Public Shared FDRC2 As New Register With {.reg = "2C", .len = "01", .data = "00"}

    Public Shared Status As New Register With {.reg = "2D", .len = "01", .data = "00"}       ' status register
End Class


'TAS5112A Compatible registers
'RegsAddr Data       Notes
'00H 63 DSP mode for state machine disabled, state machine disabled, 
'01H 80 Auto mute disabled, ch1 input = left, ch2 input = right, ch3 input = left + right, Auto volume disabled
'02H 42  
'03H 02 Mixer gain 0db, CAR mode, BD modulation - 1 Mhz , ch3 output source 0db, ch2 output 0db, ch1 output 0db, fault clear enabled,
'04H 44 Volume slew disabled, Zero cross enabled, 0db gain
'05H D1 ch3 bridge tied, 384fs PWM freq 

'06H 00 ch3-1 mute disabled
'07H 4C Mvol
'08H 60 C1Vol
'09H 60 C2Vol
'0AH 60 C3Vol
'0BH 90 Auto volume curve registers
'0CH 10
'0DH 00
'0EH 00 master mode, I2S, 24 bit   - byte select bit 0 (reserved) 
'0FH 40 byte select bit 1 (reserved) - Output D enabled - Output D source ch2, output C, B, A enabled
'10H 80 byte select bits 3,4 (reserved) - 1db per step treble and bass range

'11H 77 bass and treble = 0db
'12H 00 DRC1, lv compression
'13H 00 DRC1, limiter
'14H 00 DRC2, volume comp = none, lv compression
'15H 00 DRC2, limiter = none

'16H CFADDR - biquad select (0-96 decimal)
'17H B1CF1
'18H B1CF2
'19H B1CF3
'1AH B2CF1
'1BH B2CF2
'1CH B2CF3
'1DH A1CF1
'1EH A1CF2
'1FH A1CF3
'20H A2CF1
'21H A2CF2
'22H A2CF3
'23H B0CF1
'24H B0CF2
'25H B0CF3
'26H CFUD - biquad coeff update register

'27H MPCC1
'28H MPPC2

'2BH FDRC1
'2CH FDRC2

'2DH Status Reg
