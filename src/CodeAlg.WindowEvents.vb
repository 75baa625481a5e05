' Handles window events for two forms that share one closing scheme, plus one-time setup of the
' first window when it is created. The Disposed handler of a form marked as the main form sets
' proj.isCLOSING and exits the application. Each FormClosing handler then reads that flag: a
' closing project or a main form exits, and any other form is only hidden. The Created handler
' runs only before RunProj is initialized, and it fills Combo box1 from a "; "-separated path list
' that it keeps in Memory5 to Memory8.
Partial Module CodeAlg
Public WithEvents Window10Window10 As runF
Public WithEvents _Useful_objects0_Useful_objects0 As runF

#Region "Window"

#Region "Window1.Window1"

''' <summary>
''' isCLOSING is set before Application.Exit, so FormClosing handlers raised during the exit take
''' the exit branch instead of cancelling.
''' </summary>
Sub Window10Window10_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Window10Window10.Disposed
If DaOrNet(Window10Window10.Props.MainForm) Then
proj.isCLOSING = True
Application.Exit()
End If
End Sub

Sub Window10Window10_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Window10Window10.FormClosing
' ForbidClose is checked first, so it blocks closing even for a main form.
If DaOrNet(Window10Window10.Props.ForbidClose) Then
e.Cancel = True
Exit Sub
End If

' The case-insensitive compare against the translated word decides main-form status; any other
' form cancels the close and is hidden, so the form stays alive.
If UCase(Window10Window10.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
Window10Window10.Hide()
Application.Exit()
Else
e.Cancel = True
Window10Window10.Hide()
End If
End Sub

Sub Window10Text10_KeyPressNado(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Window10Text10.KeyPress
' TextBoxAllow's result becomes Handled, and True suppresses the typed key.
e.Handled = TextBoxAllow(sender, e)
End Sub

Sub Window10Text20_KeyPressNado(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Window10Text20.KeyPress
e.Handled = TextBoxAllow(sender, e)
End Sub


#End Region

#Region "_Useful_objects0._Useful_objects0"

''' <summary>
''' Follows the same rule as Window1's Disposed handler.
''' </summary>
Sub _Useful_objects0_Useful_objects0_DisposedEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Useful_objects0_Useful_objects0.Disposed
If DaOrNet(_Useful_objects0_Useful_objects0.Props.MainForm) Then
proj.isCLOSING = True
Application.Exit()
End If
End Sub

Sub _Useful_objects0_Useful_objects0_FormClosingNado(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles _Useful_objects0_Useful_objects0.FormClosing
' Follows the same order as Window1: ForbidClose, then main-form or closing check.
If DaOrNet(_Useful_objects0_Useful_objects0.Props.ForbidClose) Then
e.Cancel = True
Exit Sub
End If

If UCase(_Useful_objects0_Useful_objects0.Props.MainForm) = UCase(trans("Да", False, False, False, False)) Or proj.isCLOSING Then
_Useful_objects0_Useful_objects0.Hide()
Application.Exit()
Else
e.Cancel = True
_Useful_objects0_Useful_objects0.Hide()
End If
End Sub


#End Region

#End Region

#Region "Window10Created"
Sub Window10Window10_Created(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Window10Window10.Created
' Setup is skipped once RunProj is initialized, so it does not run again.
If RunProj.isINITIALIZATED Then Exit Sub
Dim ObjectSobyt As New PropertysSobyt(Window10Window10.MyObj, e, Nothing, "Created")

' The icon falls back to the literal string "Nothing" when the file is missing.
If returnBoolean(UCase(RunProj.GetObjFromUniqName("_Useful objects._Files and paths").Props.Existfile("Explorerpedia\Icons\translit.ico")) = UCase("Yes")) Then RunProj.GetObjFromUniqName("Window1.Window1").Props.Icon = "Explorerpedia\Icons\translit.ico" Else RunProj.GetObjFromUniqName("Window1.Window1").Props.Icon = "Nothing"
RunProj.GetObjFromUniqName("Window1.Memory5").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Files and paths").Props.Getpaths("Explorerpedia\Translit\ASCII^UTF-8")
RunProj.GetObjFromUniqName("Window1.Memory6").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Text").Props.Splitcount(RunProj.GetObjFromUniqName("Window1.Memory5").Props.Value, "; ")
RunProj.GetObjFromUniqName("Window1.Memory7").Props.Value = 1
' Memory7 counts from 1 up to the Splitcount result in Memory6; for a count of 3, entries 1, 2 and
' 3 are read.
Do While returnBoolean(ToDouble(RunProj.GetObjFromUniqName("Window1.Memory7").Props.Value) <= ToDouble(RunProj.GetObjFromUniqName("Window1.Memory6").Props.Value))
' DoEvents keeps the UI responsive while the list loads.
Application.DoEvents()
RunProj.GetObjFromUniqName("Window1.Memory8").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Text").Props.Split(RunProj.GetObjFromUniqName("Window1.Memory5").Props.Value, "; ", RunProj.GetObjFromUniqName("Window1.Memory7").Props.Value)
RunProj.GetObjFromUniqName("Window1.Combo box1").Props.Itemsadd(RunProj.GetObjFromUniqName("_Useful objects._Files and paths").Props.Getfilename(RunProj.GetObjFromUniqName("Window1.Memory8").Props.Value))
RunProj.GetObjFromUniqName("Window1.Memory7").Props.Value = ToDouble(RunProj.GetObjFromUniqName("Window1.Memory7").Props.Value) + 1
Loop
' Empty items are removed before "Latin" is selected.
RunProj.GetObjFromUniqName("Window1.Combo box1").Props.Itemsremove("")
RunProj.GetObjFromUniqName("Window1.Combo box1").Props.Selecteditem = "Latin"
ObjectSobyt.Zavershit()
End Sub
#End Region

End Module
