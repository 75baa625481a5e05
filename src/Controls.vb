' The run-time classes behind the objects of a window. Each one carries its wrapper (MyObj) and
' its properties (Props); Load shows it once all its properties are written, RaiseCreate raises
' its Created event.

''' <summary>A window.</summary>
Public Class runF
    Inherits Form
    Public MyObj As Forms
    Public ReadOnly Props As New FormProps(Me)
    Public StatusTemp As String
    Public Shadows Event Created As EventHandler

    Public Shadows Sub Load()
        Props.Load()
    End Sub

    Public Sub RaiseCreate()
        RaiseEvent Created(Me, EventArgs.Empty)
    End Sub

    ' Mono's Application.Exit raises FormClosing again on a window whose FormClosing handler
    ' called it, with no guard, so the handler would call it again without end. That second
    ' FormClosing is skipped, and the window closes as it does on .NET.
    Private closingNow As Boolean

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        If closingNow Then Return
        closingNow = True
        Try
            MyBase.OnFormClosing(e)
        Finally
            closingNow = False
        End Try
    End Sub
End Class

''' <summary>A label.</summary>
Public Class runLb
    Inherits System.Windows.Forms.Label
    Public MyObj As Label
    Public ReadOnly Props As New LabelProps(Me)
    Public Shadows Event Created As EventHandler

    Public Sub Load()
        Props.Load()
    End Sub

    Public Sub RaiseCreate()
        RaiseEvent Created(Me, EventArgs.Empty)
    End Sub
End Class

''' <summary>A text pane.</summary>
Public Class runTb
    Inherits TextBox
    Public MyObj As TextBoks
    Public ReadOnly Props As New TextProps(Me)
    Public Shadows Event Created As EventHandler

    Public Sub Load()
        Props.Load()
    End Sub

    Public Sub RaiseCreate()
        RaiseEvent Created(Me, EventArgs.Empty)
    End Sub
End Class

''' <summary>A combo box.</summary>
Public Class runCb
    Inherits ComboBox
    Public MyObj As ComboBoks
    Public ReadOnly Props As New ComboProps(Me)
    Public Shadows Event Created As EventHandler

    Public Sub Load()
        Props.Load()
    End Sub

    Public Sub RaiseCreate()
        RaiseEvent Created(Me, EventArgs.Empty)
    End Sub
End Class

''' <summary>A memory cell: holds one value and is never shown.</summary>
Public Class runMem
    Inherits Control
    Public MyObj As Memory
    Public ReadOnly Props As New MemoryProps
    Public Shadows Event Created As EventHandler

    Public Sub Load()
        ' A memory cell has nothing to show.
    End Sub

    Public Sub RaiseCreate()
        RaiseEvent Created(Me, EventArgs.Empty)
    End Sub
End Class

''' <summary>A useful object of the "_Useful objects" window (text and file helpers).</summary>
Public Class runP
    Public MyObj As Poleznie
    Public ReadOnly Props As New PoleznieProps
End Class
