Partial Module CodeAlg
    ' The objects of Window1 and of the _Useful objects window that Initial and the handlers use;
    ' Start creates each one before Initial runs.
    Public WithEvents Window10Label30 As runLb
    Public WithEvents Window10Text10 As runTb
    Public WithEvents Window10Text20 As runTb
    Public WithEvents Window10Combo_box10 As runCb
    Public Window10Memory10, Window10Memory20, Window10Memory30, Window10Memory40, Window10Memory50,
        Window10Memory60, Window10Memory70, Window10Memory80, Window10Memory90, Window10Memory100,
        Window10Memory110, Window10Memory120, Window10Memory130, Window10Memory140, Window10Memory150 As runMem
    Public _Useful_objects0_Screen0, _Useful_objects0_Files_and_paths0, _Useful_objects0_Interrupts0,
        _Useful_objects0_System0, _Useful_objects0_Registry0, _Useful_objects0_Call_event0, _Useful_objects0_Text0,
        _Useful_objects0_Show_messange0, _Useful_objects0_Date0, _Useful_objects0_Advanced_tools0 As runP

    ' The project being run: proj is handed to every object's wrapper, RunProj is what the
    ' handlers look objects up in. Start points both at the same project.
    Public proj As Project
    Public RunProj As Project
End Module
