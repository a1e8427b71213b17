''' <summary>
''' Filters a typed key code: digits, backspace (8), Enter (13) and the decimal key pass through
''' unchanged. The decimal key is 46 when DecimalPoint() returns "." and 44 for any other separator.
''' Every other key shows the Status("103") message and returns 0.
''' </summary>
Module modKey

    Public Function keyIsNumeric(ByVal KeyAscii As Short) As Short
        Dim tmpDecimal As Short
        If DecimalPoint() = "." Then
            tmpDecimal = 46
        Else
            tmpDecimal = 44
        End If
        If IsNumeric(Chr(KeyAscii)) Or KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = tmpDecimal Then
            keyIsNumeric = KeyAscii
        Else
            MsgBox(Status("103"))
            keyIsNumeric = 0
        End If
    End Function
End Module
