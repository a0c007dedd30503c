' The rest of the generated module: the running project, the objects that Initial() builds,
' the start and the event handlers.
Partial Module CodeAlg
    ''' <summary>
    ''' RunProj and proj are the same Project under two names; MainWindow searches its forms array
    ''' f, which Initial fills.
    ''' </summary>
    Public RunProj As New Project
    Public proj As Project = RunProj

    ''' <summary>
    ''' Only the three text boxes and the button are declared WithEvents, so only they can appear in
    ''' the Handles clauses below.
    ''' </summary>
    Friend Window10Window10 As New FormControl
    Friend WithEvents Window10VAR_R0 As New TextBoksControl
    Friend WithEvents Window10VAR_G0 As New TextBoksControl
    Friend WithEvents Window10VAR_B0 As New TextBoksControl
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
    Friend WithEvents Window10Button10 As New ButtonControl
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
        ' Initial must run first, because MainWindow searches RunProj.f and the controls get their
        ' Props there; Application.Run returns when the form closes.
        Initial()
        Application.Run(MainWindow())
    End Sub

    ' The form of the project whose MainForm is "Yes".
    Function MainWindow() As Form
        ' First throws when no form has MainForm set to "Yes"; with several, the earliest in f
        ' wins. obj is typed Object, so it converts to Form late.
        Return RunProj.f.First(Function(form) form.obj.Props.MainForm = "Yes").obj
    End Function

    ' A box holds a value when its text is a whole number from 0 to 255, and then shows its channel's
    ' colour. With all three, each quantity is kept in its Memory and read back from there.
    Private Sub Window10VAR_RGB_TextChanged(sender As Object, e As EventArgs) Handles Window10VAR_R0.TextChanged, Window10VAR_G0.TextChanged, Window10VAR_B0.TextChanged
        ' Byte.TryParse fails on empty text, values over 255, negatives and fractions, leaving the
        ' channel 0. All three boxes are tested on every change, so one handler serves them all.
        Dim r, g, b As Byte
        Dim hasR = Byte.TryParse(Window10VAR_R0.Text, r)
        Dim hasG = Byte.TryParse(Window10VAR_G0.Text, g)
        Dim hasB = Byte.TryParse(Window10VAR_B0.Text, b)
        ' A valid box shows its channel alone, e.g. "10" in R gives (10, 0, 0); an invalid one
        ' turns white.
        Window10VAR_R0.BackColor = If(hasR, Color.FromArgb(r, 0, 0), Color.White)
        Window10VAR_G0.BackColor = If(hasG, Color.FromArgb(0, g, 0), Color.White)
        Window10VAR_B0.BackColor = If(hasB, Color.FromArgb(0, 0, b), Color.White)
        ' While any box is invalid the label is emptied, and the memories keep the values of the
        ' last complete input.
        If Not (hasR And hasG And hasB) Then
            Window10Label10.Text = ""
            Return
        End If
        Window10Memory110.Value = Linear(r)
        Window10Memory120.Value = Linear(g)
        Window10Memory130.Value = Linear(b)
        ' Value is Object, so this arithmetic binds late to the Double that Linear stored. For
        ' white each linear channel is 1, giving X = 100 × 0.9505 = 95.05, Y = 100 and Z = 108.9.
        Window10VAR_X0.Value = 100 * (0.4124 * Window10Memory110.Value + 0.3576 * Window10Memory120.Value + 0.1805 * Window10Memory130.Value)
        Window10VAR_Y0.Value = 100 * (0.2126 * Window10Memory110.Value + 0.7152 * Window10Memory120.Value + 0.0722 * Window10Memory130.Value)
        Window10VAR_Z0.Value = 100 * (0.0193 * Window10Memory110.Value + 0.1192 * Window10Memory120.Value + 0.9505 * Window10Memory130.Value)
        ' x and y are each coordinate's share of X + Y + Z, so white gives 95.05 / 303.95 = 0.3127
        ' and 0.3290. For black the sum is zero, and Double division yields NaN rather than an
        ' error.
        Window10VAR_LX0.Value = Window10VAR_X0.Value / (Window10VAR_X0.Value + Window10VAR_Y0.Value + Window10VAR_Z0.Value)
        Window10VAR_LY0.Value = Window10VAR_Y0.Value / (Window10VAR_X0.Value + Window10VAR_Y0.Value + Window10VAR_Z0.Value)
        ' For white, n = (0.3127 − 0.332) / (0.1858 − 0.3290) = 0.1347, which the cubic below
        ' turns into about 6504 K.
        Window10VAR_N0.Value = (Window10VAR_LX0.Value - 0.332) / (0.1858 - Window10VAR_LY0.Value)
        Window10TEMP0.Value = 449 * Window10VAR_N0.Value ^ 3 + 3525 * Window10VAR_N0.Value ^ 2 + 6823.3 * Window10VAR_N0.Value + 5520.33
        ' Celsius, Fahrenheit and Rankine come from the unrounded kelvin value, e.g. 2654.7 K
        ' gives 2381.5 C and 4778.4 R.
        Window10TEMP_C0.Value = Window10TEMP0.Value - 273.15
        Window10TEMP_F0.Value = Window10TEMP0.Value * 9 / 5 - 459.67
        Window10TEMP_R0.Value = Window10TEMP0.Value * 9 / 5
        ' There are ten lines joined by vbCrLf with no break after the last, and SaveProperties
        ' writes them as they stand.
        Window10Label10.Text = "X = " & Format(Window10VAR_X0.Value, "0.0000") & vbCrLf &
            "Y = " & Format(Window10VAR_Y0.Value, "0.0000") & vbCrLf &
            "Z = " & Format(Window10VAR_Z0.Value, "0.0000") & vbCrLf &
            "x = " & Format(Window10VAR_LX0.Value, "0.0000") & vbCrLf &
            "y = " & Format(Window10VAR_LY0.Value, "0.0000") & vbCrLf &
            "n = " & Format(Window10VAR_N0.Value, "0.0000") & vbCrLf &
            "T = " & Format(Window10TEMP0.Value, "0.0") & " K" & vbCrLf &
            "T = " & Format(Window10TEMP_C0.Value, "0.0") & " C" & vbCrLf &
            "T = " & Format(Window10TEMP_F0.Value, "0.0") & " F" & vbCrLf &
            "T = " & Format(Window10TEMP_R0.Value, "0.0") & " R"
    End Sub

    ' An sRGB channel made linear.
    Private Function Linear(v As Byte) As Double
        ' Values up to 0.04045 of full scale take the straight part, e.g. 10 gives 0.0392 / 12.92
        ' = 0.0030, while 255 gives exactly 1.
        Dim c = v / 255
        Return If(c <= 0.04045, c / 12.92, ((c + 0.055) / 1.055) ^ 2.4)
    End Function

    Private Sub Window10Button10_Click(sender As Object, e As EventArgs) Handles Window10Button10.Click
        ' An empty path means the dialog was cancelled, and then no file is written.
        Dim path = Window10Save_dialog10.ShowDialog()
        If path <> "" Then SaveProperties(path)
    End Sub

    ' Writes the three inputs, then Label1's lines as they stand, to an ASCII text file.
    Sub SaveProperties(path As String)
        ' ASCII encoding writes any character outside it as "?", and a final vbCrLf ends the last
        ' label line.
        File.WriteAllText(path, "R = " & Window10VAR_R0.Text & vbCrLf & "G = " & Window10VAR_G0.Text & vbCrLf &
            "B = " & Window10VAR_B0.Text & vbCrLf & Window10Label10.Text & vbCrLf, System.Text.Encoding.ASCII)
    End Sub
End Module
