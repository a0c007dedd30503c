' Builds, configures and starts the runtime objects for one visible window captioned "Color
' Properties" and for a second group of named helper objects. Each object first gets a MyObj
' wrapper that points back at the object, at the shared proj and at its owning form. The wrapper
' is then added to that form's MyObjs list, and each form is also added to RunProj.f. Property
' values are then assigned as text passed through perevesti. After that the window's objects are
' loaded, RunProj.GetAllObjects runs and create events are raised, with RunProj.isINITIALIZATED
' True for the whole build until just before those events.
Partial Module CodeAlg

    ''' <summary>
    ''' Runs in four phases whose order matters. First come wrapper construction and registration,
    ''' then adding the visible controls and z-ordering them, then property assignment, and last
    ''' Load, GetAllObjects and RaiseCreate. Properties are set only after all the wrappers here
    ''' exist and their MyForm links are in place. No create event is raised until all twenty
    ''' Window1 objects have been loaded. The method reads proj and RunProj.pPath, so those must
    ''' hold their values before it is called.
    ''' </summary>
    Sub Initial()
        ' Marks the build as in progress. The flag stays True through wrapper creation, property
        ' assignment, Load and GetAllObjects, so anything that reads it during those steps sees
        ' True; it is reset only just before the RaiseCreate calls.
        RunProj.isINITIALIZATED = True
        ' Stores the short subfolder name with a trailing backslash, joined with &, so the next
        ' line can append it straight onto the project path.
        RunProj.iPathShort = "Рисунки"&"\"
        ' No separator is inserted between RunProj.pPath and the short name, so pPath must already
        ' end in a backslash for the result to name a subfolder. For example, a pPath of C:\Proj\
        ' yields C:\Proj\ followed by the name and a final \.
        RunProj.iPath = RunProj.pPath & RunProj.iPathShort
        ' The window's wrapper is a Forms built with four Boolean flags, while the child wrappers
        ' further down take three.
        Window10Window10.MyObj = New Forms(True, False, True, False)
        Window10Window10.MyObj.proj = proj
        ' Each wrapper keeps a back-reference to the object it wraps in obj. VBname holds the code
        ' identifier as text, which is separate from the Props.Name assigned later ("Window1" for
        ' this window).
        Window10Window10.MyObj.obj = Window10Window10
        Window10Window10.MyObj.VBname = "Window10Window10"
        ' A form is its own MyForm. The generic registration steps below reach the list through
        ' MyForm.MyObjs, so they put the window into its own object list exactly as they do for
        ' its children.
        Window10Window10.MyObj.MyForm = Window10Window10.MyObj
        ' ReDims prepares RunProj.f, and the form is then written at index Length - 1. That write
        ' relies on ReDims leaving at least one slot, because on an empty array the index would be
        ' -1 and raise IndexOutOfRangeException.
        ReDims(RunProj.f, 0, 0)
        RunProj.f(RunProj.f.Length - 1) = Window10Window10.MyObj
        ' Uses the same two-step pattern for the form's object list: ReDimsO readies MyObjs and
        ' the wrapper goes into the last slot. The same need for a non-empty array applies.
        ReDimsO(Window10Window10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Window10.MyObj.MyForm.MyObjs(Window10Window10.MyObj.MyForm.MyObjs.Length - 1) = Window10Window10.MyObj
        ' Each child below follows the same six steps: create the wrapper, attach proj, set obj
        ' and VBname, point MyForm at the window wrapper, then ready and fill MyForm.MyObjs. The
        ' three text boxes are TextBoks wrappers built with (True, True, False).
        Window10VAR_R0.MyObj = New TextBoks(True, True, False)
        Window10VAR_R0.MyObj.proj = proj
        Window10VAR_R0.MyObj.obj = Window10VAR_R0
        Window10VAR_R0.MyObj.VBname = "Window10VAR_R0"
        ' MyForm must be assigned before the next two lines, because they reach the list only
        ' through MyObj.MyForm. If MyForm were still Nothing, reading MyObjs from it would raise
        ' NullReferenceException.
        Window10VAR_R0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_R0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_R0.MyObj.MyForm.MyObjs(Window10VAR_R0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_R0.MyObj
        ' The green and blue inputs repeat the red pattern with the same constructor flags; only
        ' the wrapper, the object and the VBname differ.
        Window10VAR_G0.MyObj = New TextBoks(True, True, False)
        Window10VAR_G0.MyObj.proj = proj
        Window10VAR_G0.MyObj.obj = Window10VAR_G0
        Window10VAR_G0.MyObj.VBname = "Window10VAR_G0"
        Window10VAR_G0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_G0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_G0.MyObj.MyForm.MyObjs(Window10VAR_G0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_G0.MyObj
        Window10VAR_B0.MyObj = New TextBoks(True, True, False)
        Window10VAR_B0.MyObj.proj = proj
        Window10VAR_B0.MyObj.obj = Window10VAR_B0
        Window10VAR_B0.MyObj.VBname = "Window10VAR_B0"
        Window10VAR_B0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_B0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_B0.MyObj.MyForm.MyObjs(Window10VAR_B0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_B0.MyObj
        ' The label uses a Label wrapper with the same (True, True, False) flags as the text
        ' boxes.
        Window10Label10.MyObj = New Label(True, True, False)
        Window10Label10.MyObj.proj = proj
        Window10Label10.MyObj.obj = Window10Label10
        Window10Label10.MyObj.VBname = "Window10Label10"
        Window10Label10.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10Label10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Label10.MyObj.MyForm.MyObjs(Window10Label10.MyObj.MyForm.MyObjs.Length - 1) = Window10Label10.MyObj
        ' Thirteen Memory wrappers follow, from TEMP through Memory13, each built with (True,
        ' True, False). They are registered on the window like the visible controls, but none of
        ' them is later added to Window10Window10.Controls.
        Window10TEMP0.MyObj = New Memory(True, True, False)
        Window10TEMP0.MyObj.proj = proj
        Window10TEMP0.MyObj.obj = Window10TEMP0
        Window10TEMP0.MyObj.VBname = "Window10TEMP0"
        Window10TEMP0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10TEMP0.MyObj.MyForm.MyObjs, 0, 0)
        Window10TEMP0.MyObj.MyForm.MyObjs(Window10TEMP0.MyObj.MyForm.MyObjs.Length - 1) = Window10TEMP0.MyObj
        Window10VAR_X0.MyObj = New Memory(True, True, False)
        Window10VAR_X0.MyObj.proj = proj
        Window10VAR_X0.MyObj.obj = Window10VAR_X0
        Window10VAR_X0.MyObj.VBname = "Window10VAR_X0"
        Window10VAR_X0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_X0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_X0.MyObj.MyForm.MyObjs(Window10VAR_X0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_X0.MyObj
        Window10VAR_Y0.MyObj = New Memory(True, True, False)
        Window10VAR_Y0.MyObj.proj = proj
        Window10VAR_Y0.MyObj.obj = Window10VAR_Y0
        Window10VAR_Y0.MyObj.VBname = "Window10VAR_Y0"
        Window10VAR_Y0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_Y0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_Y0.MyObj.MyForm.MyObjs(Window10VAR_Y0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_Y0.MyObj
        Window10VAR_Z0.MyObj = New Memory(True, True, False)
        Window10VAR_Z0.MyObj.proj = proj
        Window10VAR_Z0.MyObj.obj = Window10VAR_Z0
        Window10VAR_Z0.MyObj.VBname = "Window10VAR_Z0"
        Window10VAR_Z0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_Z0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_Z0.MyObj.MyForm.MyObjs(Window10VAR_Z0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_Z0.MyObj
        Window10VAR_LX0.MyObj = New Memory(True, True, False)
        Window10VAR_LX0.MyObj.proj = proj
        Window10VAR_LX0.MyObj.obj = Window10VAR_LX0
        Window10VAR_LX0.MyObj.VBname = "Window10VAR_LX0"
        Window10VAR_LX0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_LX0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_LX0.MyObj.MyForm.MyObjs(Window10VAR_LX0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_LX0.MyObj
        Window10VAR_LY0.MyObj = New Memory(True, True, False)
        Window10VAR_LY0.MyObj.proj = proj
        Window10VAR_LY0.MyObj.obj = Window10VAR_LY0
        Window10VAR_LY0.MyObj.VBname = "Window10VAR_LY0"
        Window10VAR_LY0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_LY0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_LY0.MyObj.MyForm.MyObjs(Window10VAR_LY0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_LY0.MyObj
        Window10VAR_N0.MyObj = New Memory(True, True, False)
        Window10VAR_N0.MyObj.proj = proj
        Window10VAR_N0.MyObj.obj = Window10VAR_N0
        Window10VAR_N0.MyObj.VBname = "Window10VAR_N0"
        Window10VAR_N0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10VAR_N0.MyObj.MyForm.MyObjs, 0, 0)
        Window10VAR_N0.MyObj.MyForm.MyObjs(Window10VAR_N0.MyObj.MyForm.MyObjs.Length - 1) = Window10VAR_N0.MyObj
        Window10TEMP_C0.MyObj = New Memory(True, True, False)
        Window10TEMP_C0.MyObj.proj = proj
        Window10TEMP_C0.MyObj.obj = Window10TEMP_C0
        Window10TEMP_C0.MyObj.VBname = "Window10TEMP_C0"
        Window10TEMP_C0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10TEMP_C0.MyObj.MyForm.MyObjs, 0, 0)
        Window10TEMP_C0.MyObj.MyForm.MyObjs(Window10TEMP_C0.MyObj.MyForm.MyObjs.Length - 1) = Window10TEMP_C0.MyObj
        Window10TEMP_F0.MyObj = New Memory(True, True, False)
        Window10TEMP_F0.MyObj.proj = proj
        Window10TEMP_F0.MyObj.obj = Window10TEMP_F0
        Window10TEMP_F0.MyObj.VBname = "Window10TEMP_F0"
        Window10TEMP_F0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10TEMP_F0.MyObj.MyForm.MyObjs, 0, 0)
        Window10TEMP_F0.MyObj.MyForm.MyObjs(Window10TEMP_F0.MyObj.MyForm.MyObjs.Length - 1) = Window10TEMP_F0.MyObj
        Window10TEMP_R0.MyObj = New Memory(True, True, False)
        Window10TEMP_R0.MyObj.proj = proj
        Window10TEMP_R0.MyObj.obj = Window10TEMP_R0
        Window10TEMP_R0.MyObj.VBname = "Window10TEMP_R0"
        Window10TEMP_R0.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10TEMP_R0.MyObj.MyForm.MyObjs, 0, 0)
        Window10TEMP_R0.MyObj.MyForm.MyObjs(Window10TEMP_R0.MyObj.MyForm.MyObjs.Length - 1) = Window10TEMP_R0.MyObj
        ' Memory11, Memory12 and Memory13 close the Memory group and repeat the same steps under
        ' their own names.
        Window10Memory110.MyObj = New Memory(True, True, False)
        Window10Memory110.MyObj.proj = proj
        Window10Memory110.MyObj.obj = Window10Memory110
        Window10Memory110.MyObj.VBname = "Window10Memory110"
        Window10Memory110.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10Memory110.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory110.MyObj.MyForm.MyObjs(Window10Memory110.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory110.MyObj
        Window10Memory120.MyObj = New Memory(True, True, False)
        Window10Memory120.MyObj.proj = proj
        Window10Memory120.MyObj.obj = Window10Memory120
        Window10Memory120.MyObj.VBname = "Window10Memory120"
        Window10Memory120.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10Memory120.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory120.MyObj.MyForm.MyObjs(Window10Memory120.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory120.MyObj
        Window10Memory130.MyObj = New Memory(True, True, False)
        Window10Memory130.MyObj.proj = proj
        Window10Memory130.MyObj.obj = Window10Memory130
        Window10Memory130.MyObj.VBname = "Window10Memory130"
        Window10Memory130.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10Memory130.MyObj.MyForm.MyObjs, 0, 0)
        Window10Memory130.MyObj.MyForm.MyObjs(Window10Memory130.MyObj.MyForm.MyObjs.Length - 1) = Window10Memory130.MyObj
        ' The button is the last visible control registered. It shares the top row with the three
        ' inputs, as laid out in the property section.
        Window10Button10.MyObj = New Button(True, True, False)
        Window10Button10.MyObj.proj = proj
        Window10Button10.MyObj.obj = Window10Button10
        Window10Button10.MyObj.VBname = "Window10Button10"
        Window10Button10.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10Button10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Button10.MyObj.MyForm.MyObjs(Window10Button10.MyObj.MyForm.MyObjs.Length - 1) = Window10Button10.MyObj
        ' The save dialog is registered on the window like the other children but, like the Memory
        ' objects, is not added to Controls.
        Window10Save_dialog10.MyObj = New SaveDialog(True, True, False)
        Window10Save_dialog10.MyObj.proj = proj
        Window10Save_dialog10.MyObj.obj = Window10Save_dialog10
        Window10Save_dialog10.MyObj.VBname = "Window10Save_dialog10"
        Window10Save_dialog10.MyObj.MyForm = Window10Window10.MyObj
        ReDimsO(Window10Save_dialog10.MyObj.MyForm.MyObjs, 0, 0)
        Window10Save_dialog10.MyObj.MyForm.MyObjs(Window10Save_dialog10.MyObj.MyForm.MyObjs.Length - 1) = Window10Save_dialog10.MyObj
        ' A second form wrapper for the helper group is built with the same four flags as the
        ' window and is also its own MyForm. It goes into RunProj.f by the same ReDims and
        ' last-slot steps. Unless ReDims has added a new last slot, this write replaces the
        ' window's entry made earlier.
        _Useful_objects0_Useful_objects0.MyObj = New Forms(True, False, True, False)
        _Useful_objects0_Useful_objects0.MyObj.proj = proj
        _Useful_objects0_Useful_objects0.MyObj.obj = _Useful_objects0_Useful_objects0
        _Useful_objects0_Useful_objects0.MyObj.VBname = "_Useful_objects0_Useful_objects0"
        _Useful_objects0_Useful_objects0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDims(RunProj.f, 0, 0)
        RunProj.f(RunProj.f.Length - 1) = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Useful_objects0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Useful_objects0.MyObj.MyForm.MyObjs(_Useful_objects0_Useful_objects0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Useful_objects0.MyObj
        ' The helpers are Poleznie wrappers, each constructed with a name string. Ten of them
        ' follow, and each gets that same string again as Props.Name further down. Their MyForm is
        ' the helper form, not the window.
        _Useful_objects0_Screen0.MyObj = New Poleznie("_Screen")
        _Useful_objects0_Screen0.MyObj.proj = proj
        _Useful_objects0_Screen0.MyObj.obj = _Useful_objects0_Screen0
        _Useful_objects0_Screen0.MyObj.VBname = "_Useful_objects0_Screen0"
        _Useful_objects0_Screen0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Screen0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Screen0.MyObj.MyForm.MyObjs(_Useful_objects0_Screen0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Screen0.MyObj
        ' Each helper's VBname is "_Useful_objects0" plus its constructor string with spaces
        ' turned into underscores, plus a trailing 0. For example, "_Files and paths" becomes
        ' "_Useful_objects0_Files_and_paths0".
        _Useful_objects0_Files_and_paths0.MyObj = New Poleznie("_Files and paths")
        _Useful_objects0_Files_and_paths0.MyObj.proj = proj
        _Useful_objects0_Files_and_paths0.MyObj.obj = _Useful_objects0_Files_and_paths0
        _Useful_objects0_Files_and_paths0.MyObj.VBname = "_Useful_objects0_Files_and_paths0"
        _Useful_objects0_Files_and_paths0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Files_and_paths0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Files_and_paths0.MyObj.MyForm.MyObjs(_Useful_objects0_Files_and_paths0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Files_and_paths0.MyObj
        _Useful_objects0_Interrupts0.MyObj = New Poleznie("_Interrupts")
        _Useful_objects0_Interrupts0.MyObj.proj = proj
        _Useful_objects0_Interrupts0.MyObj.obj = _Useful_objects0_Interrupts0
        _Useful_objects0_Interrupts0.MyObj.VBname = "_Useful_objects0_Interrupts0"
        _Useful_objects0_Interrupts0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Interrupts0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Interrupts0.MyObj.MyForm.MyObjs(_Useful_objects0_Interrupts0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Interrupts0.MyObj
        _Useful_objects0_System0.MyObj = New Poleznie("_System")
        _Useful_objects0_System0.MyObj.proj = proj
        _Useful_objects0_System0.MyObj.obj = _Useful_objects0_System0
        _Useful_objects0_System0.MyObj.VBname = "_Useful_objects0_System0"
        _Useful_objects0_System0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_System0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_System0.MyObj.MyForm.MyObjs(_Useful_objects0_System0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_System0.MyObj
        _Useful_objects0_Registry0.MyObj = New Poleznie("_Registry")
        _Useful_objects0_Registry0.MyObj.proj = proj
        _Useful_objects0_Registry0.MyObj.obj = _Useful_objects0_Registry0
        _Useful_objects0_Registry0.MyObj.VBname = "_Useful_objects0_Registry0"
        _Useful_objects0_Registry0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Registry0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Registry0.MyObj.MyForm.MyObjs(_Useful_objects0_Registry0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Registry0.MyObj
        _Useful_objects0_Call_event0.MyObj = New Poleznie("_Call event")
        _Useful_objects0_Call_event0.MyObj.proj = proj
        _Useful_objects0_Call_event0.MyObj.obj = _Useful_objects0_Call_event0
        _Useful_objects0_Call_event0.MyObj.VBname = "_Useful_objects0_Call_event0"
        _Useful_objects0_Call_event0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Call_event0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Call_event0.MyObj.MyForm.MyObjs(_Useful_objects0_Call_event0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Call_event0.MyObj
        _Useful_objects0_Text0.MyObj = New Poleznie("_Text")
        _Useful_objects0_Text0.MyObj.proj = proj
        _Useful_objects0_Text0.MyObj.obj = _Useful_objects0_Text0
        _Useful_objects0_Text0.MyObj.VBname = "_Useful_objects0_Text0"
        _Useful_objects0_Text0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Text0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Text0.MyObj.MyForm.MyObjs(_Useful_objects0_Text0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Text0.MyObj
        _Useful_objects0_Show_messange0.MyObj = New Poleznie("_Show messange")
        _Useful_objects0_Show_messange0.MyObj.proj = proj
        _Useful_objects0_Show_messange0.MyObj.obj = _Useful_objects0_Show_messange0
        _Useful_objects0_Show_messange0.MyObj.VBname = "_Useful_objects0_Show_messange0"
        _Useful_objects0_Show_messange0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Show_messange0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Show_messange0.MyObj.MyForm.MyObjs(_Useful_objects0_Show_messange0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Show_messange0.MyObj
        _Useful_objects0_Date0.MyObj = New Poleznie("_Date")
        _Useful_objects0_Date0.MyObj.proj = proj
        _Useful_objects0_Date0.MyObj.obj = _Useful_objects0_Date0
        _Useful_objects0_Date0.MyObj.VBname = "_Useful_objects0_Date0"
        _Useful_objects0_Date0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Date0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Date0.MyObj.MyForm.MyObjs(_Useful_objects0_Date0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Date0.MyObj
        _Useful_objects0_Advanced_tools0.MyObj = New Poleznie("_Advanced tools")
        _Useful_objects0_Advanced_tools0.MyObj.proj = proj
        _Useful_objects0_Advanced_tools0.MyObj.obj = _Useful_objects0_Advanced_tools0
        _Useful_objects0_Advanced_tools0.MyObj.VBname = "_Useful_objects0_Advanced_tools0"
        _Useful_objects0_Advanced_tools0.MyObj.MyForm = _Useful_objects0_Useful_objects0.MyObj
        ReDimsO(_Useful_objects0_Advanced_tools0.MyObj.MyForm.MyObjs, 0, 0)
        _Useful_objects0_Advanced_tools0.MyObj.MyForm.MyObjs(_Useful_objects0_Advanced_tools0.MyObj.MyForm.MyObjs.Length - 1) = _Useful_objects0_Advanced_tools0.MyObj
        ' Only five objects are placed in the window's Controls collection: the three inputs, the
        ' label and the button. The Memory wrappers and the save dialog stay registered in MyObjs
        ' but are not added as child controls of the window.
        Window10Window10.Controls.Add(Window10VAR_R0)
        Window10Window10.Controls.Add(Window10VAR_G0)
        Window10Window10.Controls.Add(Window10VAR_B0)
        Window10Window10.Controls.Add(Window10Label10)
        Window10Window10.Controls.Add(Window10Button10)
        ' BringToFront is called in registration order, so each call lifts its object above those
        ' called before it, and among the added controls the button, called last, ends up on top.
        ' The label starts at Y 40, below the top row's bottom edge of 4 + 27 = 31, so the added
        ' controls do not overlap.
        Window10VAR_R0.BringToFront()
        Window10VAR_G0.BringToFront()
        Window10VAR_B0.BringToFront()
        Window10Label10.BringToFront()
        Window10TEMP0.BringToFront()
        Window10VAR_X0.BringToFront()
        Window10VAR_Y0.BringToFront()
        Window10VAR_Z0.BringToFront()
        Window10VAR_LX0.BringToFront()
        Window10VAR_LY0.BringToFront()
        Window10VAR_N0.BringToFront()
        Window10TEMP_C0.BringToFront()
        Window10TEMP_F0.BringToFront()
        Window10TEMP_R0.BringToFront()
        Window10Memory110.BringToFront()
        Window10Memory120.BringToFront()
        Window10Memory130.BringToFront()
        Window10Button10.BringToFront()
        Window10Save_dialog10.BringToFront()
        ' Window properties are written as text such as "Yes", "No", "Nothing" or "Sys", and each
        ' passes through perevesti with True before assignment. Any conversion to the property's
        ' own type happens in perevesti, in the setter or in the assignment itself.
        Window10Window10.Props.AllowRunCopies = perevesti("Yes", True)
        Window10Window10.Props.AssociateWithExtensions = perevesti("", True)
        ' Numeric properties wrap the perevesti result in CInt, which parses the returned text. A
        ' result that is not numeric text would raise InvalidCastException out of Initial at this
        ' point.
        Window10Window10.Props.AutoScrollMinSizeHeight = CInt(perevesti("0", True))
        Window10Window10.Props.AutoScrollMinSizeWidth = CInt(perevesti("0", True))
        Window10Window10.Props.AutoScrollPositionX = CInt(perevesti("0", True))
        Window10Window10.Props.AutoScrollPositionY = CInt(perevesti("0", True))
        Window10Window10.Props.AutoRun = perevesti("No", True)
        Window10Window10.Props.BackColor = perevesti("Sys", True)
        Window10Window10.Props.BackgroundImage = perevesti("Nothing", True)
        Window10Window10.Props.BackgroundImageLayout = perevesti("Tile", True)
        ' ContextMenuStrip and MainMenuStrip are indexed setters given the argument True and the
        ' text "Nothing". The same True argument is used for ContextMenuStrip on each visible
        ' child below.
        Window10Window10.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Window10.Props.ControlBox = perevesti("Yes", True)
        Window10Window10.Props.Cursor = perevesti("Default", True)
        Window10Window10.Props.Enabled = perevesti("Yes", True)
        Window10Window10.Props.ForbidClose = perevesti("No", True)
        Window10Window10.Props.ForbidMaximize = perevesti("No", True)
        Window10Window10.Props.ForbidMinimize = perevesti("No", True)
        Window10Window10.Props.ForeColor = perevesti("Black", True)
        Window10Window10.Props.FormBorderStyle = perevesti("Normal", True)
        Window10Window10.Props.Icon = perevesti("Nothing", True)
        ' Index is passed as text without CInt, unlike TabIndex and the size values, so its setter
        ' receives whatever perevesti returns.
        Window10Window10.Props.Index = perevesti("0", True)
        Window10Window10.Props.MainForm = perevesti("Yes", True)
        Window10Window10.Props.MainMenuStrip(True) = perevesti("Nothing", True)
        Window10Window10.Props.MaximumHeight = CInt(perevesti("0", True))
        Window10Window10.Props.MaximumWidth = CInt(perevesti("0", True))
        Window10Window10.Props.MinimumHeight = CInt(perevesti("0", True))
        Window10Window10.Props.MinimumWidth = CInt(perevesti("0", True))
        Window10Window10.Props.Name = perevesti("Window1", True)
        Window10Window10.Props.Opacity = CInt(perevesti("100", True))
        Window10Window10.Props.Scroll = perevesti("No", True)
        Window10Window10.Props.ShowIcon = perevesti("Yes", True)
        Window10Window10.Props.ShowInTaskbar = perevesti("Yes", True)
        Window10Window10.Props.ShowInTray = perevesti("No", True)
        ' The start position is the text "specified coordinates", and the coordinates assigned
        ' below are X 0 and Y 0.
        Window10Window10.Props.StartPosition = perevesti("specified coordinates", True)
        Window10Window10.Props.TabIndex = CInt(perevesti("0", True))
        Window10Window10.Props.TabStop = perevesti("Yes", True)
        Window10Window10.Props.Tag = perevesti("", True)
        Window10Window10.Props.Text = perevesti("Color Properties", True)
        Window10Window10.Props.ToolTip = perevesti("", True)
        Window10Window10.Props.TopMost = perevesti("No", True)
        Window10Window10.Props.TransparentcyKey = perevesti("Nothing", True)
        ' StatusTemp is set on the window itself rather than on Props, and it takes the literal
        ' "Normal" directly without perevesti.
        Window10Window10.StatusTemp = "Normal"
        Window10Window10.Props.X = CInt(perevesti("0", True))
        Window10Window10.Props.Y = CInt(perevesti("0", True))
        ' The window is 500 wide by 320 high. The label's right edge at 495 and bottom at 311 fit
        ' inside it.
        Window10Window10.Props.Height = CInt(perevesti("320", True))
        Window10Window10.Props.Width = CInt(perevesti("500", True))
        ' Visible is set only after X, Y, Height and Width already hold their values.
        Window10Window10.Props.Visible = perevesti("Yes", True)
        ' Height and Width are assigned a second time after Visible, so whatever the Visible
        ' setter does to the size, the size left in place is 320 by 500. The same
        ' Visible-then-size repeat appears for each visible child below.
        Window10Window10.Props.Height = CInt(perevesti("320", True))
        Window10Window10.Props.Width = CInt(perevesti("500", True))
        ' The three text boxes get identical settings except Name and X, all at Y 4.
        Window10VAR_R0.Props.AllowInput = perevesti("All", True)
        Window10VAR_R0.Props.Anchor = perevesti("Left_top", True)
        Window10VAR_R0.Props.BackColor = perevesti("White", True)
        Window10VAR_R0.Props.BorderStyle = perevesti("3d", True)
        Window10VAR_R0.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10VAR_R0.Props.Dock = perevesti("Nothing", True)
        Window10VAR_R0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_R0.Props.FontBold = perevesti("No", True)
        Window10VAR_R0.Props.FontFamily = perevesti("segoe ui", True)
        Window10VAR_R0.Props.FontItalic = perevesti("No", True)
        ' FontSize goes through CInt, so a fractional size in the text would be rounded to a whole
        ' number; "11" passes unchanged.
        Window10VAR_R0.Props.FontSize = CInt(perevesti("11", True))
        Window10VAR_R0.Props.FontStrikeout = perevesti("No", True)
        Window10VAR_R0.Props.FontUnderline = perevesti("No", True)
        Window10VAR_R0.Props.ForeColor = perevesti("White", True)
        Window10VAR_R0.Props.HideSelection = perevesti("No", True)
        Window10VAR_R0.Props.Index = perevesti("0", True)
        Window10VAR_R0.Props.MaximumHeight = CInt(perevesti("0", True))
        ' MaximumLength 32767 is 2^15 - 1 and fits in an Integer, so CInt converts it without
        ' overflow.
        Window10VAR_R0.Props.MaximumLength = CInt(perevesti("32767", True))
        Window10VAR_R0.Props.MaximumWidth = CInt(perevesti("0", True))
        Window10VAR_R0.Props.MinimumHeight = CInt(perevesti("0", True))
        Window10VAR_R0.Props.MinimumWidth = CInt(perevesti("0", True))
        Window10VAR_R0.Props.MultiLine = perevesti("No", True)
        ' Props.Name "VAR R" is the design name with a space. The VBname set earlier follows the
        ' form "Window10" plus the name with spaces turned into underscores plus "0", giving
        ' "Window10VAR_R0". The two values are stored separately.
        Window10VAR_R0.Props.Name = perevesti("VAR R", True)
        Window10VAR_R0.Props.PasswordChar = perevesti("", True)
        Window10VAR_R0.Props.ReadOnly = perevesti("No", True)
        Window10VAR_R0.Props.ScrollBars = perevesti("No", True)
        Window10VAR_R0.Props.SelectedText = perevesti("", True)
        Window10VAR_R0.Props.SelectionLength = perevesti("0", True)
        ' SelectionStart and SelectionLength are passed as text without CInt, unlike FontSize and
        ' MaximumLength.
        Window10VAR_R0.Props.SelectionStart = perevesti("1", True)
        Window10VAR_R0.Props.TabIndex = CInt(perevesti("0", True))
        Window10VAR_R0.Props.TabStop = perevesti("Yes", True)
        Window10VAR_R0.Props.Tag = perevesti("", True)
        Window10VAR_R0.Props.Text = perevesti("", True)
        Window10VAR_R0.Props.TextPosition = perevesti("On left", True)
        Window10VAR_R0.Props.ToolTip = perevesti("", True)
        Window10VAR_R0.Props.WordWrap = perevesti("Yes", True)
        ' The inputs sit on one row at Y 4, each 135 wide and 27 high, with X at 4, 144 and 284.
        ' The red one ends at 4 + 135 = 139, a 5-pixel gap gives 144, and 144 + 135 + 5 = 284.
        Window10VAR_R0.Props.X = CInt(perevesti("4", True))
        Window10VAR_R0.Props.Y = CInt(perevesti("4", True))
        Window10VAR_R0.Props.Height = CInt(perevesti("27", True))
        Window10VAR_R0.Props.Width = CInt(perevesti("135", True))
        Window10VAR_R0.Props.Visible = perevesti("Yes", True)
        Window10VAR_R0.Props.Height = CInt(perevesti("27", True))
        Window10VAR_R0.Props.Width = CInt(perevesti("135", True))
        Window10VAR_G0.Props.AllowInput = perevesti("All", True)
        Window10VAR_G0.Props.Anchor = perevesti("Left_top", True)
        Window10VAR_G0.Props.BackColor = perevesti("White", True)
        Window10VAR_G0.Props.BorderStyle = perevesti("3d", True)
        Window10VAR_G0.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10VAR_G0.Props.Dock = perevesti("Nothing", True)
        Window10VAR_G0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_G0.Props.FontBold = perevesti("No", True)
        Window10VAR_G0.Props.FontFamily = perevesti("segoe ui", True)
        Window10VAR_G0.Props.FontItalic = perevesti("No", True)
        Window10VAR_G0.Props.FontSize = CInt(perevesti("11", True))
        Window10VAR_G0.Props.FontStrikeout = perevesti("No", True)
        Window10VAR_G0.Props.FontUnderline = perevesti("No", True)
        Window10VAR_G0.Props.ForeColor = perevesti("White", True)
        Window10VAR_G0.Props.HideSelection = perevesti("No", True)
        Window10VAR_G0.Props.Index = perevesti("0", True)
        Window10VAR_G0.Props.MaximumHeight = CInt(perevesti("0", True))
        Window10VAR_G0.Props.MaximumLength = CInt(perevesti("32767", True))
        Window10VAR_G0.Props.MaximumWidth = CInt(perevesti("0", True))
        Window10VAR_G0.Props.MinimumHeight = CInt(perevesti("0", True))
        Window10VAR_G0.Props.MinimumWidth = CInt(perevesti("0", True))
        Window10VAR_G0.Props.MultiLine = perevesti("No", True)
        Window10VAR_G0.Props.Name = perevesti("VAR G", True)
        Window10VAR_G0.Props.PasswordChar = perevesti("", True)
        Window10VAR_G0.Props.ReadOnly = perevesti("No", True)
        Window10VAR_G0.Props.ScrollBars = perevesti("No", True)
        Window10VAR_G0.Props.SelectedText = perevesti("", True)
        Window10VAR_G0.Props.SelectionLength = perevesti("0", True)
        Window10VAR_G0.Props.SelectionStart = perevesti("1", True)
        Window10VAR_G0.Props.TabIndex = CInt(perevesti("0", True))
        Window10VAR_G0.Props.TabStop = perevesti("Yes", True)
        Window10VAR_G0.Props.Tag = perevesti("", True)
        Window10VAR_G0.Props.Text = perevesti("", True)
        Window10VAR_G0.Props.TextPosition = perevesti("On left", True)
        Window10VAR_G0.Props.ToolTip = perevesti("", True)
        Window10VAR_G0.Props.WordWrap = perevesti("Yes", True)
        ' The green input starts 5 pixels after the red one ends at 139.
        Window10VAR_G0.Props.X = CInt(perevesti("144", True))
        Window10VAR_G0.Props.Y = CInt(perevesti("4", True))
        Window10VAR_G0.Props.Height = CInt(perevesti("27", True))
        Window10VAR_G0.Props.Width = CInt(perevesti("135", True))
        Window10VAR_G0.Props.Visible = perevesti("Yes", True)
        Window10VAR_G0.Props.Height = CInt(perevesti("27", True))
        Window10VAR_G0.Props.Width = CInt(perevesti("135", True))
        Window10VAR_B0.Props.AllowInput = perevesti("All", True)
        Window10VAR_B0.Props.Anchor = perevesti("Left_top", True)
        Window10VAR_B0.Props.BackColor = perevesti("White", True)
        Window10VAR_B0.Props.BorderStyle = perevesti("3d", True)
        Window10VAR_B0.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10VAR_B0.Props.Dock = perevesti("Nothing", True)
        Window10VAR_B0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_B0.Props.FontBold = perevesti("No", True)
        Window10VAR_B0.Props.FontFamily = perevesti("segoe ui", True)
        Window10VAR_B0.Props.FontItalic = perevesti("No", True)
        Window10VAR_B0.Props.FontSize = CInt(perevesti("11", True))
        Window10VAR_B0.Props.FontStrikeout = perevesti("No", True)
        Window10VAR_B0.Props.FontUnderline = perevesti("No", True)
        Window10VAR_B0.Props.ForeColor = perevesti("White", True)
        Window10VAR_B0.Props.HideSelection = perevesti("No", True)
        Window10VAR_B0.Props.Index = perevesti("0", True)
        Window10VAR_B0.Props.MaximumHeight = CInt(perevesti("0", True))
        Window10VAR_B0.Props.MaximumLength = CInt(perevesti("32767", True))
        Window10VAR_B0.Props.MaximumWidth = CInt(perevesti("0", True))
        Window10VAR_B0.Props.MinimumHeight = CInt(perevesti("0", True))
        Window10VAR_B0.Props.MinimumWidth = CInt(perevesti("0", True))
        Window10VAR_B0.Props.MultiLine = perevesti("No", True)
        Window10VAR_B0.Props.Name = perevesti("VAR B", True)
        Window10VAR_B0.Props.PasswordChar = perevesti("", True)
        Window10VAR_B0.Props.ReadOnly = perevesti("No", True)
        Window10VAR_B0.Props.ScrollBars = perevesti("No", True)
        Window10VAR_B0.Props.SelectedText = perevesti("", True)
        Window10VAR_B0.Props.SelectionLength = perevesti("0", True)
        Window10VAR_B0.Props.SelectionStart = perevesti("1", True)
        Window10VAR_B0.Props.TabIndex = CInt(perevesti("0", True))
        Window10VAR_B0.Props.TabStop = perevesti("Yes", True)
        Window10VAR_B0.Props.Tag = perevesti("", True)
        Window10VAR_B0.Props.Text = perevesti("", True)
        Window10VAR_B0.Props.TextPosition = perevesti("On left", True)
        Window10VAR_B0.Props.ToolTip = perevesti("", True)
        Window10VAR_B0.Props.WordWrap = perevesti("Yes", True)
        ' The blue input ends at 284 + 135 = 419, one pixel before the button at X 420.
        Window10VAR_B0.Props.X = CInt(perevesti("284", True))
        Window10VAR_B0.Props.Y = CInt(perevesti("4", True))
        Window10VAR_B0.Props.Height = CInt(perevesti("27", True))
        Window10VAR_B0.Props.Width = CInt(perevesti("135", True))
        Window10VAR_B0.Props.Visible = perevesti("Yes", True)
        Window10VAR_B0.Props.Height = CInt(perevesti("27", True))
        Window10VAR_B0.Props.Width = CInt(perevesti("135", True))
        ' The label covers the area under the input row. It uses consolas at size 11, aligns its
        ' text "top left" and has no initial text.
        Window10Label10.Props.Anchor = perevesti("Left_top", True)
        Window10Label10.Props.AutoEllipsis = perevesti("Yes", True)
        Window10Label10.Props.BackColor = perevesti("Sys", True)
        Window10Label10.Props.BackgroundImage = perevesti("Nothing", True)
        Window10Label10.Props.BackgroundImageLayout = perevesti("Tile", True)
        Window10Label10.Props.BorderStyle = perevesti("Nothing", True)
        Window10Label10.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Label10.Props.Cursor = perevesti("Default", True)
        Window10Label10.Props.Dock = perevesti("Nothing", True)
        Window10Label10.Props.Enabled = perevesti("Yes", True)
        Window10Label10.Props.FontBold = perevesti("No", True)
        Window10Label10.Props.FontFamily = perevesti("consolas", True)
        Window10Label10.Props.FontItalic = perevesti("No", True)
        Window10Label10.Props.FontSize = CInt(perevesti("11", True))
        Window10Label10.Props.FontStrikeout = perevesti("No", True)
        Window10Label10.Props.FontUnderline = perevesti("No", True)
        Window10Label10.Props.ForeColor = perevesti("Black", True)
        Window10Label10.Props.Image = perevesti("Nothing", True)
        Window10Label10.Props.ImageAlign = perevesti("Center", True)
        Window10Label10.Props.Index = perevesti("0", True)
        Window10Label10.Props.MaximumHeight = CInt(perevesti("0", True))
        Window10Label10.Props.MaximumWidth = CInt(perevesti("0", True))
        Window10Label10.Props.MinimumHeight = CInt(perevesti("0", True))
        Window10Label10.Props.MinimumWidth = CInt(perevesti("0", True))
        Window10Label10.Props.Name = perevesti("Label1", True)
        Window10Label10.Props.PaddingBottom = CInt(perevesti("0", True))
        Window10Label10.Props.PaddingLeft = CInt(perevesti("0", True))
        Window10Label10.Props.PaddingRight = CInt(perevesti("0", True))
        Window10Label10.Props.PaddingTop = CInt(perevesti("0", True))
        Window10Label10.Props.TabIndex = CInt(perevesti("0", True))
        Window10Label10.Props.TabStop = perevesti("Yes", True)
        Window10Label10.Props.Tag = perevesti("", True)
        Window10Label10.Props.Text = perevesti("", True)
        Window10Label10.Props.TextAlign = perevesti("top left", True)
        Window10Label10.Props.ToolTip = perevesti("", True)
        ' The label at (4, 40) with size 491 by 271 reaches 495 on the right and 311 at the
        ' bottom. That leaves 5 pixels of the window's 500 width and 9 of its 320 height.
        Window10Label10.Props.X = CInt(perevesti("4", True))
        Window10Label10.Props.Y = CInt(perevesti("40", True))
        Window10Label10.Props.Height = CInt(perevesti("271", True))
        Window10Label10.Props.Width = CInt(perevesti("491", True))
        Window10Label10.Props.Visible = perevesti("Yes", True)
        Window10Label10.Props.Height = CInt(perevesti("271", True))
        Window10Label10.Props.Width = CInt(perevesti("491", True))
        ' Each Memory object takes only seven properties: Enabled, Index, Name, Tag, X, Y and
        ' Value. None of them gets a size or Visible.
        Window10TEMP0.Props.Enabled = perevesti("Yes", True)
        Window10TEMP0.Props.Index = perevesti("0", True)
        Window10TEMP0.Props.Name = perevesti("TEMP", True)
        Window10TEMP0.Props.Tag = perevesti("", True)
        Window10TEMP0.Props.X = CInt(perevesti("4", True))
        Window10TEMP0.Props.Y = CInt(perevesti("4", True))
        Window10TEMP0.Props.Value = perevesti("", True)
        Window10VAR_X0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_X0.Props.Index = perevesti("0", True)
        Window10VAR_X0.Props.Name = perevesti("VAR X", True)
        Window10VAR_X0.Props.Tag = perevesti("", True)
        ' The Memory positions step by 4. TEMP sits at (4, 4) and VAR X at (8, 8). After that Y
        ' stays at 12 while X goes 12, 16, 20 and so on, up to 52 for Memory13.
        Window10VAR_X0.Props.X = CInt(perevesti("8", True))
        Window10VAR_X0.Props.Y = CInt(perevesti("8", True))
        Window10VAR_X0.Props.Value = perevesti("", True)
        Window10VAR_Y0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_Y0.Props.Index = perevesti("0", True)
        Window10VAR_Y0.Props.Name = perevesti("VAR Y", True)
        Window10VAR_Y0.Props.Tag = perevesti("", True)
        Window10VAR_Y0.Props.X = CInt(perevesti("12", True))
        Window10VAR_Y0.Props.Y = CInt(perevesti("12", True))
        Window10VAR_Y0.Props.Value = perevesti("", True)
        Window10VAR_Z0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_Z0.Props.Index = perevesti("0", True)
        Window10VAR_Z0.Props.Name = perevesti("VAR Z", True)
        Window10VAR_Z0.Props.Tag = perevesti("", True)
        Window10VAR_Z0.Props.X = CInt(perevesti("16", True))
        Window10VAR_Z0.Props.Y = CInt(perevesti("12", True))
        Window10VAR_Z0.Props.Value = perevesti("", True)
        Window10VAR_LX0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_LX0.Props.Index = perevesti("0", True)
        Window10VAR_LX0.Props.Name = perevesti("VAR LX", True)
        Window10VAR_LX0.Props.Tag = perevesti("", True)
        Window10VAR_LX0.Props.X = CInt(perevesti("20", True))
        Window10VAR_LX0.Props.Y = CInt(perevesti("12", True))
        Window10VAR_LX0.Props.Value = perevesti("", True)
        Window10VAR_LY0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_LY0.Props.Index = perevesti("0", True)
        Window10VAR_LY0.Props.Name = perevesti("VAR LY", True)
        Window10VAR_LY0.Props.Tag = perevesti("", True)
        Window10VAR_LY0.Props.X = CInt(perevesti("24", True))
        Window10VAR_LY0.Props.Y = CInt(perevesti("12", True))
        Window10VAR_LY0.Props.Value = perevesti("", True)
        Window10VAR_N0.Props.Enabled = perevesti("Yes", True)
        Window10VAR_N0.Props.Index = perevesti("0", True)
        Window10VAR_N0.Props.Name = perevesti("VAR N", True)
        Window10VAR_N0.Props.Tag = perevesti("", True)
        Window10VAR_N0.Props.X = CInt(perevesti("28", True))
        Window10VAR_N0.Props.Y = CInt(perevesti("12", True))
        Window10VAR_N0.Props.Value = perevesti("", True)
        Window10TEMP_C0.Props.Enabled = perevesti("Yes", True)
        Window10TEMP_C0.Props.Index = perevesti("0", True)
        Window10TEMP_C0.Props.Name = perevesti("TEMP C", True)
        Window10TEMP_C0.Props.Tag = perevesti("", True)
        Window10TEMP_C0.Props.X = CInt(perevesti("32", True))
        Window10TEMP_C0.Props.Y = CInt(perevesti("12", True))
        Window10TEMP_C0.Props.Value = perevesti("", True)
        Window10TEMP_F0.Props.Enabled = perevesti("Yes", True)
        Window10TEMP_F0.Props.Index = perevesti("0", True)
        Window10TEMP_F0.Props.Name = perevesti("TEMP F", True)
        Window10TEMP_F0.Props.Tag = perevesti("", True)
        Window10TEMP_F0.Props.X = CInt(perevesti("36", True))
        Window10TEMP_F0.Props.Y = CInt(perevesti("12", True))
        Window10TEMP_F0.Props.Value = perevesti("", True)
        Window10TEMP_R0.Props.Enabled = perevesti("Yes", True)
        Window10TEMP_R0.Props.Index = perevesti("0", True)
        Window10TEMP_R0.Props.Name = perevesti("TEMP R", True)
        Window10TEMP_R0.Props.Tag = perevesti("", True)
        Window10TEMP_R0.Props.X = CInt(perevesti("40", True))
        Window10TEMP_R0.Props.Y = CInt(perevesti("12", True))
        Window10TEMP_R0.Props.Value = perevesti("", True)
        Window10Memory110.Props.Enabled = perevesti("Yes", True)
        Window10Memory110.Props.Index = perevesti("0", True)
        Window10Memory110.Props.Name = perevesti("Memory11", True)
        Window10Memory110.Props.Tag = perevesti("", True)
        Window10Memory110.Props.X = CInt(perevesti("44", True))
        Window10Memory110.Props.Y = CInt(perevesti("12", True))
        Window10Memory110.Props.Value = perevesti("", True)
        Window10Memory120.Props.Enabled = perevesti("Yes", True)
        Window10Memory120.Props.Index = perevesti("0", True)
        Window10Memory120.Props.Name = perevesti("Memory12", True)
        Window10Memory120.Props.Tag = perevesti("", True)
        Window10Memory120.Props.X = CInt(perevesti("48", True))
        Window10Memory120.Props.Y = CInt(perevesti("12", True))
        Window10Memory120.Props.Value = perevesti("", True)
        Window10Memory130.Props.Enabled = perevesti("Yes", True)
        Window10Memory130.Props.Index = perevesti("0", True)
        Window10Memory130.Props.Name = perevesti("Memory13", True)
        Window10Memory130.Props.Tag = perevesti("", True)
        Window10Memory130.Props.X = CInt(perevesti("52", True))
        Window10Memory130.Props.Y = CInt(perevesti("12", True))
        Window10Memory130.Props.Value = perevesti("", True)
        ' The button is captioned "Save" and uses segoe ui at size 9 rather than 11. Its BackColor
        ' is "Nothing", where the window and the label use "Sys".
        Window10Button10.Props.Anchor = perevesti("Left_top", True)
        Window10Button10.Props.AutoEllipsis = perevesti("Yes", True)
        Window10Button10.Props.BackColor = perevesti("Nothing", True)
        Window10Button10.Props.BackgroundImage = perevesti("Nothing", True)
        Window10Button10.Props.BackgroundImageLayout = perevesti("Tile", True)
        Window10Button10.Props.ContextMenuStrip(True) = perevesti("Nothing", True)
        Window10Button10.Props.Cursor = perevesti("Default", True)
        Window10Button10.Props.Dock = perevesti("Nothing", True)
        Window10Button10.Props.Enabled = perevesti("Yes", True)
        Window10Button10.Props.FlatStyle = perevesti("Default", True)
        Window10Button10.Props.FontBold = perevesti("No", True)
        Window10Button10.Props.FontFamily = perevesti("segoe ui", True)
        Window10Button10.Props.FontItalic = perevesti("No", True)
        Window10Button10.Props.FontSize = CInt(perevesti("9", True))
        Window10Button10.Props.FontStrikeout = perevesti("No", True)
        Window10Button10.Props.FontUnderline = perevesti("No", True)
        Window10Button10.Props.ForeColor = perevesti("Black", True)
        Window10Button10.Props.Image = perevesti("Nothing", True)
        Window10Button10.Props.ImageAlign = perevesti("Center", True)
        Window10Button10.Props.Index = perevesti("0", True)
        Window10Button10.Props.MaximumHeight = CInt(perevesti("0", True))
        Window10Button10.Props.MaximumWidth = CInt(perevesti("0", True))
        Window10Button10.Props.MinimumHeight = CInt(perevesti("0", True))
        Window10Button10.Props.MinimumWidth = CInt(perevesti("0", True))
        Window10Button10.Props.Name = perevesti("Button1", True)
        Window10Button10.Props.PaddingBottom = CInt(perevesti("0", True))
        Window10Button10.Props.PaddingLeft = CInt(perevesti("0", True))
        Window10Button10.Props.PaddingRight = CInt(perevesti("0", True))
        Window10Button10.Props.PaddingTop = CInt(perevesti("0", True))
        Window10Button10.Props.TabIndex = CInt(perevesti("0", True))
        Window10Button10.Props.TabStop = perevesti("Yes", True)
        Window10Button10.Props.Tag = perevesti("", True)
        Window10Button10.Props.Text = perevesti("Save", True)
        Window10Button10.Props.TextAlign = perevesti("center", True)
        Window10Button10.Props.TextImageRelation = perevesti("Overlay", True)
        Window10Button10.Props.ToolTip = perevesti("", True)
        ' The button sits at X 420 with width 75, so it reaches 495 and lines up with the label's
        ' right edge. Its Y of 4 and height of 27 match the inputs.
        Window10Button10.Props.X = CInt(perevesti("420", True))
        Window10Button10.Props.Y = CInt(perevesti("4", True))
        Window10Button10.Props.Height = CInt(perevesti("27", True))
        Window10Button10.Props.Width = CInt(perevesti("75", True))
        Window10Button10.Props.Visible = perevesti("Yes", True)
        Window10Button10.Props.Height = CInt(perevesti("27", True))
        Window10Button10.Props.Width = CInt(perevesti("75", True))
        ' The dialog is set with CheckFileExists "No" and CheckPathExists "Yes", both passed as
        ' text through perevesti like the other values.
        Window10Save_dialog10.Props.CheckFileExists = perevesti("No", True)
        Window10Save_dialog10.Props.CheckPathExists = perevesti("Yes", True)
        Window10Save_dialog10.Props.DefaultExt = perevesti("", True)
        Window10Save_dialog10.Props.FileName = perevesti("", True)
        ' The filter holds a single description|pattern pair matching .ini files, and FilterIndex
        ' "1" points at that pair when counting from one.
        Window10Save_dialog10.Props.Filter = perevesti("ASCII Text|*.ini", True)
        Window10Save_dialog10.Props.FilterIndex = perevesti("1", True)
        Window10Save_dialog10.Props.Index = perevesti("0", True)
        Window10Save_dialog10.Props.InitialDirectory = perevesti("", True)
        Window10Save_dialog10.Props.Name = perevesti("Save dialog1", True)
        Window10Save_dialog10.Props.Tag = perevesti("", True)
        Window10Save_dialog10.Props.Title = perevesti("", True)
        ' The dialog is placed at (56, 8), continuing the 4-pixel step after Memory13 at X 52.
        Window10Save_dialog10.Props.X = CInt(perevesti("56", True))
        Window10Save_dialog10.Props.Y = CInt(perevesti("8", True))
        ' Helper names are assigned as plain literals without perevesti, and they repeat the
        ' strings given to the Poleznie constructors.
        _Useful_objects0_Useful_objects0.Props.Name = "_Useful objects"
        _Useful_objects0_Screen0.Props.Name = "_Screen"
        _Useful_objects0_Files_and_paths0.Props.Name = "_Files and paths"
        _Useful_objects0_Interrupts0.Props.Name = "_Interrupts"
        _Useful_objects0_System0.Props.Name = "_System"
        _Useful_objects0_Registry0.Props.Name = "_Registry"
        _Useful_objects0_Call_event0.Props.Name = "_Call event"
        _Useful_objects0_Text0.Props.Name = "_Text"
        _Useful_objects0_Show_messange0.Props.Name = "_Show messange"
        _Useful_objects0_Date0.Props.Name = "_Date"
        _Useful_objects0_Advanced_tools0.Props.Name = "_Advanced tools"
        ' Load runs for the window first and then for its children in registration order. It is
        ' called only for the twenty Window1 objects; the helper group gets no Load here.
        Window10Window10.Load()
        Window10VAR_R0.Load()
        Window10VAR_G0.Load()
        Window10VAR_B0.Load()
        Window10Label10.Load()
        Window10TEMP0.Load()
        Window10VAR_X0.Load()
        Window10VAR_Y0.Load()
        Window10VAR_Z0.Load()
        Window10VAR_LX0.Load()
        Window10VAR_LY0.Load()
        Window10VAR_N0.Load()
        Window10TEMP_C0.Load()
        Window10TEMP_F0.Load()
        Window10TEMP_R0.Load()
        Window10Memory110.Load()
        Window10Memory120.Load()
        Window10Memory130.Load()
        Window10Button10.Load()
        Window10Save_dialog10.Load()
        ' GetAllObjects runs after all twenty loads, while isINITIALIZATED is still True.
        RunProj.GetAllObjects()
        ' The flag is cleared here, before any create event, so the RaiseCreate calls below run
        ' with it False.
        RunProj.isINITIALIZATED = False
        ' Create events are raised for the children first, in registration order, and for the
        ' window last. The helper objects get no RaiseCreate here.
        Window10VAR_R0.RaiseCreate()
        Window10VAR_G0.RaiseCreate()
        Window10VAR_B0.RaiseCreate()
        Window10Label10.RaiseCreate()
        Window10TEMP0.RaiseCreate()
        Window10VAR_X0.RaiseCreate()
        Window10VAR_Y0.RaiseCreate()
        Window10VAR_Z0.RaiseCreate()
        Window10VAR_LX0.RaiseCreate()
        Window10VAR_LY0.RaiseCreate()
        Window10VAR_N0.RaiseCreate()
        Window10TEMP_C0.RaiseCreate()
        Window10TEMP_F0.RaiseCreate()
        Window10TEMP_R0.RaiseCreate()
        Window10Memory110.RaiseCreate()
        Window10Memory120.RaiseCreate()
        Window10Memory130.RaiseCreate()
        Window10Button10.RaiseCreate()
        Window10Save_dialog10.RaiseCreate()
        ' The window's create event comes only after all nineteen of its children have raised
        ' theirs.
        Window10Window10.RaiseCreate()
    End Sub
End Module
