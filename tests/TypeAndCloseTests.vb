''' <summary>
''' Drives the started program by passing keystrokes straight to a pane's window procedure and by
''' closing windows. It then checks that text lands in the right pane and that closing a window is
''' refused, hides it, or ends the program.
''' </summary>
Public Class TypeAndCloseTests
    ' A key as the system hands it to a pane: a WM_CHAR message.
    Private Shared Sub Type(pane As TextBox, key As Char)
        Dim m = Message.Create(pane.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)
        ' WndProc is protected, so it is found by reflection as a non-public instance method.
        GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pane, {m})
    End Sub

    <Fact>
    Sub AKeyTypedIntoEitherPaneGoesIn()
        Program.Start()

        Type(Window10Text10, "a"c)
        Type(Window10Text20, "b"c)

        Assert.Equal("a", Window10Text10.Text)
        Assert.Equal("b", Window10Text20.Text)
    End Sub

    <Fact>
    Sub AWindowThatForbidsClosingStaysOpen()
        Program.Start()
        ' ForbidClose is set as the string "Yes", not as a Boolean.
        Window10Window10.Props.ForbidClose = "Yes"

        Window10Window10.Close()

        Assert.True(Window10Window10.Visible)
        Assert.False(Window10Window10.IsDisposed)
    End Sub

    <Fact>
    Sub AWindowThatIsNotTheMainOneOnlyHides()
        Program.Start()
        _Useful_objects0_Useful_objects0.Show()

        _Useful_objects0_Useful_objects0.Close()

        Assert.False(_Useful_objects0_Useful_objects0.Visible)
        Assert.False(_Useful_objects0_Useful_objects0.IsDisposed)
        Assert.True(Window10Window10.Visible)
    End Sub

    <Fact>
    Sub ClosingTheMainWindowEndsTheProgram()
        Program.Start()

        Window10Window10.Close()

        Assert.True(Window10Window10.IsDisposed)
        ' Closing the main window disposes it and sets proj.isCLOSING.
        Assert.True(proj.isCLOSING)
    End Sub
End Class
