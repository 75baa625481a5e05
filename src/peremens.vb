''' <summary>
''' Conversions of the values that the objects' properties hold, and the helpers that Initial and
''' the handlers call.
''' </summary>
Module peremens
    Function returnBoolean(value As Object) As Boolean
        Return CBool(value)
    End Function

    ''' <summary>The number a value holds; 0 where it holds none (an empty cell).</summary>
    Function ToDouble(value As Object) As Double
        Dim number As Double
        Double.TryParse(CStr(value), number)
        Return number
    End Function

    ''' <summary>True where a value says yes, in English or in Russian.</summary>
    Function DaOrNet(value As Object) As Boolean
        Return UCase(trans(CStr(value), False, False, False, False)) = UCase(trans("Да", False, False, False, False))
    End Function

    ''' <summary>A value written by the designer, in the words the program works with.</summary>
    Function perevesti(value As String, flag As Boolean) As String
        Return trans(value, False, False, False, False)
    End Function

    ''' <summary>
    ''' Turns the Russian words of the values into the English ones that the program works with
    ''' ("Да" gives "Yes", "Нет" gives "No"); any other text stays as it is. The flags change
    ''' nothing in this program.
    ''' </summary>
    Function trans(text As String, flag1 As Boolean, flag2 As Boolean, flag3 As Boolean, flag4 As Boolean) As String
        Select Case text
            Case "Да" : Return "Yes"
            Case "Нет" : Return "No"
        End Select
        Return text
    End Function

    ''' <summary>True to discard the key: "All" in the pane's AllowInput lets every key in, any other value none.</summary>
    Function TextBoxAllow(sender As Object, e As KeyPressEventArgs) As Boolean
        Return UCase(sender.Props.AllowInput) <> UCase("All")
    End Function

    ''' <summary>Adds one slot at the end of the windows' list. Initial passes 0 for both numbers.</summary>
    Sub ReDims(ByRef f() As Forms, dimension As Integer, extra As Integer)
        ReDim Preserve f(If(f Is Nothing, 0, f.Length))
    End Sub

    ''' <summary>Adds one slot at the end of a window's objects. Initial passes 0 for both numbers.</summary>
    Sub ReDimsO(ByRef objs() As ObjWrapper, dimension As Integer, extra As Integer)
        ReDim Preserve objs(If(objs Is Nothing, 0, objs.Length))
    End Sub

    ''' <summary>A path written with backslashes, relative to the program's folder, as this platform takes it.</summary>
    Function FullPath(path As String) As String
        Return IO.Path.Combine(RunProj.pPath, path.Replace("\"c, IO.Path.DirectorySeparatorChar))
    End Function

    ''' <summary>A colour written as "R; G; B;" or by name; "Sys" is the system's own.</summary>
    Function ToColor(value As String) As Color
        If UCase(value) = "SYS" Then Return Color.Empty
        If value.Contains(";") Then
            Dim parts = value.Split(";"c)
            Return Color.FromArgb(CInt(parts(0)), CInt(parts(1)), CInt(parts(2)))
        End If
        Return Color.FromName(value)
    End Function
End Module
