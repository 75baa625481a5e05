' Converts the text of Window1.Text1, character by character, into Window1.Text2. Memory1 through
' Memory4 hold the length, the 1-based index, the current character and its replacement. When a
' file named after the character exists under the Translit UTF-8^ASCII folder, that file's
' contents, opened as "ascii", replace the character; otherwise the character is copied unchanged.
Partial Module CodeAlg
Public WithEvents Window10Label10 As runLb
Public Sub Window10Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Window10Label10.Click

    ' The converting flag blocks re-entry, since DoEvents inside the loop can dispatch another
    ' click while a conversion runs.
    If RunProj.isINITIALIZATED = False And Not converting Then
        Dim Sobyt As New PropertysSobyt(Window10Label10.MyObj, e, Nothing, "Click")
        converting = True

        RunProj.GetObjFromUniqName("Window1.Text2").Props.Text = ""
        RunProj.GetObjFromUniqName("Window1.Memory1").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Text").Props.Charslength(RunProj.GetObjFromUniqName("Window1.Text1").Props.Text)
        RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value = 1
        ' For a length of 3, indices 1, 2 and 3 are processed.
        While returnBoolean(ToDouble(RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value) <= ToDouble(RunProj.GetObjFromUniqName("Window1.Memory1").Props.Value))
            Application.DoEvents()

            RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Text").Props.Chars(RunProj.GetObjFromUniqName("Window1.Text1").Props.Text, RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value)
            ' Existfile's answer is compared case-insensitively against "Yes".
            If returnBoolean(UCase(RunProj.GetObjFromUniqName("_Useful objects._Files and paths").Props.Existfile("Explorerpedia\Translit\UTF-8^ASCII\" & RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value & ".ini")) = UCase("Yes")) Then
                RunProj.GetObjFromUniqName("Window1.Memory4").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Files and paths").Props.Openfile("Explorerpedia\Translit\UTF-8^ASCII\" & RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value & ".ini", "ascii")
            Else
                RunProj.GetObjFromUniqName("Window1.Memory4").Props.Value = RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value
            End If
            RunProj.GetObjFromUniqName("Window1.Text2").Props.Text = RunProj.GetObjFromUniqName("Window1.Text2").Props.Text & RunProj.GetObjFromUniqName("Window1.Memory4").Props.Value
            RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value = ToDouble(RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value) + 1
        End While
        ' Clearing the flag lets later clicks convert again.
        converting = False
        Sobyt.Zavershit()
    End If
End Sub

End Module
