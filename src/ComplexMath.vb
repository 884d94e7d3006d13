Option Explicit On
Option Strict On

Public Module ComplexMath

    Public Structure Complex
        Public Re, Im As Double

        Public Sub New(ByVal real As Double, ByVal imaginary As Double)
            Re = real
            Im = imaginary
        End Sub

        Public Sub New(ByVal c As Complex)
            Re = c.Re
            Im = c.Im
        End Sub

        Public Overrides Function ToString() As String
            ' CStr of a negative Im already carries the minus sign, so only a non-negative Im gets
            ' the " +". Example: "1 -2 i" and "1 +2 i".
            If (Im < 0) Then
                Return CStr(Re) & " " & CStr(Im) & " i"
            End If
            Return CStr(Re) & " +" & CStr(Im) & " i"
        End Function
        ''' <summary>
        ''' Exponent function to return product of complex number with itself n times
        ''' </summary>
        ''' <param name="c">Complex number to multiply</param>
        ''' <param name="power">Power to raise the number to</param>
        Public Shared Operator ^(ByVal c As Complex, ByVal power As Integer) As Complex
            ' A negative power gives the reciprocal of the matching positive power.
            If power < 0 Then Return New Complex(1, 0) / (c ^ (-power))
            If (power = 0) Then Return New Complex(1, 0)

            ' a keeps the original value because c is overwritten on each pass. A power of 1 skips
            ' the loop and returns c itself. Example: (1+i)^2 = 2i.
            Dim a As Complex = c
            For i As Integer = 2 To power
                c *= a
            Next i
            Return c
        End Operator
        ''' <summary>
        ''' addition function
        ''' </summary>
        ''' <param name="c1">first complex number</param>
        ''' <param name="c2">second complex number</param>
        ''' <returns>sum of two complex numbers</returns>
        Public Shared Operator +(ByVal c1 As Complex, ByVal c2 As Complex) As Complex
            Return New Complex(c1.Re + c2.Re, c1.Im + c2.Im)
        End Operator
        ''' <summary>
        ''' subtraction function
        ''' </summary>
        ''' <param name="c1">first complex number</param>
        ''' <param name="c2">second complex number</param>
        ''' <returns>c1 - c2</returns>
        Public Shared Operator -(ByVal c1 As Complex, ByVal c2 As Complex) As Complex
            Return New Complex(c1.Re - c2.Re, c1.Im - c2.Im)
        End Operator
        ''' <summary>
        ''' multiplication function
        ''' </summary>
        ''' <param name="c1">first complex number</param>
        ''' <param name="c2">second complex number</param>
        ''' <returns>product of two complex numbers</returns>
        Public Shared Operator *(ByVal c1 As Complex, ByVal c2 As Complex) As Complex
            ' (a+bi)(c+di) = (ac-bd) + (ad+bc)i. Example: (1+2i)(3+4i) = -5+10i.
            Return New Complex((c1.Re * c2.Re) - (c1.Im * c2.Im), (c1.Re * c2.Im) + (c2.Re * c1.Im))
        End Operator
        ''' <summary>
        ''' division function
        ''' </summary>
        ''' <param name="c1">first complex number</param>
        ''' <param name="c2">second complex number</param>
        ''' <returns>c1/c2</returns>
        Public Shared Operator /(ByVal c1 As Complex, ByVal c2 As Complex) As Complex
            ' Both parts are divided by |c2|^2. A zero c2 gives NaN or Infinity rather than an
            ' exception. Example: (1+2i)/(3+4i) = 11/25 + 2/25 i = 0.44+0.08i.
            Return New Complex(((c1.Re * c2.Re) + (c1.Im * c2.Im)) / ((c2.Re * c2.Re) + (c2.Im * c2.Im)), ((c1.Im * c2.Re) - (c1.Re * c2.Im)) / ((c2.Re * c2.Re) + (c2.Im * c2.Im)))
        End Operator

    End Structure
    ''' <summary>
    ''' Converts reals to a complex number
    ''' </summary>
    ''' <param name="x">Real portion</param>
    ''' <param name="y">Imaginary portion</param>
    ''' <returns>x+yi</returns>
    Public Function toComplex(ByVal x As Double, ByVal y As Double) As Complex
        Return New Complex(x, y)
    End Function
    ''' <summary>
    ''' returns imaginary portion of complex number
    ''' </summary>
    ''' <param name="c">complex number</param>
    ''' <returns>imaginary part of c</returns>
    Public Function Imag(ByVal c As Complex) As Double
        Return c.Im
    End Function
    ''' <summary>
    ''' returns real portion of complex number
    ''' </summary>
    ''' <param name="c">complex number</param>
    ''' <returns>real part of c</returns>
    Public Function Real(ByVal c As Complex) As Double
        Return c.Re
    End Function
    ''' <summary>
    ''' Returns modulus of a complex number
    ''' </summary>
    ''' <param name="c">complex number</param>
    ''' <returns>modulus of c</returns>
    ''' <remarks>mag(a+bi) = (a^2 + b^2)^.5</remarks>
    Public Function Mag(ByVal c As Complex) As Double
        ' Squaring a component larger than about 1e154 overflows to Infinity, even when the
        ' modulus itself would fit in a Double.
        Return Math.Sqrt(c.Re ^ 2 + c.Im ^ 2)
    End Function
    ''' <summary>
    ''' Function to take e^c
    ''' </summary>
    ''' <param name="c">complex exponent</param>
    ''' <returns>e^c</returns>
    ''' <remarks>e^(a+bi) = e^(a) [ Cos(b) + i* sin(b) ]</remarks>
    Public Function Exp(ByVal c As Complex) As Complex
        ' Example: e^(i*pi) gives about -1+0i.
        Return New Complex(Math.Exp(c.Re) * Math.Cos(c.Im), Math.Exp(c.Re) * Math.Sin(c.Im))
    End Function

End Module
