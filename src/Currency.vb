' Inside the root namespace this is drabeDex.Currency, which the callers' "Currency.Converter"
' finds before the System.Currency of the imported System namespace.
Namespace Currency

    ''' <summary>
    ''' Amounts as Chinese capital money numerals (大写金额), as the receipts print them:
    ''' 1234.5 gives 壹仟贰佰叁拾肆元伍角, 100 gives 壹佰元整.
    ''' </summary>
    Public Class Converter

        Private Const Digits As String = "零壹贰叁肆伍陆柒捌玖"
        Private Shared ReadOnly Units() As String = {"", "拾", "佰", "仟"}

        ''' <summary>
        ''' Text that is not a number (the box being typed into can be empty or hold ".") gives "".
        ''' The amount is rounded to fen (two decimals).
        ''' </summary>
        Public Shared Function ConvertToCapsString(ByVal amount As String) As String
            If Not IsNumeric(amount) Then Return ""
            Dim value As Decimal = Math.Round(CDec(amount), 2, MidpointRounding.AwayFromZero)
            Dim sign As String = ""
            If value < 0 Then
                sign = "负"
                value = -value
            End If
            Dim yuan As Decimal = Decimal.Truncate(value)
            Dim fen As Integer = CInt((value - yuan) * 100)
            Dim jiao As Integer = fen \ 10
            fen = fen Mod 10

            If yuan = 0 And jiao = 0 And fen = 0 Then Return "零元整"
            Dim s As String = ""
            If yuan > 0 Then s = IntegerCaps(yuan) & "元"
            If jiao = 0 And fen = 0 Then Return sign & s & "整"
            If jiao > 0 Then
                s &= Digits.Chars(jiao) & "角"
            ElseIf yuan > 0 Then
                s &= "零"
            End If
            If fen > 0 Then s &= Digits.Chars(fen) & "分"
            Return sign & s
        End Function

        ' A whole number above 0: 亿 and 万 parts each read as numbers of their own, with one 零 where
        ' the lower part does not fill its leading places (100500 gives 壹拾万零伍佰).
        Private Shared Function IntegerCaps(ByVal n As Decimal) As String
            If n >= 100000000D Then Return SplitCaps(n, 100000000D, "亿")
            If n >= 10000D Then Return SplitCaps(n, 10000D, "万")
            Dim s As String = ""
            Dim zero As Boolean = False
            Dim d As Integer = CInt(n)
            For p As Integer = 3 To 0 Step -1
                Dim digit As Integer = (d \ CInt(10 ^ p)) Mod 10
                If digit = 0 Then
                    zero = (s <> "")
                Else
                    If zero Then s &= "零"
                    zero = False
                    s &= Digits.Chars(digit) & Units(p)
                End If
            Next
            Return s
        End Function

        Private Shared Function SplitCaps(ByVal n As Decimal, ByVal unitValue As Decimal, ByVal unitName As String) As String
            Dim high As Decimal = Decimal.Truncate(n / unitValue)
            Dim low As Decimal = n - high * unitValue
            Dim s As String = IntegerCaps(high) & unitName
            If low > 0 Then
                If low < unitValue / 10 Then s &= "零"
                s &= IntegerCaps(low)
            End If
            Return s
        End Function

    End Class

End Namespace
