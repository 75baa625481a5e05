' Converts the space-separated words in Window1.Text2 into Window1.Text1 one word at a time. Each
' word is replaced by the UTF-8 contents of a file named after it, in the folder for the selected
' Window1.Combo box1 item, or kept as it is when no such file exists. Memory1 to Memory4 hold the
' word count, the 1-based index, the current word and its replacement. MySplitStruct groups arrays
' of split strings, texts and indexes, and each constructor fills a different set of them.
Partial Module CodeAlg
	Public WithEvents Window10Label20 As runLb
	' True while a header's click converts; a click that Application.DoEvents lets in meanwhile,
	' on either header, is ignored, as both use the same panes and memory cells.
	Public converting As Boolean

	Public Sub Window10Label20_Click(sender As Object, e As System.EventArgs) Handles Window10Label20.Click
		' Nothing happens while the project is initializing or a conversion is already running.
		If RunProj.isINITIALIZATED Or converting Then
		Else
			' Sobyt is finished by Zavershit only after the loop ends.
			Dim Sobyt As New PropertysSobyt(Window10Label20.MyObj, e, Nothing, "Click")
			converting = True
			RunProj.GetObjFromUniqName("Window1.Text1").Props.Text = "" 'Обновляем экран
			RunProj.GetObjFromUniqName("Window1.Memory1").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Text").Props.Splitcount(RunProj.GetObjFromUniqName("Window1.Text2").Props.Text, " ")
			' The index runs from 1 up to Memory1, so "ab cd" gives two passes, for words 1 and 2.
			RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value = 1 'счётчик символов
			While peremens.returnBoolean(peremens.ToDouble(RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value) <= peremens.ToDouble(RunProj.GetObjFromUniqName("Window1.Memory1").Props.Value))
				Application.DoEvents()
				RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Text").Props.Split(RunProj.GetObjFromUniqName("Window1.Text2").Props.Text, " ", RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value)
				' Existfile returns text, so "yes" in any case counts as found.
				If peremens.returnBoolean(UCase(RunProj.GetObjFromUniqName("_Useful objects._Files and paths").Props.Existfile("Explorerpedia\Translit\ASCII^UTF-8\" & RunProj.GetObjFromUniqName("Window1.Combo box1").Props.Selecteditem & "\" & RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value & ".txt")) = UCase("Yes")) Then
					RunProj.GetObjFromUniqName("Window1.Memory4").Props.Value = RunProj.GetObjFromUniqName("_Useful objects._Files and paths").Props.Openfile("Explorerpedia\Translit\ASCII^UTF-8\" & RunProj.GetObjFromUniqName("Window1.Combo box1").Props.Selecteditem & "\" & RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value & ".txt", "UTF-8")
				Else
					RunProj.GetObjFromUniqName("Window1.Memory4").Props.Value = RunProj.GetObjFromUniqName("Window1.Memory3").Props.Value
				End If
				' Pieces are joined with no separator, so the spaces dropped by the split do not
				' reappear.
				RunProj.GetObjFromUniqName("Window1.Text1").Props.Text = RunProj.GetObjFromUniqName("Window1.Text1").Props.Text & RunProj.GetObjFromUniqName("Window1.Memory4").Props.Value 'Дописываем строку
				' Memory values are untyped, so they are converted to Double before adding.
				RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value = peremens.ToDouble(RunProj.GetObjFromUniqName("Window1.Memory2").Props.Value) + 1 ' Шаг цикла 
			End While
			converting = False
			Sobyt.Zavershit()
		End If
	End Sub
End Module

Public Structure MySplitStruct
	Dim splity() As String
	Dim texty() As String
	Dim indexy() As Integer
	Sub New(splits As String(), texts() As String)
		Me.splity = splits
		Me.texty = texts
	End Sub
	''' <summary>
	''' The Boolean is never read; it only selects this overload, which leaves splity unset and sets
	''' indexy to a single 0.
	''' </summary>
	Sub New(nennuzhnaya_peremennaya As Boolean, ParamArray texts() As String)
		Me.texty = texts
		ReDim Me.indexy(0)
		Me.indexy(0) = 0
	End Sub
	Sub New(splits As String(), texts() As String, indexs As Integer())
		Me.splity = splits
		Me.texty = texts
		Me.indexy = indexs
	End Sub
	''' <summary>
	''' A single text becomes one-element arrays, with split "0" and index 0.
	''' </summary>
	Sub New(texts As String)
		ReDim Me.splity(0)
		Me.splity(0) = "0"
		ReDim Me.texty(0)
		Me.texty(0) = texts
		ReDim Me.indexy(0)
		Me.indexy(0) = 0
	End Sub
End Structure
