' The module's objects exist once a process: the tests share one Initial() and, in one class, run
' one after another.
Public Class ColorPropertiesTests
    Shared Sub New()
        ' The static constructor runs Initial before the first test touches the controls.
        Initial()
    End Sub

    ''' <summary>
    ''' Each assignment raises TextChanged, so the handler may run three times and the label holds
    ''' only the result after B is set. Assigning the text a box already holds raises no event.
    ''' </summary>
    Private Shared Sub Type(r As String, g As String, b As String)
        Window10VAR_R0.Text = r
        Window10VAR_G0.Text = g
        Window10VAR_B0.Text = b
    End Sub

    ' Mono gives a one-line text box the height of its font, whatever height it is set to.
    Private Shared Sub AssertControl(c As Control, bounds As Rectangle, family As String, size As Single)
        ' OriginalFontName is the name as requested, so the lowercase family matches even where
        ' that font is substituted.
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
        ' Count is five: the three boxes, the button and the label. Controls(...) finds a control
        ' by the Name that LoadPlace copies from Props.Name.
        Assert.Equal(5, window.Controls.Count)
        AssertControl(window.Controls("VAR R"), New Rectangle(4, 4, 135, 27), "segoe ui", 11)
        AssertControl(window.Controls("VAR G"), New Rectangle(144, 4, 135, 27), "segoe ui", 11)
        AssertControl(window.Controls("VAR B"), New Rectangle(284, 4, 135, 27), "segoe ui", 11)
        AssertControl(window.Controls("Button1"), New Rectangle(420, 4, 75, 27), "segoe ui", 9)
        AssertControl(window.Controls("Label1"), New Rectangle(4, 40, 491, 271), "consolas", 11)
        Assert.Equal("Save", window.Controls("Button1").Text)
    End Sub

    <Fact>
    Sub TypingWhiteShowsItsPropertiesAndAnEmptyBoxClearsThem()
        Type("255", "255", "255")
        Dim lines = Window10Label10.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal({"X = 95.0500", "Y = 100.0000", "Z = 108.9000", "x = 0.3127", "y = 0.3290", "n = 0.1347"}, lines.Take(6))
        Assert.Equal("T = 6504.2 K", lines(6))
        Assert.Equal(Color.FromArgb(0, 255, 0), Window10VAR_G0.BackColor)
        ' An empty box fails Byte.TryParse, which clears the label and turns the box white.
        Window10VAR_G0.Text = ""
        Assert.Equal("", Window10Label10.Text)
        Assert.Equal(Color.White, Window10VAR_G0.BackColor)
    End Sub

    ' 0 takes the straight part of the sRGB curve and 255 the power part.
    <Fact>
    Sub RedGivesItsChromaticityAndTemperatures()
        Type("255", "0", "0")
        Assert.Equal({"x = 0.6401", "y = 0.3300", "n = -2.1369", "T = 2654.7 K", "T = 2381.5 C", "T = 4318.7 F", "T = 4778.4 R"},
                     Window10Label10.Text.Split({vbCrLf}, StringSplitOptions.None).Skip(3))
        ' Blue 0 is a valid value, so its box turns black, not white.
        Assert.Equal(Color.FromArgb(0, 0, 0), Window10VAR_B0.BackColor)
    End Sub

    <Fact>
    Sub TextThatIsNoWholeNumberFrom0To255HoldsNoValue()
        ' Each value fails Byte.TryParse because it is over 255, negative, fractional or not a
        ' number.
        For Each blue As String In {"256", "-1", "12.5", "abc"}
            Type("10", "20", blue)
            Assert.Equal("", Window10Label10.Text)
            Assert.Equal(Color.White, Window10VAR_B0.BackColor)
            Assert.Equal(Color.FromArgb(10, 0, 0), Window10VAR_R0.BackColor)
        Next
    End Sub

    <Fact>
    Sub SavingWritesTheInputsThenTheProperties()
        Type("255", "255", "255")
        Dim path = IO.Path.GetTempFileName()
        SaveProperties(path)
        Dim lines = File.ReadAllLines(path, System.Text.Encoding.ASCII)
        ' The file is deleted before the asserts, so a failing assert leaves no temp file behind.
        File.Delete(path)
        Assert.Equal({"R = 255", "G = 255", "B = 255"}, lines.Take(3))
        Assert.Equal(Window10Label10.Text.Split({vbCrLf}, StringSplitOptions.None), lines.Skip(3))
        ' Thirteen lines are three inputs and ten property lines, since ReadAllLines yields no
        ' empty line for the trailing break.
        Assert.Equal(13, lines.Length)
    End Sub
End Class
