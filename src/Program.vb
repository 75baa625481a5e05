''' <summary>The program's start.</summary>
Module Program
    Sub Main()
        ' Start must finish before the message loop starts, because Application.Run blocks until
        ' exit; the tests call Start alone, with no loop.
        Start()
        ' Runs until a closing handler calls Application.Exit.
        Application.Run()
    End Sub

    ''' <summary>
    ''' Everything before the message loop: the project, the objects of both windows, then
    ''' Initial, which ends by raising the window's Created event.
    ''' </summary>
    Sub Start()
        proj = New Project
        RunProj = proj
        ' FullPath joins this folder with every relative path the handlers read, such as the
        ' translit .ini files, so it is set before Initial.
        RunProj.pPath = AppDomain.CurrentDomain.BaseDirectory

        ' Assigning a WithEvents field hooks its Handles clauses to the new object, so each call
        ' to Start wires the handlers to fresh objects.
        Window10Window10 = New runF
        Window10Text10 = New runTb
        Window10Text20 = New runTb
        Window10Label10 = New runLb
        Window10Label20 = New runLb
        Window10Label30 = New runLb
        Window10Combo_box10 = New runCb
        Window10Memory10 = New runMem
        Window10Memory20 = New runMem
        Window10Memory30 = New runMem
        Window10Memory40 = New runMem
        Window10Memory50 = New runMem
        Window10Memory60 = New runMem
        Window10Memory70 = New runMem
        Window10Memory80 = New runMem
        Window10Memory90 = New runMem
        Window10Memory100 = New runMem
        Window10Memory110 = New runMem
        Window10Memory120 = New runMem
        Window10Memory130 = New runMem
        Window10Memory140 = New runMem
        Window10Memory150 = New runMem

        _Useful_objects0_Useful_objects0 = New runF
        _Useful_objects0_Screen0 = New runP
        _Useful_objects0_Files_and_paths0 = New runP
        _Useful_objects0_Interrupts0 = New runP
        _Useful_objects0_System0 = New runP
        _Useful_objects0_Registry0 = New runP
        _Useful_objects0_Call_event0 = New runP
        _Useful_objects0_Text0 = New runP
        _Useful_objects0_Show_messange0 = New runP
        _Useful_objects0_Date0 = New runP
        _Useful_objects0_Advanced_tools0 = New runP

        ' Initial runs last because it writes the properties of every object created above.
        Initial()
    End Sub
End Module
