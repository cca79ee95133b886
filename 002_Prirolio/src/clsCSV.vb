''' <summary>
''' Splits off the text before the first comma and leaves the rest in the ByRef line. For "a,b" it
''' returns "a" and leaves "b". Without a comma it returns the whole line and leaves it empty.
''' </summary>
Public Class clsCSV
    Public Function GetNextField(ByRef v_strLine As String) As String
        Dim l_lngComma As Long

        l_lngComma = InStr(v_strLine, ",")
        If l_lngComma <= 0 Then
            GetNextField = v_strLine
            v_strLine = ""
        Else
            GetNextField = Left(v_strLine, l_lngComma - 1)
            v_strLine = Mid(v_strLine, l_lngComma + 1)
        End If
    End Function
End Class
