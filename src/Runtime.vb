' The runtime that the generated code in CodeAlg.vb calls: the running project, the objects that
' Initial() makes for each control, their Props, and the helpers that apply Props to a control.

' The running project: its forms and, once Initial() has gathered them, all their objects.
Public Class Project
    Public isINITIALIZATED As Boolean
    Public pPath As String = Application.StartupPath & "\"
    Public iPathShort, iPath As String
    Public f() As Forms
    Public AllObjects As List(Of Object)

    Public Sub GetAllObjects()
        AllObjects = New List(Of Object)
        For Each form In f
            AllObjects.AddRange(form.MyObjs)
        Next
    End Sub
End Class

' An object of the project: the control it belongs to (obj) and the form it lies on.
Public Class ProjectObject
    Public proj As Project
    Public obj As Object
    Public VBname As String
    Public MyForm As Forms
End Class

Public Class Forms
    Inherits ProjectObject
    Public MyObjs() As Object

    Public Sub New(flag1 As Boolean, flag2 As Boolean, flag3 As Boolean, flag4 As Boolean)
    End Sub
End Class

Public Class TextBoks
    Inherits ProjectObject

    Public Sub New(flag1 As Boolean, flag2 As Boolean, flag3 As Boolean)
    End Sub
End Class

Public Class Label
    Inherits ProjectObject

    Public Sub New(flag1 As Boolean, flag2 As Boolean, flag3 As Boolean)
    End Sub
End Class

Public Class Memory
    Inherits ProjectObject

    Public Sub New(flag1 As Boolean, flag2 As Boolean, flag3 As Boolean)
    End Sub
End Class

Public Class Button
    Inherits ProjectObject

    Public Sub New(flag1 As Boolean, flag2 As Boolean, flag3 As Boolean)
    End Sub
End Class

Public Class SaveDialog
    Inherits ProjectObject

    Public Sub New(flag1 As Boolean, flag2 As Boolean, flag3 As Boolean)
    End Sub
End Class

' A useful object: made and registered, never shown; this program calls none of its functions.
Public Class Poleznie
    Inherits ProjectObject

    Public Sub New(name As String)
    End Sub
End Class

' The values Initial() gives an object, as it writes them: text, or whole numbers where it uses CInt.
Public Class Props
    Public AllowInput, AllowRunCopies, Anchor, AssociateWithExtensions, AutoEllipsis, AutoRun As String
    Public AutoScrollMinSizeHeight, AutoScrollMinSizeWidth, AutoScrollPositionX, AutoScrollPositionY As Integer
    Public BackColor, BackgroundImage, BackgroundImageLayout, BorderStyle, CheckFileExists, CheckPathExists, ControlBox As String
    Private contextMenu, mainMenu As String

    Public Property ContextMenuStrip(flag As Boolean) As String
        Get
            Return contextMenu
        End Get
        Set(value As String)
            contextMenu = value
        End Set
    End Property

    Public Cursor, DefaultExt, Dock, Enabled, FileName, Filter, FilterIndex, FlatStyle, FontBold, FontFamily, FontItalic As String
    Public FontSize As Integer
    Public FontStrikeout, FontUnderline, ForbidClose, ForbidMaximize, ForbidMinimize, ForeColor, FormBorderStyle As String
    Public Height As Integer
    Public HideSelection, Icon, Image, ImageAlign, Index, InitialDirectory, MainForm As String

    Public Property MainMenuStrip(flag As Boolean) As String
        Get
            Return mainMenu
        End Get
        Set(value As String)
            mainMenu = value
        End Set
    End Property

    Public MaximumHeight, MaximumLength, MaximumWidth, MinimumHeight, MinimumWidth As Integer
    Public MultiLine, Name As String
    Public Opacity, PaddingBottom, PaddingLeft, PaddingRight, PaddingTop As Integer
    Public PasswordChar, [ReadOnly], Scroll, ScrollBars, SelectedText, SelectionLength, SelectionStart As String
    Public ShowIcon, ShowInTaskbar, ShowInTray, StartPosition As String
    Public TabIndex As Integer
    Public TabStop, Tag, Text, TextAlign, TextImageRelation, TextPosition, Title, ToolTip, TopMost, TransparentcyKey As String
    Public Value, Visible As String
    Public Width As Integer
    Public WordWrap As String
    Public X, Y As Integer
End Class

Public Module Runtime
    ' Initial() writes every value in English, the form the runtime reads, so it comes back as it is.
    Public Function perevesti(text As String, flag As Boolean) As String
        Return text
    End Function

    ' ReDims and ReDimsO add one empty slot at the end of the array, making it where there is none.
    Public Sub ReDims(ByRef forms() As Forms, a As Integer, b As Integer)
        ReDim Preserve forms(If(forms Is Nothing, 0, forms.Length))
    End Sub

    Public Sub ReDimsO(ByRef objects() As Object, a As Integer, b As Integer)
        ReDim Preserve objects(If(objects Is Nothing, 0, objects.Length))
    End Sub

    Public Function IsYes(value As String) As Boolean
        Return value = "Yes"
    End Function

    Public Sub LoadPlace(c As Control, p As Props)
        c.Name = p.Name
        c.Tag = p.Tag
        c.Enabled = IsYes(p.Enabled)
        c.Location = New Point(p.X, p.Y)
    End Sub

    ' "Sys" and "Nothing" keep the control's own colour.
    Public Sub LoadControl(c As Control, p As Props)
        LoadPlace(c, p)
        c.Size = New Size(p.Width, p.Height)
        c.Text = p.Text
        c.TabIndex = p.TabIndex
        c.TabStop = IsYes(p.TabStop)
        If p.BackColor <> "Sys" AndAlso p.BackColor <> "Nothing" Then c.BackColor = Color.FromName(p.BackColor)
        If p.ForeColor <> "Sys" AndAlso p.ForeColor <> "Nothing" Then c.ForeColor = Color.FromName(p.ForeColor)
        c.Visible = IsYes(p.Visible)
    End Sub

    Public Sub LoadFont(c As Control, p As Props)
        Dim style = FontStyle.Regular
        If IsYes(p.FontBold) Then style = style Or FontStyle.Bold
        If IsYes(p.FontItalic) Then style = style Or FontStyle.Italic
        If IsYes(p.FontStrikeout) Then style = style Or FontStyle.Strikeout
        If IsYes(p.FontUnderline) Then style = style Or FontStyle.Underline
        c.Font = New Font(p.FontFamily, p.FontSize, style)
    End Sub
End Module
