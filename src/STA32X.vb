''' <summary>
''' The filter window for one STA32X channel: the TAS3004 window with the STA32X's own register
''' output. Stage n of channel Chan_number goes to coefficient address (Chan_number - 1) * 7 + n.
''' </summary>
Public Class STA32X
    Inherits TAS3004

    Public Chan_number As Integer = 1

    ''' <summary>
    ''' Fills ST's coefficient records with the stage's coefficients in the order B1, B2, A1, A2,
    ''' B0 and writes the address, the 15 coefficient bytes and the update flag to the amp.
    ''' </summary>
    Public Overrides Sub biquad_out(ByVal hexcoefs, ByVal BQ, ByVal woofer_flag)
        Dim records() As Register = {ST.B1cf1, ST.B1cf2, ST.B1cf3, ST.B2cf1, ST.B2cf2, ST.B2cf3, ST.A1cf1, ST.A1cf2, ST.A1cf3, ST.A2cf1, ST.A2cf2, ST.A2cf3, ST.B0cf1, ST.B0cf2, ST.B0cf3}
        Dim columns() As Integer = {1, 2, 4, 5, 0}
        Dim coefficients As String = ""

        ST.Cfaddr2.data = Hex((Chan_number - 1) * 7 + BQ).PadLeft(2, "0"c)
        For c As Integer = 0 To 4
            For b As Integer = 0 To 2
                records(3 * c + b).data = Mid(hexcoefs(BQ, columns(c)), 2 * b + 1, 2)
                coefficients &= records(3 * c + b).data
            Next
        Next
        ST.Cfud.data = "01"

        USB_comms.Command_code = "M"
        USB_comms.Param1 = ST.Cfaddr2.reg
        USB_comms.Param2 = ST.Cfaddr2.len
        USB_comms.cmdbuf = ST.Cfaddr2.data
        USB_comms.OpenDevice()
        USB_comms.Param1 = ST.B1cf1.reg
        USB_comms.Param2 = "0F"
        USB_comms.cmdbuf = coefficients
        USB_comms.OpenDevice()
        USB_comms.Param1 = ST.Cfud.reg
        USB_comms.Param2 = ST.Cfud.len
        USB_comms.cmdbuf = ST.Cfud.data
        USB_comms.OpenDevice()
    End Sub

    ''' <summary>
    ''' Writes ST's control registers, Config_A through L2atrt, to the amp, one "M" frame each.
    ''' </summary>
    Public Shared Sub STA32X_init()
        USB_comms.Command_code = "M"
        For Each control As Register In {ST.Config_A, ST.Config_B, ST.Config_C, ST.Config_D, ST.Config_E, ST.Config_F, ST.Mmute, ST.Mvol, ST.C1Vol, ST.C2Vol, ST.C3Vol, ST.Auto1, ST.Auto2, ST.Auto3, ST.C1Cfg, ST.C2Cfg, ST.C3Cfg, ST.Tone, ST.L1ar, ST.L1atrt, ST.L2ar, ST.L2atrt}
            USB_comms.Param1 = control.reg
            USB_comms.Param2 = control.len
            USB_comms.cmdbuf = control.data
            USB_comms.OpenDevice()
        Next
    End Sub

End Class
