Partial Module CodeAlg

    ''' <summary>
    ''' Builds the whole start-up state in fixed phases: create each object and its wrapper,
    ''' register it, attach the visible controls, set properties, call Load on every Window1 object,
    ''' collect all objects, then raise create events. Each phase reads what the earlier phases
    ''' wrote, so move whole phases rather than single lines.
    ''' </summary>
    Sub Initial()
        ' The flag stays True through every property write and every Load call. It is cleared only
        ' just before the first RaiseCreate, so code run by Load sees True and create handlers see
        ' False.
        RunProj.isINITIALIZATED = True
        RunProj.iPathShort = "Рисунки\"
        ' pPath must already be set before Initial runs, and it must end in a backslash, because
        ' the two parts are joined with nothing in between. iPathShort has to be assigned first,
        ' as it is on the line above.
        RunProj.iPath = RunProj.pPath & RunProj.iPathShort        'путь к рисункам
        ' Each object follows the same five steps: create the wrapper, give it proj, link it back
        ' to its control through obj, record the identifier in VBname, then point MyObj.MyForm at
        ' the owning form's wrapper.
        Window10Window10.MyObj = New Forms(True, False, True, False)
        ' proj is only read here, never assigned, so it must hold its value before Initial runs.
        Window10Window10.MyObj.proj = proj
        Window10Window10.MyObj.obj = Window10Window10
        ' VBname is a plain string, so renaming the variable does not change it. The literal has
        ' to be edited by hand to keep matching the identifier. For the form, "Window1" used as
        ' both the window name and the object name gives Window10Window10.
        Window10Window10.MyObj.VBname = "Window10Window10"
        ' A form's wrapper points at itself as its own form. It is then added as the first member
        ' of its own MyObjs list.
        Window10Window10.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ' The write targets RunProj.f.Length - 1 as it stands just after ReDims. Any change to
        ' RunProj.f between these two lines changes which slot receives the form.
        ReDims(RunProj.f, 0, 0)
        ' The slot is computed from Length after ReDims, not fixed. Window1's position in
        ' RunProj.f therefore depends on how many entries RunProj.f held when Initial started, and
        ' _Useful objects lands one slot after it.
        RunProj.f(RunProj.f.Length - 1) = Window10Window10.MyObj
        ' The same pairing holds for every ReDimsO below: each one is followed at once by a write
        ' to index Length - 1, so the two lines must stay together.
        ReDimsO(Window10Window10.MyObj.MyForm.MyObjs, 0, 0)
        ' Window1's MyObjs fills in the order the blocks below appear. The form is at index 0,
        ' Text1 at 1, Text2 at 2, Memory1 to Memory9 at 3 to 11, Label1 at 12, Label2 at 13, Combo
        ' box1 at 14, Memory10 to Memory15 at 15 to 20, and Label3 at 21. Moving a block moves its
        ' index.
        Window10Window10.MyObj.MyForm.MyObjs(Window10Window10.MyObj.MyForm.MyObjs.Length - 1) = Window10Window10.MyObj

        ' From here on, every Window1 object's MyForm is the Window1 wrapper. Each ReDimsO below
        ' adds to the list reached through that object's own MyForm.
        Window10Text10.MyObj = New TextBoks(True, True, False)
        ' The same proj value is handed to every wrapper in this routine, thirty-three in all.
        ' Twenty-two go to Window1 and its children, and eleven go to _Useful objects and its
        ' items.
        Window10Text10.MyObj.proj = proj
        Window10Text10.MyObj.obj = Window10Text10
        Window10Text10.MyObj.VBname = "Window10Text10"
        ' VBname repeats the variable's identifier character for character. Identifiers join the
        ' window name, "0", the object name with spaces turned into underscores, and "0". For
        ' example, "Window1" and "Combo box1" give Window10Combo_box10, and "Memory10" gives
        ' Window10Memory100, not Memory100.
        Window10Text10.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ' Text1 takes index 1, right after the form. The array is reached through Text1's own
        ' MyForm, which is the Window1 wrapper, so this grows the list the form's block started.
        ReDimsO(Window10Text10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Text10.MyObj.MyForm.MyObjs(Window10Text10.MyObj.MyForm.MyObjs.Length - 1) = Window10Text10.MyObj

        ' Text2's block differs from Text1's only in the variable and the VBname string, and Text2
        ' takes index 2. All of its layout differences come later, in the property phase.
        Window10Text20.MyObj = New TextBoks(True, True, False)
        Window10Text20.MyObj.proj = proj
        Window10Text20.MyObj.obj = Window10Text20
        ' "Window1", "0", "Text2" and "0" join to give Window10Text20. The object's own digit
        ' comes before the trailing 0, which is why every child identifier ends in a number
        ' followed by 0.
        Window10Text20.MyObj.VBname = "Window10Text20"
        Window10Text20.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Text20.MyObj.MyForm.MyObjs, 0, 0)
        Window10Text20.MyObj.MyForm.MyObjs(Window10Text20.MyObj.MyForm.MyObjs.Length - 1) = Window10Text20.MyObj

        ' Fifteen Memory objects are created in two runs, split by Label1, Label2 and Combo box1.
        ' This same order is repeated in BringToFront, Load and RaiseCreate.
        Window10Memory10.MyObj = New Memory(True, True, False)
        ' Memory wrappers take the same three-argument constructor list (True, True, False) as
        ' TextBoks, Label and ComboBoks. Only the two Forms wrappers use the four-argument list.
        Window10Memory10.MyObj.proj = proj
        Window10Memory10.MyObj.obj = Window10Memory10
        Window10Memory10.MyObj.VBname = "Window10Memory10"
        ' Like the two text panes, Memory1 is linked to the Window1 wrapper and not to itself.
        ' Only the two form wrappers point MyForm at themselves.
        Window10Memory10.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ' In this first run, Memory1 through Memory9 fill indices 3 to 11 in numeric order, so
        ' each one's index is its Memory number plus 2. For example, Memory5 is at 7.
        ReDimsO(Window10Memory10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory10.MyObj.MyForm.MyObjs(Window10Memory10.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory10.MyObj

        ' Memory2's block has the same shape as Memory1's. Later the two differ only in Name and
        ' position: Memory2 is placed at X 8, Y 8.
        Window10Memory20.MyObj = New Memory(True, True, False)
        Window10Memory20.MyObj.proj = proj
        Window10Memory20.MyObj.obj = Window10Memory20
        Window10Memory20.MyObj.VBname = "Window10Memory20"
        Window10Memory20.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory20.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory20.MyObj.MyForm.MyObjs(Window10Memory20.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory20.MyObj

        Window10Memory30.MyObj = New Memory(True, True, False)
        Window10Memory30.MyObj.proj = proj
        Window10Memory30.MyObj.obj = Window10Memory30
        Window10Memory30.MyObj.VBname = "Window10Memory30"
        Window10Memory30.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory30.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory30.MyObj.MyForm.MyObjs(Window10Memory30.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory30.MyObj

        ' Memory4 is the first Memory object whose Y does not equal its X. It is placed at X 16
        ' but stays at Y 12.
        Window10Memory40.MyObj = New Memory(True, True, False)
        Window10Memory40.MyObj.proj = proj
        Window10Memory40.MyObj.obj = Window10Memory40
        Window10Memory40.MyObj.VBname = "Window10Memory40"
        Window10Memory40.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory40.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory40.MyObj.MyForm.MyObjs(Window10Memory40.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory40.MyObj

        Window10Memory50.MyObj = New Memory(True, True, False)
        Window10Memory50.MyObj.proj = proj
        Window10Memory50.MyObj.obj = Window10Memory50
        Window10Memory50.MyObj.VBname = "Window10Memory50"
        Window10Memory50.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory50.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory50.MyObj.MyForm.MyObjs(Window10Memory50.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory50.MyObj

        Window10Memory60.MyObj = New Memory(True, True, False)
        Window10Memory60.MyObj.proj = proj
        Window10Memory60.MyObj.obj = Window10Memory60
        Window10Memory60.MyObj.VBname = "Window10Memory60"
        Window10Memory60.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory60.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory60.MyObj.MyForm.MyObjs(Window10Memory60.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory60.MyObj

        Window10Memory70.MyObj = New Memory(True, True, False)
        Window10Memory70.MyObj.proj = proj
        Window10Memory70.MyObj.obj = Window10Memory70
        Window10Memory70.MyObj.VBname = "Window10Memory70"
        Window10Memory70.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory70.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory70.MyObj.MyForm.MyObjs(Window10Memory70.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory70.MyObj

        Window10Memory80.MyObj = New Memory(True, True, False)
        Window10Memory80.MyObj.proj = proj
        Window10Memory80.MyObj.obj = Window10Memory80
        Window10Memory80.MyObj.VBname = "Window10Memory80"
        Window10Memory80.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory80.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory80.MyObj.MyForm.MyObjs(Window10Memory80.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory80.MyObj

        ' Memory9 is the last of the first run, at index 11. Index 12 goes to Label1, which breaks
        ' the run of Memory objects.
        Window10Memory90.MyObj = New Memory(True, True, False)
        Window10Memory90.MyObj.proj = proj
        Window10Memory90.MyObj.obj = Window10Memory90
        Window10Memory90.MyObj.VBname = "Window10Memory90"
        Window10Memory90.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory90.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory90.MyObj.MyForm.MyObjs(Window10Memory90.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory90.MyObj

        ' Label1 takes index 12 in MyObjs. Unlike the Memory objects, it is also added to
        ' Window1's Controls in the next phase.
        Window10Label10.MyObj = New Label(True, True, False)
        Window10Label10.MyObj.proj = proj
        Window10Label10.MyObj.obj = Window10Label10
        Window10Label10.MyObj.VBname = "Window10Label10"
        Window10Label10.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Label10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Label10.MyObj.MyForm.MyObjs(Window10Label10.MyObj.MyForm.MyObjs.Length - 1) = Window10Label10.MyObj

        ' Label2 takes index 13 and uses the same constructor arguments as Label1. Its block and
        ' Label1's differ only in the variable and the VBname string.
        Window10Label20.MyObj = New Label(True, True, False)
        Window10Label20.MyObj.proj = proj
        Window10Label20.MyObj.obj = Window10Label20
        Window10Label20.MyObj.VBname = "Window10Label20"
        Window10Label20.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Label20.MyObj.MyForm.MyObjs, 0, 0)
        Window10Label20.MyObj.MyForm.MyObjs(Window10Label20.MyObj.MyForm.MyObjs.Length - 1) = Window10Label20.MyObj

        ' The combo box takes index 14, between the two Memory runs. After it, Memory numbering
        ' resumes at 10 and not at 1.
        Window10Combo_box10.MyObj = New ComboBoks(True, True, False)
        Window10Combo_box10.MyObj.proj = proj
        Window10Combo_box10.MyObj.obj = Window10Combo_box10
        Window10Combo_box10.MyObj.VBname = "Window10Combo_box10"
        Window10Combo_box10.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Combo_box10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Combo_box10.MyObj.MyForm.MyObjs(Window10Combo_box10.MyObj.MyForm.MyObjs.Length - 1) = Window10Combo_box10.MyObj

        ' Memory10 opens the second run at index 15. In this run each index is the Memory number
        ' plus 5, so Memory15 ends at index 20.
        Window10Memory100.MyObj = New Memory(True, True, False)
        Window10Memory100.MyObj.proj = proj
        Window10Memory100.MyObj.obj = Window10Memory100
        Window10Memory100.MyObj.VBname = "Window10Memory100"
        Window10Memory100.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory100.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory100.MyObj.MyForm.MyObjs(Window10Memory100.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory100.MyObj

        Window10Memory110.MyObj = New Memory(True, True, False)
        Window10Memory110.MyObj.proj = proj
        Window10Memory110.MyObj.obj = Window10Memory110
        Window10Memory110.MyObj.VBname = "Window10Memory110"
        Window10Memory110.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory110.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory110.MyObj.MyForm.MyObjs(Window10Memory110.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory110.MyObj

        Window10Memory120.MyObj = New Memory(True, True, False)
        Window10Memory120.MyObj.proj = proj
        Window10Memory120.MyObj.obj = Window10Memory120
        Window10Memory120.MyObj.VBname = "Window10Memory120"
        Window10Memory120.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory120.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory120.MyObj.MyForm.MyObjs(Window10Memory120.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory120.MyObj

        Window10Memory130.MyObj = New Memory(True, True, False)
        Window10Memory130.MyObj.proj = proj
        Window10Memory130.MyObj.obj = Window10Memory130
        Window10Memory130.MyObj.VBname = "Window10Memory130"
        Window10Memory130.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory130.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory130.MyObj.MyForm.MyObjs(Window10Memory130.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory130.MyObj

        Window10Memory140.MyObj = New Memory(True, True, False)
        Window10Memory140.MyObj.proj = proj
        Window10Memory140.MyObj.obj = Window10Memory140
        Window10Memory140.MyObj.VBname = "Window10Memory140"
        Window10Memory140.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory140.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory140.MyObj.MyForm.MyObjs(Window10Memory140.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory140.MyObj

        ' Memory15 at index 20 is the last Memory object. Only Label3 comes after it in Window1's
        ' list.
        Window10Memory150.MyObj = New Memory(True, True, False)
        Window10Memory150.MyObj.proj = proj
        Window10Memory150.MyObj.obj = Window10Memory150
        Window10Memory150.MyObj.VBname = "Window10Memory150"
        Window10Memory150.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Memory150.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory150.MyObj.MyForm.MyObjs(Window10Memory150.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory150.MyObj

        ' Label3 is the last Window1 child, at index 21. It is also last among the children in the
        ' Controls.Add, BringToFront, Load and RaiseCreate sequences below.
        Window10Label30.MyObj = New Label(True, True, False)
        Window10Label30.MyObj.proj = proj
        Window10Label30.MyObj.obj = Window10Label30
        Window10Label30.MyObj.VBname = "Window10Label30"
        Window10Label30.MyObj.MyObj.MyForm = Window10Window10.MyObj

        ReDimsO(Window10Label30.MyObj.MyForm.MyObjs, 0, 0)
        Window10Label30.MyObj.MyForm.MyObjs(Window10Label30.MyObj.MyForm.MyObjs.Length - 1) = Window10Label30.MyObj

        ' The second form's wrapper also points at itself. It is appended to RunProj.f after
        ' Window1, so Window1 keeps the earlier slot.
        _Useful_objects0_Useful_objects0.MyObj = New Forms(True, False, True, False)
        _Useful_objects0_Useful_objects0.MyObj.proj = proj
        _Useful_objects0_Useful_objects0.MyObj.obj = _Useful_objects0_Useful_objects0
        ' "_Useful objects", used as both window and object name with its space turned into an
        ' underscore, gives "_Useful_objects" + "0" + "_Useful_objects" + "0". That is the
        ' identifier written here.
        _Useful_objects0_Useful_objects0.MyObj.VBname = "_Useful_objects0_Useful_objects0"
        ' From here on, the items' MyForm points at this wrapper. Their ReDimsO calls therefore
        ' grow this form's MyObjs and not Window1's.
        _Useful_objects0_Useful_objects0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ' Window1 is already in RunProj.f at this point, so this ReDims makes room for a second
        ' form after it.
        ReDims(RunProj.f, 0, 0)
        RunProj.f(RunProj.f.Length - 1) = _Useful_objects0_Useful_objects0.MyObj
        ' The form takes the first slot of its own list, and its ten items follow at indices 1 to
        ' 10. That gives eleven entries when the block ends.
        ReDimsO(_Useful_objects0_Useful_objects0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Useful_objects0.MyObj.MyForm.MyObjs(_Useful_objects0_Useful_objects0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Useful_objects0.MyObj

        ' Each Poleznie gets its display name as the constructor argument. The same string is
        ' assigned again to Props.Name further down, so change both together.
        _Useful_objects0_Screen0.MyObj = New Poleznie("_Screen")
        ' Poleznie wrappers still get proj, obj, VBname and MyForm, exactly like the Window1
        ' objects. Only the constructor differs: it takes the display name instead of the Boolean
        ' arguments.
        _Useful_objects0_Screen0.MyObj.proj = proj
        _Useful_objects0_Screen0.MyObj.obj = _Useful_objects0_Screen0
        _Useful_objects0_Screen0.MyObj.VBname = "_Useful_objects0_Screen0"
        ' MyForm here is the _Useful objects wrapper, not Window1's. That keeps these ten items
        ' out of Window1's MyObjs.
        _Useful_objects0_Screen0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Screen0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Screen0.MyObj.MyForm.MyObjs(_Useful_objects0_Screen0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Screen0.MyObj

        ' Tracing the naming rule: the window "_Useful objects" becomes "_Useful_objects", then
        ' "0" is added. Next comes "_Files and paths" with both of its spaces replaced, then a
        ' final "0", giving _Useful_objects0_Files_and_paths0.
        _Useful_objects0_Files_and_paths0.MyObj = New Poleznie("_Files and paths")
        _Useful_objects0_Files_and_paths0.MyObj.proj = proj
        _Useful_objects0_Files_and_paths0.MyObj.obj = _Useful_objects0_Files_and_paths0
        _Useful_objects0_Files_and_paths0.MyObj.VBname = "_Useful_objects0_Files_and_paths0"
        _Useful_objects0_Files_and_paths0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Files_and_paths0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Files_and_paths0.MyObj.MyForm.MyObjs(_Useful_objects0_Files_and_paths0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Files_and_paths0.MyObj

        ' _Interrupts takes index 3 in the second form's list, after _Screen at 1 and _Files and
        ' paths at 2.
        _Useful_objects0_Interrupts0.MyObj = New Poleznie("_Interrupts")
        _Useful_objects0_Interrupts0.MyObj.proj = proj
        _Useful_objects0_Interrupts0.MyObj.obj = _Useful_objects0_Interrupts0
        _Useful_objects0_Interrupts0.MyObj.VBname = "_Useful_objects0_Interrupts0"
        _Useful_objects0_Interrupts0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Interrupts0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Interrupts0.MyObj.MyForm.MyObjs(_Useful_objects0_Interrupts0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Interrupts0.MyObj

        _Useful_objects0_System0.MyObj = New Poleznie("_System")
        _Useful_objects0_System0.MyObj.proj = proj
        _Useful_objects0_System0.MyObj.obj = _Useful_objects0_System0
        _Useful_objects0_System0.MyObj.VBname = "_Useful_objects0_System0"
        _Useful_objects0_System0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_System0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_System0.MyObj.MyForm.MyObjs(_Useful_objects0_System0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_System0.MyObj

        _Useful_objects0_Registry0.MyObj = New Poleznie("_Registry")
        _Useful_objects0_Registry0.MyObj.proj = proj
        _Useful_objects0_Registry0.MyObj.obj = _Useful_objects0_Registry0
        _Useful_objects0_Registry0.MyObj.VBname = "_Useful_objects0_Registry0"
        _Useful_objects0_Registry0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Registry0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Registry0.MyObj.MyForm.MyObjs(_Useful_objects0_Registry0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Registry0.MyObj

        ' "_Call event" has one space, so its identifier and VBname read
        ' _Useful_objects0_Call_event0. The display name keeps the space, both in the constructor
        ' and in Props.Name below.
        _Useful_objects0_Call_event0.MyObj = New Poleznie("_Call event")
        _Useful_objects0_Call_event0.MyObj.proj = proj
        _Useful_objects0_Call_event0.MyObj.obj = _Useful_objects0_Call_event0
        _Useful_objects0_Call_event0.MyObj.VBname = "_Useful_objects0_Call_event0"
        _Useful_objects0_Call_event0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Call_event0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Call_event0.MyObj.MyForm.MyObjs(_Useful_objects0_Call_event0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Call_event0.MyObj

        _Useful_objects0_Text0.MyObj = New Poleznie("_Text")
        _Useful_objects0_Text0.MyObj.proj = proj
        _Useful_objects0_Text0.MyObj.obj = _Useful_objects0_Text0
        _Useful_objects0_Text0.MyObj.VBname = "_Useful_objects0_Text0"
        _Useful_objects0_Text0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Text0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Text0.MyObj.MyForm.MyObjs(_Useful_objects0_Text0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Text0.MyObj

        ' "_Show messange" is spelled the same way in the constructor, in this VBname and in
        ' Props.Name further down. The three must keep matching letter for letter.
        _Useful_objects0_Show_messange0.MyObj = New Poleznie("_Show messange")
        _Useful_objects0_Show_messange0.MyObj.proj = proj
        _Useful_objects0_Show_messange0.MyObj.obj = _Useful_objects0_Show_messange0
        _Useful_objects0_Show_messange0.MyObj.VBname = "_Useful_objects0_Show_messange0"
        _Useful_objects0_Show_messange0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Show_messange0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Show_messange0.MyObj.MyForm.MyObjs(_Useful_objects0_Show_messange0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Show_messange0.MyObj

        _Useful_objects0_Date0.MyObj = New Poleznie("_Date")
        _Useful_objects0_Date0.MyObj.proj = proj
        _Useful_objects0_Date0.MyObj.obj = _Useful_objects0_Date0
        _Useful_objects0_Date0.MyObj.VBname = "_Useful_objects0_Date0"
        _Useful_objects0_Date0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Date0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Date0.MyObj.MyForm.MyObjs(_Useful_objects0_Date0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Date0.MyObj

        ' _Advanced tools is the tenth and last item, at index 10. The second form's list then
        ' holds the form plus ten Poleznie objects.
        _Useful_objects0_Advanced_tools0.MyObj = New Poleznie("_Advanced tools")
        _Useful_objects0_Advanced_tools0.MyObj.proj = proj
        _Useful_objects0_Advanced_tools0.MyObj.obj = _Useful_objects0_Advanced_tools0
        _Useful_objects0_Advanced_tools0.MyObj.VBname = "_Useful_objects0_Advanced_tools0"
        _Useful_objects0_Advanced_tools0.MyObj.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj

        ReDimsO(_Useful_objects0_Advanced_tools0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Advanced_tools0.MyObj.MyForm.MyObjs(_Useful_objects0_Advanced_tools0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Advanced_tools0.MyObj


        ' Only the two text panes, the three labels and the combo box are added to the window's
        ' Controls. The Memory objects are tied to the window only through MyObjs.
        Window10Window10.Controls.Add(Window10Text10)
        Window10Window10.Controls.Add(Window10Text20)
        ' Label1 comes straight after Text2 in Controls, while MyObjs has nine Memory entries
        ' between them. The Controls collection holds only the six visible children, in the order
        ' they were created.
        Window10Window10.Controls.Add(Window10Label10)
        Window10Window10.Controls.Add(Window10Label20)
        Window10Window10.Controls.Add(Window10Combo_box10)
        ' Label3 is added last. The _Useful objects form and its items are not added to any
        ' Controls in this routine.
        Window10Window10.Controls.Add(Window10Label30)
        ' Each BringToFront puts the control above every control raised before it, so Label3,
        ' called last, ends up on top.
        Window10Text10.BringToFront()
        ' BringToFront follows the full MyObjs order after the form, Memory objects included. It
        ' does not follow the shorter Controls.Add order above.
        Window10Text20.BringToFront()
        Window10Memory10.BringToFront()
        Window10Memory20.BringToFront()
        Window10Memory30.BringToFront()
        Window10Memory40.BringToFront()
        Window10Memory50.BringToFront()
        Window10Memory60.BringToFront()
        Window10Memory70.BringToFront()
        Window10Memory80.BringToFront()
        Window10Memory90.BringToFront()
        Window10Label10.BringToFront()
        Window10Label20.BringToFront()
        ' With the positions set below, no two of the six visible controls overlap. For example,
        ' Label3 ends at X 455 and the combo box starts at 460, and Label1 ends at Y 63 with Text1
        ' starting at 64. The stacking order therefore only shows if a position change makes
        ' controls overlap.
        Window10Combo_box10.BringToFront()
        Window10Memory100.BringToFront()
        Window10Memory110.BringToFront()
        Window10Memory120.BringToFront()
        Window10Memory130.BringToFront()
        Window10Memory140.BringToFront()
        Window10Memory150.BringToFront()
        Window10Label30.BringToFront()
        ' Every value in this phase is passed to perevesti as text, with True as the second
        ' argument, numbers and Yes/No values included. For example, Height receives the string
        ' "367", not the number.
        Window10Window10.Props.AllowRunCopies = perevesti("Yes", True)
        ' AssociateWithExtensions gets an empty string, written the same way as the blank Tag and
        ' ToolTip values.
        Window10Window10.Props.AssociateWithExtensions = perevesti("", True)
        Window10Window10.Props.AutoScrollMinSizeHeight = perevesti("0", True)
        Window10Window10.Props.AutoScrollMinSizeWidth = perevesti("0", True)
        Window10Window10.Props.AutoScrollPositionX = perevesti("0", True)
        Window10Window10.Props.AutoScrollPositionY = perevesti("0", True)
        Window10Window10.Props.AutoRun = perevesti("No", True)
        ' The window and Label3 both use "Sys" as BackColor. The coloured panes, the headings and
        ' the combo box use three numbers separated by "; " with a trailing semicolon, for example
        ' "0; 175; 234;".
        Window10Window10.Props.BackColor = perevesti("Sys", True)
        Window10Window10.Props.BackgroundImage = perevesti("Nothing", True)
        Window10Window10.Props.BackgroundImageLayout = perevesti("Tile", True)
        ' ContextMenuStrip and MainMenuStrip take True as an index argument when written. Their
        ' value "Nothing" is a string passed through perevesti like every other value here.
        Window10Window10.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Window10.Props.ControlBox = perevesti("Yes", True)
        Window10Window10.Props.Cursor = perevesti("Default", True)
        Window10Window10.Props.Enabled = perevesti("Yes", True)
        ' ControlBox is "Yes", while ForbidClose, ForbidMaximize and ForbidMinimize are all "No".
        Window10Window10.Props.ForbidClose = perevesti("No", True)
        Window10Window10.Props.ForbidMaximize = perevesti("No", True)
        Window10Window10.Props.ForbidMinimize = perevesti("No", True)
        Window10Window10.Props.ForeColor = perevesti("Black", True)
        Window10Window10.Props.FormBorderStyle = perevesti("Normal", True)
        Window10Window10.Props.Icon = perevesti("Nothing", True)
        ' Index is "0" on every object in this routine that is given one: the window, both panes,
        ' every Memory object, all three labels and the combo box.
        Window10Window10.Props.Index = perevesti("0", True)
        ' Window1 is the only form here marked as MainForm. The _Useful objects form is given only
        ' a Name.
        Window10Window10.Props.MainForm = perevesti("Yes", True)
        Window10Window10.Props.MainMenuStrip(True) = perevesti("Nothing", True)
        ' MaximumHeight, MaximumWidth, MinimumHeight and MinimumWidth are "0" for the window and
        ' for every visible child. None of these objects gets a non-zero value for any of the
        ' four.
        Window10Window10.Props.MaximumHeight = perevesti("0", True)
        Window10Window10.Props.MaximumWidth = perevesti("0", True)
        Window10Window10.Props.MinimumHeight = perevesti("0", True)
        Window10Window10.Props.MinimumWidth = perevesti("0", True)
        ' Name "Window1" is the name from which the identifier Window10Window10 is formed. The
        ' window's Name is passed through perevesti here, like each Window1 child's Name.
        Window10Window10.Props.Name = perevesti("Window1", True)
        Window10Window10.Props.Opacity = perevesti("100", True)
        Window10Window10.Props.Scroll = perevesti("No", True)
        Window10Window10.Props.ShowIcon = perevesti("Yes", True)
        Window10Window10.Props.ShowInTaskbar = perevesti("Yes", True)
        Window10Window10.Props.ShowInTray = perevesti("No", True)
        ' The window is placed at specified coordinates, and the X and Y given below are both 0.
        Window10Window10.Props.StartPosition = perevesti("specified coordinates", True)
        ' TabIndex is "0" for the window and for each visible child, so this routine does not tell
        ' them apart by TabIndex.
        Window10Window10.Props.TabIndex = perevesti("0", True)
        Window10Window10.Props.TabStop = perevesti("Yes", True)
        Window10Window10.Props.Tag = perevesti("", True)
        ' The window's Text is "Translit", which is not the same string as its Name "Window1".
        Window10Window10.Props.Text = perevesti("Translit", True)
        Window10Window10.Props.ToolTip = perevesti("", True)
        Window10Window10.Props.TopMost = perevesti("No", True)
        Window10Window10.Props.TransparentcyKey = perevesti("Nothing", True)
        ' StatusTemp is assigned directly, not through perevesti, in the middle of the property
        ' writes.
        Window10Window10.StatusTemp = "Normal"
        Window10Window10.Props.X = perevesti("0", True)
        Window10Window10.Props.Y = perevesti("0", True)
        ' Height and Width are written both before and after Visible, with the same numbers. A
        ' size change has to go into both pairs, because the later pair is written last.
        Window10Window10.Props.Height = perevesti("367", True)
        ' Width 771 fits both columns. The left column spans X 4 to 383 and the right column 388
        ' to 767, leaving 4 pixels at each side.
        Window10Window10.Props.Width = perevesti("771", True)
        ' Visible is written once, between the two size pairs, for the window, both panes, the
        ' three labels and the combo box. The Memory objects get no Visible, Height or Width at
        ' all.
        Window10Window10.Props.Visible = perevesti("Yes", True)
        Window10Window10.Props.Height = perevesti("367", True)
        Window10Window10.Props.Width = perevesti("771", True)
        ' Both panes get AllowInput "All" and, further down, ReadOnly "No".
        Window10Text10.Props.AllowInput = perevesti("All", True)
        ' Anchor "Left_top" is used for every visible child, so all six share the same anchor.
        Window10Text10.Props.Anchor = perevesti("Left_top", True)
        ' Text1 uses the same colour string as Label1, and Text2 uses the same as Label2, so each
        ' heading matches the pane below it. Change these in pairs.
        Window10Text10.Props.BackColor = perevesti("0; 175; 234;", True)
        ' The panes use BorderStyle "3d", while all three labels use "Nothing".
        Window10Text10.Props.BorderStyle = perevesti("3d", True)
        Window10Text10.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Text10.Props.Dock = perevesti("Nothing", True)
        Window10Text10.Props.Enabled = perevesti("Yes", True)
        Window10Text10.Props.FontBold = perevesti("No", True)
        ' Every visible child uses "segoe ui". Sizes differ: the panes use 12, Label1 and Label2
        ' use 20, and Label3 and the combo box use 9.
        Window10Text10.Props.FontFamily = perevesti("segoe ui", True)
        Window10Text10.Props.FontItalic = perevesti("No", True)
        Window10Text10.Props.FontSize = perevesti("12", True)
        Window10Text10.Props.FontStrikeout = perevesti("No", True)
        Window10Text10.Props.FontUnderline = perevesti("No", True)
        ' White text is used on both coloured panes and both coloured headings. Label3 and the
        ' combo box, on "Sys" and white backgrounds, use Black.
        Window10Text10.Props.ForeColor = perevesti("White", True)
        Window10Text10.Props.HideSelection = perevesti("No", True)
        Window10Text10.Props.Index = perevesti("0", True)
        Window10Text10.Props.MaximumHeight = perevesti("0", True)
        ' Both text panes and the combo box use the same 32767 limit.
        Window10Text10.Props.MaximumLength = perevesti("32767", True)
        Window10Text10.Props.MaximumWidth = perevesti("0", True)
        Window10Text10.Props.MinimumHeight = perevesti("0", True)
        Window10Text10.Props.MinimumWidth = perevesti("0", True)
        ' MultiLine and WordWrap "Yes", with ScrollBars "both", are set the same way on both
        ' panes.
        Window10Text10.Props.MultiLine = perevesti("Yes", True)
        Window10Text10.Props.Name = perevesti("Text1", True)
        Window10Text10.Props.PasswordChar = perevesti("", True)
        Window10Text10.Props.ReadOnly = perevesti("No", True)
        Window10Text10.Props.ScrollBars = perevesti("both", True)
        ' SelectedText, SelectionLength and SelectionStart are written before Text. The selection
        ' values are therefore in place before the empty Text is assigned, with SelectionStart "1"
        ' and SelectionLength "0".
        Window10Text10.Props.SelectedText = perevesti("", True)
        Window10Text10.Props.SelectionLength = perevesti("0", True)
        Window10Text10.Props.SelectionStart = perevesti("1", True)
        Window10Text10.Props.TabIndex = perevesti("0", True)
        Window10Text10.Props.TabStop = perevesti("Yes", True)
        Window10Text10.Props.Tag = perevesti("", True)
        ' Both panes are given an empty Text.
        Window10Text10.Props.Text = perevesti("", True)
        Window10Text10.Props.TextPosition = perevesti("On left", True)
        Window10Text10.Props.ToolTip = perevesti("", True)
        Window10Text10.Props.WordWrap = perevesti("Yes", True)
        ' X 4 is also Label1's X, so the heading and the pane share a left edge.
        Window10Text10.Props.X = perevesti("4", True)
        ' Text1 starts at Y 64, just under Label1, which starts at Y 4 and is 59 high, so it ends
        ' at 63. With height 295, Text1 ends at 359, 8 short of the window's height of 367.
        Window10Text10.Props.Y = perevesti("64", True)
        Window10Text10.Props.Height = perevesti("295", True)
        Window10Text10.Props.Width = perevesti("379", True)
        Window10Text10.Props.Visible = perevesti("Yes", True)
        Window10Text10.Props.Height = perevesti("295", True)
        Window10Text10.Props.Width = perevesti("379", True)
        ' Text2's block repeats Text1's property list in the same order. Only BackColor, Name, X,
        ' Y and Height differ, and Width stays 379.
        Window10Text20.Props.AllowInput = perevesti("All", True)
        Window10Text20.Props.Anchor = perevesti("Left_top", True)
        Window10Text20.Props.BackColor = perevesti("0; 206; 103;", True)
        Window10Text20.Props.BorderStyle = perevesti("3d", True)
        Window10Text20.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Text20.Props.Dock = perevesti("Nothing", True)
        Window10Text20.Props.Enabled = perevesti("Yes", True)
        Window10Text20.Props.FontBold = perevesti("No", True)
        Window10Text20.Props.FontFamily = perevesti("segoe ui", True)
        Window10Text20.Props.FontItalic = perevesti("No", True)
        Window10Text20.Props.FontSize = perevesti("12", True)
        Window10Text20.Props.FontStrikeout = perevesti("No", True)
        Window10Text20.Props.FontUnderline = perevesti("No", True)
        Window10Text20.Props.ForeColor = perevesti("White", True)
        Window10Text20.Props.HideSelection = perevesti("No", True)
        Window10Text20.Props.Index = perevesti("0", True)
        Window10Text20.Props.MaximumHeight = perevesti("0", True)
        Window10Text20.Props.MaximumLength = perevesti("32767", True)
        Window10Text20.Props.MaximumWidth = perevesti("0", True)
        Window10Text20.Props.MinimumHeight = perevesti("0", True)
        Window10Text20.Props.MinimumWidth = perevesti("0", True)
        Window10Text20.Props.MultiLine = perevesti("Yes", True)
        Window10Text20.Props.Name = perevesti("Text2", True)
        Window10Text20.Props.PasswordChar = perevesti("", True)
        Window10Text20.Props.ReadOnly = perevesti("No", True)
        Window10Text20.Props.ScrollBars = perevesti("both", True)
        Window10Text20.Props.SelectedText = perevesti("", True)
        Window10Text20.Props.SelectionLength = perevesti("0", True)
        Window10Text20.Props.SelectionStart = perevesti("1", True)
        Window10Text20.Props.TabIndex = perevesti("0", True)
        Window10Text20.Props.TabStop = perevesti("Yes", True)
        Window10Text20.Props.Tag = perevesti("", True)
        Window10Text20.Props.Text = perevesti("", True)
        Window10Text20.Props.TextPosition = perevesti("On left", True)
        Window10Text20.Props.ToolTip = perevesti("", True)
        Window10Text20.Props.WordWrap = perevesti("Yes", True)
        ' X 388 leaves a 5-pixel gap after Text1's right edge at 383. Label2 uses the same X, so
        ' the right-hand heading sits directly over Text2.
        Window10Text20.Props.X = perevesti("388", True)
        ' Text2 starts 24 lower than Text1 to leave the Language row free. Label3 and the combo
        ' box both start at Y 64, and the combo box is 23 high, so it ends at 87. With height 271,
        ' Text2 ends at 359, level with Text1.
        Window10Text20.Props.Y = perevesti("88", True)
        Window10Text20.Props.Height = perevesti("271", True)
        Window10Text20.Props.Width = perevesti("379", True)
        Window10Text20.Props.Visible = perevesti("Yes", True)
        Window10Text20.Props.Height = perevesti("271", True)
        Window10Text20.Props.Width = perevesti("379", True)
        ' Each Memory object gets only seven properties: Enabled, Index, Name, Tag, X, Y and
        ' Value, with Value written last.
        Window10Memory10.Props.Enabled = perevesti("Yes", True)
        Window10Memory10.Props.Index = perevesti("0", True)
        Window10Memory10.Props.Name = perevesti("Memory1", True)
        Window10Memory10.Props.Tag = perevesti("", True)
        ' Memory objects step X by 4, from 4 up to 60, while Y stops growing at 12.
        Window10Memory10.Props.X = perevesti("4", True)
        ' Y is 4 here and 8 for Memory2, and from Memory3 on it stays at 12. X is 4 times the
        ' Memory number, so Memory7 sits at X 28.
        Window10Memory10.Props.Y = perevesti("4", True)
        ' Value is an empty string for all fifteen Memory objects.
        Window10Memory10.Props.Value = perevesti("", True)
        Window10Memory20.Props.Enabled = perevesti("Yes", True)
        Window10Memory20.Props.Index = perevesti("0", True)
        Window10Memory20.Props.Name = perevesti("Memory2", True)
        Window10Memory20.Props.Tag = perevesti("", True)
        Window10Memory20.Props.X = perevesti("8", True)
        Window10Memory20.Props.Y = perevesti("8", True)
        Window10Memory20.Props.Value = perevesti("", True)
        Window10Memory30.Props.Enabled = perevesti("Yes", True)
        Window10Memory30.Props.Index = perevesti("0", True)
        Window10Memory30.Props.Name = perevesti("Memory3", True)
        Window10Memory30.Props.Tag = perevesti("", True)
        Window10Memory30.Props.X = perevesti("12", True)
        Window10Memory30.Props.Y = perevesti("12", True)
        Window10Memory30.Props.Value = perevesti("", True)
        Window10Memory40.Props.Enabled = perevesti("Yes", True)
        Window10Memory40.Props.Index = perevesti("0", True)
        Window10Memory40.Props.Name = perevesti("Memory4", True)
        Window10Memory40.Props.Tag = perevesti("", True)
        Window10Memory40.Props.X = perevesti("16", True)
        Window10Memory40.Props.Y = perevesti("12", True)
        Window10Memory40.Props.Value = perevesti("", True)
        Window10Memory50.Props.Enabled = perevesti("Yes", True)
        Window10Memory50.Props.Index = perevesti("0", True)
        Window10Memory50.Props.Name = perevesti("Memory5", True)
        Window10Memory50.Props.Tag = perevesti("", True)
        Window10Memory50.Props.X = perevesti("20", True)
        Window10Memory50.Props.Y = perevesti("12", True)
        Window10Memory50.Props.Value = perevesti("", True)
        Window10Memory60.Props.Enabled = perevesti("Yes", True)
        Window10Memory60.Props.Index = perevesti("0", True)
        Window10Memory60.Props.Name = perevesti("Memory6", True)
        Window10Memory60.Props.Tag = perevesti("", True)
        Window10Memory60.Props.X = perevesti("24", True)
        Window10Memory60.Props.Y = perevesti("12", True)
        Window10Memory60.Props.Value = perevesti("", True)
        Window10Memory70.Props.Enabled = perevesti("Yes", True)
        Window10Memory70.Props.Index = perevesti("0", True)
        Window10Memory70.Props.Name = perevesti("Memory7", True)
        Window10Memory70.Props.Tag = perevesti("", True)
        Window10Memory70.Props.X = perevesti("28", True)
        Window10Memory70.Props.Y = perevesti("12", True)
        Window10Memory70.Props.Value = perevesti("", True)
        Window10Memory80.Props.Enabled = perevesti("Yes", True)
        Window10Memory80.Props.Index = perevesti("0", True)
        Window10Memory80.Props.Name = perevesti("Memory8", True)
        Window10Memory80.Props.Tag = perevesti("", True)
        Window10Memory80.Props.X = perevesti("32", True)
        Window10Memory80.Props.Y = perevesti("12", True)
        Window10Memory80.Props.Value = perevesti("", True)
        Window10Memory90.Props.Enabled = perevesti("Yes", True)
        Window10Memory90.Props.Index = perevesti("0", True)
        Window10Memory90.Props.Name = perevesti("Memory9", True)
        Window10Memory90.Props.Tag = perevesti("", True)
        Window10Memory90.Props.X = perevesti("36", True)
        Window10Memory90.Props.Y = perevesti("12", True)
        Window10Memory90.Props.Value = perevesti("", True)
        ' Label1's list differs from the panes'. It adds AutoEllipsis, BackgroundImage,
        ' BackgroundImageLayout, Cursor, Image, ImageAlign and four padding values. It has no
        ' AllowInput, MaximumLength, MultiLine or text-selection entries.
        Window10Label10.Props.Anchor = perevesti("Left_top", True)
        Window10Label10.Props.AutoEllipsis = perevesti("Yes", True)
        Window10Label10.Props.BackColor = perevesti("0; 175; 234;", True)
        Window10Label10.Props.BackgroundImage = perevesti("Nothing", True)
        Window10Label10.Props.BackgroundImageLayout = perevesti("Tile", True)
        Window10Label10.Props.BorderStyle = perevesti("Nothing", True)
        Window10Label10.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Label10.Props.Cursor = perevesti("Default", True)
        Window10Label10.Props.Dock = perevesti("Nothing", True)
        Window10Label10.Props.Enabled = perevesti("Yes", True)
        Window10Label10.Props.FontBold = perevesti("No", True)
        Window10Label10.Props.FontFamily = perevesti("segoe ui", True)
        Window10Label10.Props.FontItalic = perevesti("No", True)
        ' FontSize 20 is used for both coloured headings, against 12 in the panes below them.
        Window10Label10.Props.FontSize = perevesti("20", True)
        Window10Label10.Props.FontStrikeout = perevesti("No", True)
        Window10Label10.Props.FontUnderline = perevesti("No", True)
        Window10Label10.Props.ForeColor = perevesti("White", True)
        Window10Label10.Props.Image = perevesti("Nothing", True)
        ' ImageAlign is "Center" while Image is "Nothing".
        Window10Label10.Props.ImageAlign = perevesti("Center", True)
        Window10Label10.Props.Index = perevesti("0", True)
        Window10Label10.Props.MaximumHeight = perevesti("0", True)
        Window10Label10.Props.MaximumWidth = perevesti("0", True)
        Window10Label10.Props.MinimumHeight = perevesti("0", True)
        Window10Label10.Props.MinimumWidth = perevesti("0", True)
        Window10Label10.Props.Name = perevesti("Label1", True)
        ' All four padding values are "0" on all three labels.
        Window10Label10.Props.PaddingBottom = perevesti("0", True)
        Window10Label10.Props.PaddingLeft = perevesti("0", True)
        Window10Label10.Props.PaddingRight = perevesti("0", True)
        Window10Label10.Props.PaddingTop = perevesti("0", True)
        Window10Label10.Props.TabIndex = perevesti("0", True)
        Window10Label10.Props.TabStop = perevesti("Yes", True)
        Window10Label10.Props.Tag = perevesti("", True)
        ' Label1 heads the left pane and Label2 the right one; their texts name opposite
        ' directions.
        Window10Label10.Props.Text = perevesti("UTF-8 to ASCII", True)
        ' The same "center" TextAlign string is used on all three labels.
        Window10Label10.Props.TextAlign = perevesti("center", True)
        Window10Label10.Props.ToolTip = perevesti("", True)
        Window10Label10.Props.X = perevesti("4", True)
        Window10Label10.Props.Y = perevesti("4", True)
        Window10Label10.Props.Height = perevesti("59", True)
        ' Width 379 matches Text1's, so Label1 spans exactly the same columns as the pane below
        ' it, X 4 to 383.
        Window10Label10.Props.Width = perevesti("379", True)
        Window10Label10.Props.Visible = perevesti("Yes", True)
        Window10Label10.Props.Height = perevesti("59", True)
        Window10Label10.Props.Width = perevesti("379", True)
        ' Label2 repeats Label1's property list. It differs only in BackColor, Name, Text and X.
        Window10Label20.Props.Anchor = perevesti("Left_top", True)
        Window10Label20.Props.AutoEllipsis = perevesti("Yes", True)
        Window10Label20.Props.BackColor = perevesti("0; 206; 103;", True)
        Window10Label20.Props.BackgroundImage = perevesti("Nothing", True)
        Window10Label20.Props.BackgroundImageLayout = perevesti("Tile", True)
        Window10Label20.Props.BorderStyle = perevesti("Nothing", True)
        Window10Label20.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Label20.Props.Cursor = perevesti("Default", True)
        Window10Label20.Props.Dock = perevesti("Nothing", True)
        Window10Label20.Props.Enabled = perevesti("Yes", True)
        Window10Label20.Props.FontBold = perevesti("No", True)
        Window10Label20.Props.FontFamily = perevesti("segoe ui", True)
        Window10Label20.Props.FontItalic = perevesti("No", True)
        Window10Label20.Props.FontSize = perevesti("20", True)
        Window10Label20.Props.FontStrikeout = perevesti("No", True)
        Window10Label20.Props.FontUnderline = perevesti("No", True)
        Window10Label20.Props.ForeColor = perevesti("White", True)
        Window10Label20.Props.Image = perevesti("Nothing", True)
        Window10Label20.Props.ImageAlign = perevesti("Center", True)
        Window10Label20.Props.Index = perevesti("0", True)
        Window10Label20.Props.MaximumHeight = perevesti("0", True)
        Window10Label20.Props.MaximumWidth = perevesti("0", True)
        Window10Label20.Props.MinimumHeight = perevesti("0", True)
        Window10Label20.Props.MinimumWidth = perevesti("0", True)
        Window10Label20.Props.Name = perevesti("Label2", True)
        Window10Label20.Props.PaddingBottom = perevesti("0", True)
        Window10Label20.Props.PaddingLeft = perevesti("0", True)
        Window10Label20.Props.PaddingRight = perevesti("0", True)
        Window10Label20.Props.PaddingTop = perevesti("0", True)
        Window10Label20.Props.TabIndex = perevesti("0", True)
        Window10Label20.Props.TabStop = perevesti("Yes", True)
        Window10Label20.Props.Tag = perevesti("", True)
        Window10Label20.Props.Text = perevesti("ASCII to UTF-8", True)
        Window10Label20.Props.TextAlign = perevesti("center", True)
        Window10Label20.Props.ToolTip = perevesti("", True)
        Window10Label20.Props.X = perevesti("388", True)
        Window10Label20.Props.Y = perevesti("4", True)
        Window10Label20.Props.Height = perevesti("59", True)
        Window10Label20.Props.Width = perevesti("379", True)
        Window10Label20.Props.Visible = perevesti("Yes", True)
        Window10Label20.Props.Height = perevesti("59", True)
        Window10Label20.Props.Width = perevesti("379", True)
        ' The combo box's list includes entries no other object here has: DropDownStyle,
        ' DropDownWidth, DroppedDown, Items, MaxDropDownItems, SelectedIndex, Sorted and
        ' SelectedItem.
        Window10Combo_box10.Props.Anchor = perevesti("Left_top", True)
        ' White is written in the same three-number format as the pane colours, "255; 255; 255;".
        Window10Combo_box10.Props.BackColor = perevesti("255; 255; 255;", True)
        Window10Combo_box10.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Combo_box10.Props.Dock = perevesti("Nothing", True)
        Window10Combo_box10.Props.DropDownStyle = perevesti("No", True)
        ' DropDownWidth "75" is much smaller than the box's Width of 307, set further down.
        Window10Combo_box10.Props.DropDownWidth = perevesti("75", True)
        Window10Combo_box10.Props.DroppedDown = perevesti("No", True)
        Window10Combo_box10.Props.Enabled = perevesti("Yes", True)
        Window10Combo_box10.Props.FontBold = perevesti("No", True)
        Window10Combo_box10.Props.FontFamily = perevesti("segoe ui", True)
        Window10Combo_box10.Props.FontItalic = perevesti("No", True)
        Window10Combo_box10.Props.FontSize = perevesti("9", True)
        Window10Combo_box10.Props.FontStrikeout = perevesti("No", True)
        Window10Combo_box10.Props.FontUnderline = perevesti("No", True)
        Window10Combo_box10.Props.ForeColor = perevesti("Black", True)
        Window10Combo_box10.Props.Index = perevesti("0", True)
        ' Items is given two double-quote characters, not an empty string like the other blank
        ' properties in this block.
        Window10Combo_box10.Props.Items = perevesti(Chr(34) & Chr(34), True)
        ' MaxDropDownItems is "8" and is written after Items.
        Window10Combo_box10.Props.MaxDropDownItems = perevesti("8", True)
        Window10Combo_box10.Props.MaximumHeight = perevesti("0", True)
        Window10Combo_box10.Props.MaximumLength = perevesti("32767", True)
        Window10Combo_box10.Props.MaximumWidth = perevesti("0", True)
        Window10Combo_box10.Props.MinimumHeight = perevesti("0", True)
        Window10Combo_box10.Props.MinimumWidth = perevesti("0", True)
        Window10Combo_box10.Props.Name = perevesti("Combo box1", True)
        ' SelectedIndex is written while Items holds only the value above. SelectedItem is written
        ' last, after the size.
        Window10Combo_box10.Props.SelectedIndex = perevesti("0", True)
        ' Sorted is written after SelectedIndex and is "No".
        Window10Combo_box10.Props.Sorted = perevesti("No", True)
        Window10Combo_box10.Props.TabIndex = perevesti("0", True)
        Window10Combo_box10.Props.TabStop = perevesti("Yes", True)
        Window10Combo_box10.Props.Tag = perevesti("", True)
        ' The combo box's Text is empty, and so is the SelectedItem written at the end of its
        ' block.
        Window10Combo_box10.Props.Text = perevesti("", True)
        Window10Combo_box10.Props.ToolTip = perevesti("", True)
        ' Label3 runs from X 392 to 455 and the combo box from 460 to 767, so the combo box's
        ' right edge lines up with Text2 and Label2.
        Window10Combo_box10.Props.X = perevesti("460", True)
        ' Y 64 is the same top as Label3's and Text1's, so the Language row starts level with the
        ' left pane.
        Window10Combo_box10.Props.Y = perevesti("64", True)
        Window10Combo_box10.Props.Height = perevesti("23", True)
        Window10Combo_box10.Props.Width = perevesti("307", True)
        ' As on the other visible children, Visible comes between the two size pairs. For the
        ' combo box, SelectedItem comes after the second pair.
        Window10Combo_box10.Props.Visible = perevesti("Yes", True)
        Window10Combo_box10.Props.Height = perevesti("23", True)
        Window10Combo_box10.Props.Width = perevesti("307", True)
        Window10Combo_box10.Props.SelectedItem = perevesti("", True)
        ' Memory10 continues at X 40, which is 4 times 10. The step does not restart after the
        ' label and combo box blocks, and Y stays 12.
        Window10Memory100.Props.Enabled = perevesti("Yes", True)
        Window10Memory100.Props.Index = perevesti("0", True)
        Window10Memory100.Props.Name = perevesti("Memory10", True)
        Window10Memory100.Props.Tag = perevesti("", True)
        Window10Memory100.Props.X = perevesti("40", True)
        Window10Memory100.Props.Y = perevesti("12", True)
        Window10Memory100.Props.Value = perevesti("", True)
        Window10Memory110.Props.Enabled = perevesti("Yes", True)
        Window10Memory110.Props.Index = perevesti("0", True)
        Window10Memory110.Props.Name = perevesti("Memory11", True)
        Window10Memory110.Props.Tag = perevesti("", True)
        Window10Memory110.Props.X = perevesti("44", True)
        Window10Memory110.Props.Y = perevesti("12", True)
        Window10Memory110.Props.Value = perevesti("", True)
        Window10Memory120.Props.Enabled = perevesti("Yes", True)
        Window10Memory120.Props.Index = perevesti("0", True)
        Window10Memory120.Props.Name = perevesti("Memory12", True)
        Window10Memory120.Props.Tag = perevesti("", True)
        Window10Memory120.Props.X = perevesti("48", True)
        Window10Memory120.Props.Y = perevesti("12", True)
        Window10Memory120.Props.Value = perevesti("", True)
        Window10Memory130.Props.Enabled = perevesti("Yes", True)
        Window10Memory130.Props.Index = perevesti("0", True)
        Window10Memory130.Props.Name = perevesti("Memory13", True)
        Window10Memory130.Props.Tag = perevesti("", True)
        Window10Memory130.Props.X = perevesti("52", True)
        Window10Memory130.Props.Y = perevesti("12", True)
        Window10Memory130.Props.Value = perevesti("", True)
        Window10Memory140.Props.Enabled = perevesti("Yes", True)
        Window10Memory140.Props.Index = perevesti("0", True)
        Window10Memory140.Props.Name = perevesti("Memory14", True)
        Window10Memory140.Props.Tag = perevesti("", True)
        Window10Memory140.Props.X = perevesti("56", True)
        Window10Memory140.Props.Y = perevesti("12", True)
        Window10Memory140.Props.Value = perevesti("", True)
        Window10Memory150.Props.Enabled = perevesti("Yes", True)
        Window10Memory150.Props.Index = perevesti("0", True)
        Window10Memory150.Props.Name = perevesti("Memory15", True)
        Window10Memory150.Props.Tag = perevesti("", True)
        ' Memory15 at X 60 has the largest X of any Memory object.
        Window10Memory150.Props.X = perevesti("60", True)
        Window10Memory150.Props.Y = perevesti("12", True)
        Window10Memory150.Props.Value = perevesti("", True)
        ' Label3's list has the same entries as Label1's. It differs in BackColor "Sys", FontSize
        ' 9, ForeColor Black, Name, Text, X, Y, Height and Width.
        Window10Label30.Props.Anchor = perevesti("Left_top", True)
        Window10Label30.Props.AutoEllipsis = perevesti("Yes", True)
        Window10Label30.Props.BackColor = perevesti("Sys", True)
        Window10Label30.Props.BackgroundImage = perevesti("Nothing", True)
        Window10Label30.Props.BackgroundImageLayout = perevesti("Tile", True)
        Window10Label30.Props.BorderStyle = perevesti("Nothing", True)
        Window10Label30.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Label30.Props.Cursor = perevesti("Default", True)
        Window10Label30.Props.Dock = perevesti("Nothing", True)
        Window10Label30.Props.Enabled = perevesti("Yes", True)
        Window10Label30.Props.FontBold = perevesti("No", True)
        Window10Label30.Props.FontFamily = perevesti("segoe ui", True)
        Window10Label30.Props.FontItalic = perevesti("No", True)
        Window10Label30.Props.FontSize = perevesti("9", True)
        Window10Label30.Props.FontStrikeout = perevesti("No", True)
        Window10Label30.Props.FontUnderline = perevesti("No", True)
        Window10Label30.Props.ForeColor = perevesti("Black", True)
        Window10Label30.Props.Image = perevesti("Nothing", True)
        Window10Label30.Props.ImageAlign = perevesti("Center", True)
        Window10Label30.Props.Index = perevesti("0", True)
        Window10Label30.Props.MaximumHeight = perevesti("0", True)
        Window10Label30.Props.MaximumWidth = perevesti("0", True)
        Window10Label30.Props.MinimumHeight = perevesti("0", True)
        Window10Label30.Props.MinimumWidth = perevesti("0", True)
        Window10Label30.Props.Name = perevesti("Label3", True)
        Window10Label30.Props.PaddingBottom = perevesti("0", True)
        Window10Label30.Props.PaddingLeft = perevesti("0", True)
        Window10Label30.Props.PaddingRight = perevesti("0", True)
        Window10Label30.Props.PaddingTop = perevesti("0", True)
        Window10Label30.Props.TabIndex = perevesti("0", True)
        Window10Label30.Props.TabStop = perevesti("Yes", True)
        Window10Label30.Props.Tag = perevesti("", True)
        ' Label3's text "Language:" sits to the left of the combo box on the same row.
        Window10Label30.Props.Text = perevesti("Language:", True)
        Window10Label30.Props.TextAlign = perevesti("center", True)
        Window10Label30.Props.ToolTip = perevesti("", True)
        ' X 392 is 4 to the right of Text2's and Label2's left edge at 388.
        Window10Label30.Props.X = perevesti("392", True)
        Window10Label30.Props.Y = perevesti("64", True)
        ' Height 19 makes Label3 end at Y 83, four pixels above the combo box's bottom at 87,
        ' though both start at Y 64.
        Window10Label30.Props.Height = perevesti("19", True)
        Window10Label30.Props.Width = perevesti("63", True)
        Window10Label30.Props.Visible = perevesti("Yes", True)
        Window10Label30.Props.Height = perevesti("19", True)
        Window10Label30.Props.Width = perevesti("63", True)
        ' These names are plain strings, not passed through perevesti like the Window1 values.
        ' Each one matches its constructor argument above.
        _Useful_objects0_Useful_objects0.Props.Name = "_Useful objects"
        _Useful_objects0_Screen0.Props.Name = "_Screen"
        _Useful_objects0_Files_and_paths0.Props.Name = "_Files and paths"
        _Useful_objects0_Interrupts0.Props.Name = "_Interrupts"
        _Useful_objects0_System0.Props.Name = "_System"
        _Useful_objects0_Registry0.Props.Name = "_Registry"
        _Useful_objects0_Call_event0.Props.Name = "_Call event"
        _Useful_objects0_Text0.Props.Name = "_Text"
        ' This display name must keep the same spelling as the constructor argument above.
        _Useful_objects0_Show_messange0.Props.Name = "_Show messange"
        _Useful_objects0_Date0.Props.Name = "_Date"
        _Useful_objects0_Advanced_tools0.Props.Name = "_Advanced tools"
        ' The window is loaded before its controls, and every Load comes after all property
        ' writes, so each Load runs with the final property values. The _Useful objects items are
        ' named above but are not loaded or sent a create event in this routine.
        Window10Window10.Load()
        ' The children load in the same order as their MyObjs entries, starting with Text1 right
        ' after the window.
        Window10Text10.Load()
        Window10Text20.Load()
        ' The Memory objects are loaded here too, although none of them was added to Window1's
        ' Controls.
        Window10Memory10.Load()
        Window10Memory20.Load()
        Window10Memory30.Load()
        Window10Memory40.Load()
        Window10Memory50.Load()
        Window10Memory60.Load()
        Window10Memory70.Load()
        Window10Memory80.Load()
        Window10Memory90.Load()
        Window10Label10.Load()
        Window10Label20.Load()
        Window10Combo_box10.Load()
        Window10Memory100.Load()
        Window10Memory110.Load()
        Window10Memory120.Load()
        Window10Memory130.Load()
        Window10Memory140.Load()
        Window10Memory150.Load()
        ' Label3 is the last Load. GetAllObjects runs only after it, once every Window1 object has
        ' been loaded.
        Window10Label30.Load()
        ' Runs after every Load and before the start-up flag is cleared.
        RunProj.GetAllObjects()
        ' This is cleared after GetAllObjects and before any create event. Moving it below the
        ' RaiseCreate calls would let create handlers see the start-up flag still set.
        RunProj.isINITIALIZATED = False
        ' Create events go to the children first, in the same order as Load, and the window is
        ' held back until the end.
        Window10Text10.RaiseCreate()
        Window10Text20.RaiseCreate()
        Window10Memory10.RaiseCreate()
        Window10Memory20.RaiseCreate()
        Window10Memory30.RaiseCreate()
        Window10Memory40.RaiseCreate()
        Window10Memory50.RaiseCreate()
        Window10Memory60.RaiseCreate()
        Window10Memory70.RaiseCreate()
        Window10Memory80.RaiseCreate()
        Window10Memory90.RaiseCreate()
        Window10Label10.RaiseCreate()
        Window10Label20.RaiseCreate()
        Window10Combo_box10.RaiseCreate()
        Window10Memory100.RaiseCreate()
        Window10Memory110.RaiseCreate()
        Window10Memory120.RaiseCreate()
        Window10Memory130.RaiseCreate()
        Window10Memory140.RaiseCreate()
        Window10Memory150.RaiseCreate()
        ' Label3's create event is the last child event before the window's.
        Window10Label30.RaiseCreate()
        ' The window's create event is raised last, after all twenty-one children, so its handler
        ' runs only once every child's create event has already been raised.
        Window10Window10.RaiseCreate()
    End Sub

End Module
