''' <summary>
''' Encrypts by shifting every UTF-16 character of tbText by tbKey's length minus 10 into tbResult,
''' and decrypts tbText2 into tbResult2 by shifting back by tbKey2's length minus 10. Only the key
''' lengths matter, so equal-length keys restore the text.
''' </summary>
Public Class Form1

    Private Sub btnGenerateEnc_Click(sender As Object, e As EventArgs) Handles btnGenerateEnc.Click
        Dim temp As String
        Dim result_encrypt As String
        Dim plain_text As String
        Dim len_plain_text, len_key As Integer

        plain_text = tbText.Text
        len_plain_text = Len(tbText.Text)
        len_key = Len(tbKey.Text)
        result_encrypt = ""

        For i As Integer = 1 To len_plain_text Step 1
            temp = Mid(plain_text, i, 1)
            temp = AscW(temp)
            ' The mask wraps the sum into 0–65535 for ChrW: with a 3-character key, 'A' (65)
            ' becomes 58 ':', and code 5 wraps to 65534.
            temp = (temp + len_key - 10) And &HFFFF
            temp = ChrW(temp)

            result_encrypt = result_encrypt + temp
        Next i

        tbResult.Text = result_encrypt

    End Sub

    Private Sub btnGenerateDec_Click(sender As Object, e As EventArgs) Handles btnGenerateDec.Click
        Dim temp As String
        Dim result_decrypt As String
        Dim cipher_text As String
        Dim len_cipher_text, len_key As Integer

        cipher_text = tbText2.Text
        len_cipher_text = Len(tbText2.Text)
        len_key = Len(tbKey2.Text)
        result_decrypt = ""

        For i As Integer = 1 To len_cipher_text Step 1
            temp = Mid(cipher_text, i, 1)
            temp = AscW(temp)
            ' Undoes the shift with the same wrap, so 58 with a 3-character key returns to 65.
            temp = (temp - len_key + 10) And &HFFFF
            temp = ChrW(temp)

            result_decrypt = result_decrypt + temp
        Next i

        tbResult2.Text = result_decrypt
    End Sub
End Class
