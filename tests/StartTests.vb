<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts the program as Sub Main does, without the message loop.
Public Class StartTests
    ''' <summary>
    ''' The tests share the same window members, so the assembly turns off parallel runs to keep one
    ''' test's Start from touching another test's windows.
    ''' </summary>
    <Fact>
    Sub StartShowsTheWindowWithBothHeadersAndPanes()
        Program.Start()

        Assert.True(Window10Window10.Visible)
        Assert.Equal("Translit", Window10Window10.Text)
        ' The window must sit at the origin, 771 wide and 367 high.
        Assert.Equal(New Rectangle(0, 0, 771, 367), Window10Window10.Bounds)
        Assert.Equal("UTF-8 to ASCII", Window10Label10.Text)
        Assert.Equal(Color.FromArgb(0, 175, 234), Window10Label10.BackColor)
        Assert.Equal("ASCII to UTF-8", Window10Label20.Text)
        Assert.Equal(Color.FromArgb(0, 206, 103), Window10Label20.BackColor)
        Assert.Equal("Language:", Window10Label30.Text)
        For Each pane As TextBox In {Window10Text10, Window10Text20}
            Assert.Same(Window10Window10, pane.Parent)
            Assert.True(pane.Multiline)
            Assert.Equal(ScrollBars.Both, pane.ScrollBars)
        Next
        Assert.True(Window10Combo_box10.Visible)
    End Sub

    <Fact>
    Sub StartListsTheLanguagesAndSelectsLatin()
        Program.Start()

        ' The list holds exactly two items in this order, and the first one is selected.
        Assert.Equal({"Latin", "Russian"}, Window10Combo_box10.Items.Cast(Of String)())
        Assert.Equal("Latin", Window10Combo_box10.SelectedItem)
        Assert.Equal("Explorerpedia\Icons\translit.ico", Window10Window10.Props.Icon)
        ' Props.Icon keeps the path text, while Icon only has to be loaded.
        Assert.NotNull(Window10Window10.Icon)
    End Sub
End Class
