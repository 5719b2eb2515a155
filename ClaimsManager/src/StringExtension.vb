' Regex-based string cleanup helpers and a console print helper. ZipCode builds on
' RemoveNonNumeric.
Imports System.Text.RegularExpressions

''' <summary>
''' Helper routines for cleaning up strings
''' </summary>
Module StringExtension

    Public Sub Print(ByVal aString As String)
        Console.WriteLine(aString)
    End Sub

    ''' <summary>
    ''' Only this function is marked as an extension, so it alone can be called as
    ''' s.RemoveNonNumeric().
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function RemoveNonNumeric(ByVal s As String) As String
        If IsNothing(s) Then
            Return Nothing
        Else
            Dim rgx As New Regex("[^0-9]")
            Return rgx.Replace(s, "")
        End If
    End Function

    Public Function RemoveNonAlphaNumeric(ByVal s As String) As String
        If IsNothing(s) Then
            Return Nothing
        Else
            Dim rgx As New Regex("[^0-9A-Za-z]")
            Return rgx.Replace(s, "")
        End If
    End Function

    Public Function ZipCode(ByVal s As String) As String
        If IsNothing(s) Then
            Return Nothing
        Else
            s = RemoveNonNumeric(s)
            ' "12345-6789" becomes "12345-6789"; "1234567" becomes "12345". Five or fewer digits,
            ' or more than nine, are returned as bare digits.
            If s.Length = 9 Then
                s = s.Insert(5, "-")
            ElseIf s.Length > 5 And s.Length < 9 Then
                s = s.Remove(5)
            End If
            Return s
        End If
    End Function

End Module
