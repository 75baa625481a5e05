' Clicks on the headers, raised on the labels as a mouse click raises them.
Public Class ConvertTests
    Private Shared Sub Click(header As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(header, {EventArgs.Empty})
    End Sub

    <Fact>
    Sub Utf8ToAsciiSpellsEachLetterAndKeepsTheRest()
        Program.Start()
        Window10Text10.Text = "привет, 7"

        Click(Window10Label10)

        Assert.Equal("privet, 7", Window10Text20.Text)

        ' A click on the other header, taken in while the text is converted, leaves both panes be.
        Window10Window10.BeginInvoke(New MethodInvoker(Sub() Click(Window10Label20)))
        Click(Window10Label10)

        Assert.Equal("привет, 7", Window10Text10.Text)
        Assert.Equal("privet, 7", Window10Text20.Text)
    End Sub

    <Fact>
    Sub AsciiToUtf8ReadsEachPieceInTheSelectedLanguage()
        Program.Start()
        Window10Combo_box10.SelectedItem = "Russian"
        Window10Text20.Text = "p r i v e t 7"

        Click(Window10Label20)

        Assert.Equal("привет7", Window10Text10.Text)

        Window10Combo_box10.SelectedItem = "Latin"
        Window10Text20.Text = "e' e Hello"

        Click(Window10Label20)

        Assert.Equal("éeHello", Window10Text10.Text)

        ' The same header clicked again while the text is converted.
        Window10Window10.BeginInvoke(New MethodInvoker(Sub() Click(Window10Label20)))
        Click(Window10Label20)

        Assert.Equal("éeHello", Window10Text10.Text)
    End Sub

    <Fact>
    Sub AnEmptyPaneGivesAnEmptyResult()
        Program.Start()
        Window10Text20.Text = "old"

        Click(Window10Label10)

        Assert.Equal("", Window10Text20.Text)

        Window10Text10.Text = "old"

        Click(Window10Label20)

        Assert.Equal("", Window10Text10.Text)
    End Sub
End Class
