' ASCII.Help picks its title and text from the constructor's argument.
Public Class HelpTests

    <Theory>
    <InlineData(True, "帮助", "    输入十进制的ASCII码")>
    <InlineData(False, "Help", "tanslate it yourself")>
    Public Sub LanguageSetsTitleAndText(lan As Boolean, title As String, text As String)
        Using dialog As New ASCII.Help(lan)
            Assert.Equal(title, dialog.Text)
            Assert.StartsWith(text, dialog.Controls("richTextBox1").Text)
        End Using
    End Sub
End Class
