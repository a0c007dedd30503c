' The module's objects exist once a process: the tests share one Initial() and, in one class, run
' one after another.
Public Class ColorPropertiesTests
    Shared Sub New()
        Initial()
    End Sub

    ' Mono gives a one-line text box the height of its font, whatever height it is set to.
    Private Shared Sub AssertControl(c As Control, bounds As Rectangle, family As String, size As Single)
        Assert.Equal(bounds.Location, c.Location)
        Assert.Equal(bounds.Width, c.Width)
        If Not TypeOf c Is TextBox Then Assert.Equal(bounds.Height, c.Height)
        Assert.Equal(family, c.Font.OriginalFontName)
        Assert.Equal(size, c.Font.SizeInPoints)
        Assert.Equal(FontStyle.Regular, c.Font.Style)
    End Sub

    <Fact>
    Sub MainWindowShowsItsControlsAsThePropsGive()
        Dim window = MainWindow()
        Assert.Equal("Color Properties", window.Text)
        Assert.Equal(New Rectangle(0, 0, 500, 320), window.Bounds)
        Assert.Equal(5, window.Controls.Count)
        AssertControl(window.Controls("VAR R"), New Rectangle(4, 4, 135, 27), "segoe ui", 11)
        AssertControl(window.Controls("VAR G"), New Rectangle(144, 4, 135, 27), "segoe ui", 11)
        AssertControl(window.Controls("VAR B"), New Rectangle(284, 4, 135, 27), "segoe ui", 11)
        AssertControl(window.Controls("Button1"), New Rectangle(420, 4, 75, 27), "segoe ui", 9)
        AssertControl(window.Controls("Label1"), New Rectangle(4, 40, 491, 271), "consolas", 11)
        Assert.Equal("Save", window.Controls("Button1").Text)
    End Sub
End Class
