' One window system, one thread: the forms of these tests must not be shown in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The jobs of Form1, each through the real window: shown, its buttons driven as the window system
''' drives them for a user, and read back as they show.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own fresh
    ''' form, and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly form As New Features_2.Form1()

    Public Sub New()
        form.Show()
        ' Pumps pending window messages so the form and its controls are created and painted
        ' before any assertion reads them.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Button(name As String) As AxSonicClickPro
        ' A name not on the form gives Nothing, and a control of another type throws on the cast.
        Return CType(form.Controls(name), AxSonicClickPro)
    End Function

    ''' <summary>Calls a handler of the control inside the button, as the window system would.</summary>
    Private Sub Does(name As String, handler As String, e As EventArgs)
        ' The handlers live on the control returned by GetOcx, not on the wrapper found by name.
        Dim control As Control = CType(Button(name).GetOcx(), Control)
        ' The handlers are protected, so they are found by reflection. A wrong handler name makes
        ' GetMethod return Nothing and the call fail.
        control.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
        ' Lets anything the handler posted run before the caller checks the result.
        Application.DoEvents()
    End Sub

    Private Sub Clicks(name As String)
        ' Left button, one click at point (5, 5), no wheel delta. A press followed by a release
        ' makes a full click.
        Does(name, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Does(name, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    Private Sub Wheels(up As Boolean)
        ' A delta of 120 is one wheel notch: positive turns up and negative turns down.
        Does("AxSonicClickPro14", "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, If(up, 120, -120)))
    End Sub

    <Fact>
    Public Sub TheWindowOpensWithItsLabelsAndButtons()
        Assert.Equal("Sonic Click Pro - Sample : Features 2", form.Text)
        Assert.Equal(6, form.Controls.OfType(Of Label)().Count())
        Dim buttons = form.Controls.OfType(Of AxSonicClickPro)().ToList()
        Assert.Equal(20, buttons.Count)
        Assert.All(buttons, Sub(b) Assert.True(CType(b.GetOcx(), Control).Visible))
    End Sub

    <Fact>
    Public Sub UpAndDownCountFromOneWithoutBounds()
        Clicks("scUp")
        Assert.Equal("2", Button("scNo").Caption)
        Clicks("scUp")
        Assert.Equal("3", Button("scNo").Caption)
        For i = 1 To 4
            Clicks("scDown")
        Next
        ' From 3, four presses of down go through 2, 1 and 0 to -1, so the count does not stop at
        ' zero.
        Assert.Equal("-1", Button("scNo").Caption)
    End Sub

    <Fact>
    Public Sub TheTimerGivesTheModeButtonsValuesInTheirRanges()
        Dim seen12 As New HashSet(Of Integer), seen13 As New HashSet(Of Integer)
        ' Samples every 10 ms for two seconds. DoEvents inside the loop lets the timer ticks fire.
        Dim until = DateTime.Now.AddSeconds(2)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
            seen12.Add(Button("AxSonicClickPro12").ModeValue)
            seen13.Add(Button("AxSonicClickPro13").ModeValue)
        End While
        ' Zero is dropped from the samples before the range checks.
        seen12.Remove(0)
        seen13.Remove(0)
        Assert.True(seen12.Count > 2 AndAlso seen13.Count > 2, "the timer gave too few values")
        Assert.All(seen12, Sub(v) Assert.InRange(v, 1, 30))
        Assert.All(seen13, Sub(v) Assert.InRange(v, 31, 80))
    End Sub

    <Fact>
    Public Sub TheWheelStepsTheThemeWrapsAtBothEndsAndShowsItsName()
        Dim themes = Button("AxSonicClickPro14")
        Assert.Equal(0, CInt(themes.ButtonTheme))
        Wheels(True)
        Assert.Equal(1, CInt(themes.ButtonTheme))
        Assert.Equal(themes.ThemeName(1), themes.Caption)
        Wheels(False)
        Wheels(False)
        ' Trace: 0 up to 1, then down to 0, then down again wraps to 46. One step up from 46 then
        ' wraps back to 0.
        Assert.Equal(46, CInt(themes.ButtonTheme))
        Assert.Equal(themes.ThemeName(46), themes.Caption)
        Wheels(True)
        Assert.Equal(0, CInt(themes.ButtonTheme))
        Assert.Equal(themes.ThemeName(0), themes.Caption)
    End Sub

    <Fact>
    Public Sub Button16ColoursFollowItsState()
        Dim b = Button("AxSonicClickPro16")
        ' Colours are compared as ARGB numbers, because Color equality also compares names.
        Dim colours = Function() New Integer() {b.z_CaptionColor.ToArgb(), b.z_BorderColor1.ToArgb()}
        Assert.Equal({Color.Red.ToArgb(), Color.Black.ToArgb()}, colours())
        Assert.Equal(7, b.ArrowSize)
        Does("AxSonicClickPro16", "OnMouseEnter", EventArgs.Empty)
        Assert.Equal({Color.Blue.ToArgb(), Color.Yellow.ToArgb()}, colours())
        ' Pressed while the pointer is over the button, the colours are green and red. Leaving
        ' restores the resting colours.
        Does("AxSonicClickPro16", "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal({Color.Green.ToArgb(), Color.Red.ToArgb()}, colours())
        Does("AxSonicClickPro16", "OnMouseLeave", EventArgs.Empty)
        Assert.Equal({Color.Red.ToArgb(), Color.Black.ToArgb()}, colours())
    End Sub

    <Fact>
    Public Sub Button17IconGrowsWhileSelected()
        Dim b = Button("AxSonicClickPro17")
        Assert.Equal(30, b.IconSize)
        Does("AxSonicClickPro17", "OnMouseEnter", EventArgs.Empty)
        ' The icon size is 30 at rest and 90 while the pointer is over the button.
        Assert.Equal(90, b.IconSize)
        Does("AxSonicClickPro17", "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(30, b.IconSize)
    End Sub
End Class
