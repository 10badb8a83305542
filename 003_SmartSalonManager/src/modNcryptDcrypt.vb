''' <summary>
''' The program's own encoding of the values it stores in its settings tables (licence dates and
''' type, lock flag, login validation, admin password, business name). Ncrypt/Dcrypt and
''' BusNcrypt/BusDcrypt are reversible pairs giving hex text; a value that neither wrote decodes
''' to "". AlphaTranss turns such text into a string of digits.
''' </summary>
Module modNcryptDcrypt

    Private Const SettingsStep As Integer = 31
    Private Const SettingsStart As Integer = 17
    Private Const BusinessStep As Integer = 47
    Private Const BusinessStart As Integer = 101

    Public Function Ncrypt(ByVal Value As Object) As String
        Return Encode(NzText(Value), SettingsStart, SettingsStep)
    End Function

    Public Function Dcrypt(ByVal Value As Object) As String
        Return Decode(NzText(Value), SettingsStart, SettingsStep)
    End Function

    Public Function BusNcrypt(ByVal Value As Object) As String
        Return Encode(StrReverse(NzText(Value)), BusinessStart, BusinessStep)
    End Function

    Public Function BusDcrypt(ByVal Value As Object) As String
        Return StrReverse(Decode(NzText(Value), BusinessStart, BusinessStep))
    End Function

    ''' <summary>
    ''' Each letter becomes its place in the alphabet (last digit), other characters their last
    ''' digit of the character code, so the result is a plain string of digits.
    ''' </summary>
    Public Function AlphaTranss(ByVal Value As Object) As String
        Dim strText As String = NzText(Value)
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In strText
            If Char.IsLetter(c) Then
                sb.Append(((AscW(Char.ToUpperInvariant(c)) - AscW("A"c) + 1) Mod 10).ToString)
            Else
                sb.Append((AscW(c) Mod 10).ToString)
            End If
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' A date in the digits of AlphaTranss, taken from its encoded MM/dd/yyyy text.
    ''' </summary>
    Public Function AlphaTranss3(ByVal Value As Object) As String
        Return AlphaTranss(Ncrypt(Format(CDate(Value), "MM/dd/yyyy")))
    End Function

    Private Function NzText(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return CStr(Value)
    End Function

    Private Function Encode(ByVal Text As String, ByVal Start As Integer, ByVal StepSize As Integer) As String
        Dim sb As New System.Text.StringBuilder
        For i As Integer = 0 To Text.Length - 1
            sb.Append(((AscW(Text(i)) + Start + i * StepSize) And &HFFFF).ToString("X4"))
        Next
        Return sb.ToString
    End Function

    Private Function Decode(ByVal Text As String, ByVal Start As Integer, ByVal StepSize As Integer) As String
        Dim sb As New System.Text.StringBuilder
        Dim intCode As Integer
        If Text.Length Mod 4 <> 0 Then Return ""
        For i As Integer = 0 To Text.Length \ 4 - 1
            If Not Integer.TryParse(Text.Substring(i * 4, 4), Globalization.NumberStyles.AllowHexSpecifier, Nothing, intCode) Then Return ""
            sb.Append(ChrW((intCode - Start - i * StepSize) And &HFFFF))
        Next
        Return sb.ToString
    End Function

End Module
