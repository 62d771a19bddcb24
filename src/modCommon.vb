' Keystroke filters the KeyPress handlers use to accept or refuse typed character codes.
Option Strict On
Option Explicit On

Module modCommon
    ''' <summary>
    ''' Accepts codes 48–57 (digits) and 8 (backspace).
    ''' </summary>
    Public Function InputDigit(ByVal key As Integer) As Boolean
        If (key >= 48 And key <= 57) Or key = 8 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Adds codes 65–70 and 97–102, letters A–F and a–f.
    ''' </summary>
    Public Function InputHexDigit(ByVal key As Integer) As Boolean
        If (key >= 48 And key <= 57) Or (key >= 65 And key <= 70) Or (key >= 97 And key <= 102) Or key = 8 Then
            Return True
        Else
            Return False
        End If
    End Function
End Module
