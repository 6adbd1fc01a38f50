Imports Xunit

Public Class Form1Tests

    ' Fills one box of the window (suffix "" for the Encryptor, "2" for the Decryptor), clicks its button and reads its Result.
    Private Shared Function ClickBox(buttonName As String, suffix As String, text As String, key As String) As String
        Using form As New Form1()
            form.Show()
            form.Controls.Find("tbText" & suffix, True)(0).Text = text
            form.Controls.Find("tbKey" & suffix, True)(0).Text = key
            CType(form.Controls.Find(buttonName, True)(0), Button).PerformClick()
            Return form.Controls.Find("tbResult" & suffix, True)(0).Text
        End Using
    End Function

    <Fact>
    Public Sub EncryptShiftsEachCodeByKeyLengthLessTen()
        ' Key length 3 moves each code by -7: H 72 -> A 65, e 101 -> ^ 94, l 108 -> e 101, o 111 -> h 104.
        Assert.Equal("A^eeh", ClickBox("btnGenerateEnc", "", "Hello", "abc"))
    End Sub

    <Fact>
    Public Sub DecryptWithTheSameKeyGivesBackTheText()
        Assert.Equal("Hello", ClickBox("btnGenerateDec", "2", "A^eeh", "abc"))
    End Sub

    <Theory>
    <InlineData("Zażółć", "abc")>
    <InlineData("ÿ�", "abcdefghijklmn")>
    Public Sub DecryptGivesBackAnyTextEncryptedWithTheSameKey(text As String, key As String)
        Assert.Equal(text, ClickBox("btnGenerateDec", "2", ClickBox("btnGenerateEnc", "", text, key), key))
    End Sub

    <Fact>
    Public Sub EmptyTextGivesEmptyResult()
        Assert.Equal("", ClickBox("btnGenerateEnc", "", "", "abc"))
    End Sub
End Class
