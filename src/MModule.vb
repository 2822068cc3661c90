''' <summary>
''' Helpers that round a Double to a string with at most a given number of decimals, truncate a
''' Decimal to a digit count, and filter KeyPress input down to digits and a comma.
''' </summary>
Module MModule

    Public Function FormatNumDecimal(ByRef Value As Double, ByRef MaxDecimal As Byte) As String
        'Local Variable
        Dim MyNumb As Double = FormatNumber(Value, 6, GroupDigits:=TriState.False)
        Dim StrNumb As String
        Dim TmpLen As Integer = Len(CStr(MyNumb))
        Dim TMPINStr As Integer = InStr(CStr(MyNumb), ",")
        Dim IndexDec As Integer = TmpLen - TMPINStr

        ' The formats drop trailing zeros: 3.14159 at 2 gives 3.14, and 2.5 at 2 gives 2.5. A
        ' MaxDecimal of 0 or above 6 rounds to an integer.
        If MaxDecimal = 6 Then
            StrNumb = Value.ToString("0.######")
        ElseIf MaxDecimal = 5 Then
            StrNumb = Value.ToString("0.#####")
        ElseIf MaxDecimal = 4 Then
            StrNumb = Value.ToString("0.####")
        ElseIf MaxDecimal = 3 Then
            StrNumb = Value.ToString("0.###")
        ElseIf MaxDecimal = 2 Then
            StrNumb = Value.ToString("0.##")
        ElseIf MaxDecimal = 1 Then
            StrNumb = Value.ToString("0.#")
        Else
            StrNumb = Value.ToString("0")
        End If

        Return StrNumb
    End Function
    Public Function FixDecimal(ByVal number As Decimal, ByVal digits As Integer) As Decimal
        Dim base As Integer = 10 ^ digits
        ' Fix truncates toward zero: 2.789 at 2 digits becomes 278.9, then 278, then 2.78; -2.789
        ' gives -2.78.
        Dim temp As Decimal = Fix(number * base)
        Return temp / base
    End Function

    Public Sub OnlyIntegerAndDecimalNumbers(ByVal e As System.Windows.Forms.KeyPressEventArgs) ' METODO PER PERMETTERE L'UTENTE DI PUOTER INSERIRE SOLO VALORI NUMERICI su textbox 13/05/2015
        Dim corr As Short

        corr = Asc(e.KeyChar)

        ' A period is turned into a comma before the digit check.
        If corr = 46 Then
            corr = 44
            e.KeyChar = ","
        End If
        'Controllo x che inserisca solo numeri
        If corr < 48 And corr <> 24 And corr <> 8 And e.KeyChar <> "," Then
            corr = 0
        ElseIf corr > 57 Then
            corr = 0
        End If

        e.KeyChar = Chr(corr)
    End Sub
End Module
