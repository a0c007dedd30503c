' The rest of the generated module: the running project, the objects that Initial() builds,
' the start and the event handlers.
Partial Module CodeAlg
    Public RunProj As New Project
    Public proj As Project = RunProj

    Friend Window10Window10 As New FormControl
    Friend Window10VAR_R0 As New TextBoksControl
    Friend Window10VAR_G0 As New TextBoksControl
    Friend Window10VAR_B0 As New TextBoksControl
    Friend Window10Label10 As New LabelControl
    Friend Window10TEMP0 As New MemoryControl
    Friend Window10VAR_X0 As New MemoryControl
    Friend Window10VAR_Y0 As New MemoryControl
    Friend Window10VAR_Z0 As New MemoryControl
    Friend Window10VAR_LX0 As New MemoryControl
    Friend Window10VAR_LY0 As New MemoryControl
    Friend Window10VAR_N0 As New MemoryControl
    Friend Window10TEMP_C0 As New MemoryControl
    Friend Window10TEMP_F0 As New MemoryControl
    Friend Window10TEMP_R0 As New MemoryControl
    Friend Window10Memory110 As New MemoryControl
    Friend Window10Memory120 As New MemoryControl
    Friend Window10Memory130 As New MemoryControl
    Friend Window10Button10 As New ButtonControl
    Friend Window10Save_dialog10 As New SaveDialogControl
    Friend _Useful_objects0_Useful_objects0 As New UsefulForm
    Friend _Useful_objects0_Screen0 As New UsefulObject
    Friend _Useful_objects0_Files_and_paths0 As New UsefulObject
    Friend _Useful_objects0_Interrupts0 As New UsefulObject
    Friend _Useful_objects0_System0 As New UsefulObject
    Friend _Useful_objects0_Registry0 As New UsefulObject
    Friend _Useful_objects0_Call_event0 As New UsefulObject
    Friend _Useful_objects0_Text0 As New UsefulObject
    Friend _Useful_objects0_Show_messange0 As New UsefulObject
    Friend _Useful_objects0_Date0 As New UsefulObject
    Friend _Useful_objects0_Advanced_tools0 As New UsefulObject

    Sub Main()
        Initial()
        Application.Run(MainWindow())
    End Sub

    ' The form of the project whose MainForm is "Yes".
    Function MainWindow() As Form
        Return RunProj.f.First(Function(form) form.obj.Props.MainForm = "Yes").obj
    End Function
End Module
