<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives ASCII.frmASCII as the program shows it: the entry is typed into txtDigit and the
' buttons are clicked.
Public Class ConverterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance for each test, so every test gets its own form, which
    ''' Dispose releases afterwards.
    ''' </summary>
    Private ReadOnly form As New ASCII.frmASCII()

    Public Sub New()
        ' Showing the form and pumping messages runs its Load handler before any test reads layout
        ' or moves focus.
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Field(name As String) As Control
        ' Looks up the control by Name among the form's direct children only.
        Return form.Controls(name)
    End Function

    ''' <summary>
    ''' For "200", 200 is hex C8, and its binary form is split into two nibbles, 1100:1000. An empty
    ''' entry and "256" leave every field blank.
    ''' </summary>
    <Theory>
    <InlineData("A", "41", "65", "A", "0100:0001")>
    <InlineData("200", "C8", "200", "È", "1100:1000")>
    <InlineData("x4F", "4F", "79", "O", "0100:1111")>
    <InlineData("0", "00", "0", "NUL", "0000:0000")>
    <InlineData(" ", "20", "32", "SPC", "0010:0000")>
    <InlineData("x7F", "7F", "127", "DEL", "0111:1111")>
    <InlineData("x", "78", "120", "x", "0111:1000")>
    <InlineData("x4G", "78", "120", "x4G", "0111:1000")>
    <InlineData("010", "0A", "010", "LF", "0000:1010")>
    <InlineData("", "", "", "", "")>
    <InlineData("256", "", "", "", "")>
    Public Sub EnterConvertsTheEntry(entry As String, hex As String, dec As String, chr As String, binary As String)
        Field("txtDigit").Text = entry
        CType(Field("btnEnter"), Button).PerformClick()
        Assert.Equal({hex, dec, chr, binary},
                     {Field("txtHex").Text, Field("txtDec").Text, Field("txtChar").Text, Field("txtBinary").Text})
    End Sub

    <Fact>
    Public Sub MinClearsTheFieldsAndMinimises()
        Field("txtDigit").Text = "A"
        CType(Field("btnEnter"), Button).PerformClick()
        ' Focus is moved away first, so the check below shows that Min itself returns focus to
        ' txtDigit.
        Field("btnExit").Focus()
        CType(Field("btnMin"), Button).PerformClick()
        For Each name In {"txtDigit", "txtHex", "txtDec", "txtChar", "txtBinary"}
            Assert.Equal("", Field(name).Text)
        Next
        Assert.Same(Field("txtDigit"), form.ActiveControl)
        ' The window manager iconifies the window a moment after the request.
        For i = 1 To 50
            ' Polls for about five seconds at most (50 × 100 ms), pumping messages so the state
            ' change can arrive.
            If form.WindowState = FormWindowState.Minimized Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(FormWindowState.Minimized, form.WindowState)
    End Sub

    <Fact>
    Public Sub FocusedButtonTurnsAquamarine()
        Dim enter = Field("btnEnter"), exitButton = Field("btnExit")
        enter.Focus()
        Assert.Equal(Color.Aquamarine.ToArgb(), enter.BackColor.ToArgb())
        exitButton.Focus()
        Assert.Equal(Color.Aquamarine.ToArgb(), exitButton.BackColor.ToArgb())
        ' Once focus moves to Exit, Enter reverts to RGB 128, 128, 255.
        Assert.Equal(Color.FromArgb(128, 128, 255).ToArgb(), enter.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub LoadPlacesTheTitleRowAndPaintClipsTheForm()
        Dim logo = CType(Field("picLogo"), PictureBox)
        Assert.Equal(New Rectangle(15, 10, 29, 20), logo.Bounds)
        Assert.Equal(New Size(29, 20), logo.Image.Size)
        Assert.Equal(New Point(44, 14), Field("lblHeading").Location)
        ' The title buttons sit relative to the form's width, so their expected positions come
        ' from form.Width.
        Assert.Equal(New Point(form.Width - 39, 8), Field("btnX").Location)
        Assert.Equal(New Point(form.Width - 60, 8), Field("btnMin").Location)
        ' Refresh forces a paint, after which the form's Region must be set.
        form.Refresh()
        Application.DoEvents()
        Assert.NotNull(form.Region)
    End Sub
End Class
