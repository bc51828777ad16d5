' Stand-in for Microsoft.VisualBasic.Information.IsNumeric, compiled into both programs.
' Mono's cs-CZ culture has an empty NaN symbol, so there an empty box or one of spaces parses as NaN
' and IsNumeric("") is True; on Windows it is False, and the forms' IsNumeric checks skip empty boxes.
' This module sits in each program's root namespace, so the forms reach it ahead of the import.
Friend Module PrazdnyNeniCislo

    Friend Function IsNumeric(ByVal Expression As Object) As Boolean
        If TypeOf Expression Is String AndAlso Trim(Expression) = "" Then Return False
        Return Microsoft.VisualBasic.Information.IsNumeric(Expression)
    End Function

End Module
