' The window and the controls that Initial() builds: each holds its object, its Props, a Load that
' applies the Props to it and the Create event that RaiseCreate raises.

Public Class FormControl
    Inherits Form
    Public MyObj As Forms
    Public Props As New Props
    Public StatusTemp As String
    Public Event Create()

    Public Sub RaiseCreate()
        RaiseEvent Create()
    End Sub

    ' Opacity is in per cent; "specified coordinates" places the window at X, Y.
    Public Shadows Sub Load()
        ControlBox = IsYes(Props.ControlBox)
        MaximizeBox = Not IsYes(Props.ForbidMaximize)
        MinimizeBox = Not IsYes(Props.ForbidMinimize)
        ShowIcon = IsYes(Props.ShowIcon)
        ShowInTaskbar = IsYes(Props.ShowInTaskbar)
        TopMost = IsYes(Props.TopMost)
        Opacity = Props.Opacity / 100
        If Props.StartPosition = "specified coordinates" Then StartPosition = FormStartPosition.Manual
        WindowState = [Enum].Parse(GetType(FormWindowState), StatusTemp)
        LoadControl(Me, Props)
    End Sub
End Class

Public Class TextBoksControl
    Inherits TextBox
    Public MyObj As TextBoks
    Public Props As New Props
    Public Event Create()

    Public Sub RaiseCreate()
        RaiseEvent Create()
    End Sub

    Public Sub Load()
        MaxLength = Props.MaximumLength
        Multiline = IsYes(Props.MultiLine)
        [ReadOnly] = IsYes(Props.ReadOnly)
        PasswordChar = CChar(Props.PasswordChar)
        WordWrap = IsYes(Props.WordWrap)
        HideSelection = IsYes(Props.HideSelection)
        LoadFont(Me, Props)
        LoadControl(Me, Props)
    End Sub
End Class

Public Class LabelControl
    Inherits System.Windows.Forms.Label
    Public MyObj As Label
    Public Props As New Props
    Public Event Create()

    Public Sub RaiseCreate()
        RaiseEvent Create()
    End Sub

    Public Sub Load()
        AutoEllipsis = IsYes(Props.AutoEllipsis)
        LoadFont(Me, Props)
        LoadControl(Me, Props)
    End Sub
End Class

Public Class ButtonControl
    Inherits System.Windows.Forms.Button
    Public MyObj As Button
    Public Props As New Props
    Public Event Create()

    Public Sub RaiseCreate()
        RaiseEvent Create()
    End Sub

    Public Sub Load()
        AutoEllipsis = IsYes(Props.AutoEllipsis)
        LoadFont(Me, Props)
        LoadControl(Me, Props)
    End Sub
End Class

' A memory: a control never added to the window, keeping one value.
Public Class MemoryControl
    Inherits Control
    Public MyObj As Memory
    Public Props As New Props
    Public Value As Object
    Public Event Create()

    Public Sub RaiseCreate()
        RaiseEvent Create()
    End Sub

    Public Sub Load()
        LoadPlace(Me, Props)
        Value = Props.Value
    End Sub
End Class

' A save dialog: a control never added to the window, showing a save-file dialog on demand.
Public Class SaveDialogControl
    Inherits Control
    Public MyObj As SaveDialog
    Public Props As New Props
    Public Event Create()

    Public Sub RaiseCreate()
        RaiseEvent Create()
    End Sub

    Public Sub Load()
        LoadPlace(Me, Props)
    End Sub

    ' Hands back the chosen path, or "" on Cancel.
    Public Function ShowDialog() As String
        Using dialog As New SaveFileDialog With {
                .CheckFileExists = IsYes(Props.CheckFileExists), .CheckPathExists = IsYes(Props.CheckPathExists),
                .DefaultExt = Props.DefaultExt, .FileName = Props.FileName, .Filter = Props.Filter,
                .FilterIndex = CInt(Props.FilterIndex), .InitialDirectory = Props.InitialDirectory, .Title = Props.Title}
            If dialog.ShowDialog() = DialogResult.OK Then Return dialog.FileName
        End Using
        Return ""
    End Function
End Class

' The useful objects' form and its objects hold their object and Props.Name only: never shown.
Public Class UsefulForm
    Public MyObj As Forms
    Public Props As New Props
End Class

Public Class UsefulObject
    Public MyObj As Poleznie
    Public Props As New Props
End Class
