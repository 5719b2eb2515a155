''' <summary>
''' Implements a reversible character-by-character XOR cipher, where each character is combined with
''' a repeating key character, the previous plaintext character and a position-based term.
''' EncryptData and DecryptData call the keyed SimpleCrypt overload with the class's built-in key,
''' choosing the direction by which argument is empty. The Friend overload repeats the same
''' algorithm with that key fixed.
''' </summary>
Public Class Crypt
    Private Const PASSWORD_KEY As String = "<encryption-key>"
    Public Function SimpleCrypt(ByVal plainText As String, ByVal cipherText As String, ByVal key As String) As String
        Try
            Dim Text As String
            Dim CypherItem As Integer
            Dim Encrypting As Integer
            Dim KeyChar As Integer
            Dim EnDeCrypt As Integer
            Dim Tmp As String
            Dim KeyPos As Integer
            Dim Multi As Integer
            Dim KeyItem As Integer
            Dim I As Integer
            Dim J As Integer
            Text = ""
            ' Indices run from 1 to match Mid, so a key longer than 255 characters overruns this
            ' array and the exception is rethrown.
            Dim Key_Array(255) As Integer

            ' A non-empty plainText selects encryption and cipherText is ignored; otherwise
            ' cipherText is decrypted.
            If (Len(plainText) > 0) Then
                Encrypting = 1
                Tmp = plainText
            Else
                Tmp = cipherText
            End If

            ' Multi seeds the chaining term for the first character, and both directions must
            ' start from the same value.
            Multi = 8
            KeyPos = 1
            KeyItem = Len(key)

            For I = 1 To Len(key)
                Key_Array(I) = Asc(Mid(key, I, 1))
            Next

            For J = 1 To Len(Tmp)
                CypherItem = Asc(Mid(Tmp, J, 1))
                KeyChar = Key_Array(KeyPos)
                ' J / 4 is a Double taken Mod 255 and rounded by CInt with banker's rounding: J =
                ' 1 and 2 give 0, J = 3 gives 1, J = 6 gives 2.
                EnDeCrypt = CypherItem Xor KeyChar Xor Multi Xor CInt(J / 4 Mod 255)
                Text = Text + Chr(EnDeCrypt)
                ' Chaining uses the plaintext character in both directions, the input when
                ' encrypting and the output when decrypting, which is why applying the same XORs
                ' reverses the transform.
                If (Encrypting = 1) Then
                    Multi = CypherItem
                Else
                    Multi = EnDeCrypt
                End If

                KeyPos = KeyPos + 1

                ' The key repeats cyclically over the text.
                If (KeyPos > KeyItem) Then
                    KeyPos = 1
                End If
            Next
            If (Encrypting = 1) Then
                cipherText = Text
                Return cipherText
            Else
                plainText = Text
                Return plainText
            End If
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function

    Friend Function SimpleCrypt(ByVal plainText As String, ByVal cipherText As String) As String
        Try
            Dim key As String = PASSWORD_KEY
            Dim Text As String
            Dim CypherItem As Integer
            Dim Encrypting As Integer
            Dim KeyChar As Integer
            Dim EnDeCrypt As Integer
            Dim Tmp As String
            Dim KeyPos As Integer
            Dim Multi As Integer
            Dim KeyItem As Integer
            Dim I As Integer
            Dim J As Integer
            Text = ""
            Dim Key_Array(255) As Integer

            If (Len(plainText) > 0) Then
                Encrypting = 1
                Tmp = plainText
            Else
                Tmp = cipherText
            End If

            Multi = 8
            KeyPos = 1
            KeyItem = Len(key)

            For I = 1 To Len(key)
                Key_Array(I) = Asc(Mid(key, I, 1))
            Next

            For J = 1 To Len(Tmp)
                CypherItem = Asc(Mid(Tmp, J, 1))
                KeyChar = Key_Array(KeyPos)
                EnDeCrypt = CypherItem Xor KeyChar Xor Multi Xor CInt(J / 4 Mod 255)
                Text = Text + Chr(EnDeCrypt)
                If (Encrypting = 1) Then
                    Multi = CypherItem
                Else
                    Multi = EnDeCrypt
                End If

                KeyPos = KeyPos + 1

                If (KeyPos > KeyItem) Then
                    KeyPos = 1
                End If
            Next
            If (Encrypting = 1) Then
                cipherText = Text
                Return cipherText
            Else
                plainText = Text
                Return plainText
            End If
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function
    Public Function EncryptData(ByVal value As String) As String
        Return Me.SimpleCrypt(value, "", PASSWORD_KEY)
    End Function

    Public Function DecryptData(ByVal value As String) As String
        Return Me.SimpleCrypt("", value, PASSWORD_KEY)
    End Function

End Class
