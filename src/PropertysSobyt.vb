''' <summary>
''' An event being handled: the object it came from, its arguments and its name. A handler opens
''' it on entry and ends it with Zavershit.
''' </summary>
Public Class PropertysSobyt
    Private Shared ReadOnly opened As New Stack(Of PropertysSobyt)
    Public ReadOnly Obj As Object
    Public ReadOnly Args As EventArgs
    Public ReadOnly Result As Object
    Public ReadOnly Name As String

    Sub New(obj As Object, args As EventArgs, result As Object, name As String)
        Me.Obj = obj
        Me.Args = args
        Me.Result = result
        Me.Name = name
        opened.Push(Me)
    End Sub

    Public Sub Zavershit()
        opened.Pop()
    End Sub
End Class
