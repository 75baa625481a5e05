''' <summary>
''' The running project: its windows, its folders, its start-up and closing flags, and the
''' lookup of every object by its unique name ("Window1.Text1", "_Useful objects._Text").
''' </summary>
Public Class Project
    ''' <summary>True once the program has begun to end; every window then really closes.</summary>
    Public isCLOSING As Boolean
    ''' <summary>True while Initial builds the objects; handlers do nothing meanwhile.</summary>
    Public isINITIALIZATED As Boolean
    ''' <summary>The program's folder, ending in a separator.</summary>
    Public pPath As String
    Public iPathShort As String
    Public iPath As String
    ''' <summary>The wrappers of the windows, in the order Initial adds them.</summary>
    Public f() As Forms

    Private objects As New Dictionary(Of String, Object)

    ''' <summary>Collects every object of every window under "window name.object name".</summary>
    Public Sub GetAllObjects()
        objects.Clear()
        For Each form As Forms In f
            For Each o As ObjWrapper In form.MyObjs
                objects(form.obj.Props.Name & "." & o.obj.Props.Name) = o.obj
            Next
        Next
    End Sub

    Public Function GetObjFromUniqName(name As String) As Object
        Return objects(name)
    End Function
End Class
