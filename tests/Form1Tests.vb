''' <summary>
''' Works Form1 as a user would, through its controls. DefineGlobals keeps the channels in shared
''' fields, so each test sets the values it starts from.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The form under test; xUnit builds a new instance of this class for each test, so each test
    ''' calls Start once and Dispose closes that form afterwards.
    ''' </summary>
    Private f As Form1

    ' Text boxes red, green, blue, then background boxes red, green, blue.
    Private Shared ReadOnly BoxNames As String() = {"TextBox11", "TextBox10", "TextBox9", "TextBox12", "TextBox13", "TextBox14"}

    ''' <summary>
    ''' The shared channel fields are set before the form is constructed and shown, so the form
    ''' picks up these starting values when it is built.
    ''' </summary>
    Private Sub Start(text As Integer(), bg As Integer())
        redtext = text(0) : greentext = text(1) : bluetext = text(2)
        redbg = bg(0) : greenbg = bg(1) : bluebg = bg(2)
        f = New Form1()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    Private Sub Click(button As String)
        CType(f.Controls(button), Button).PerformClick()
    End Sub

    ' Under Mono a common dialog is a Form: a timer started before the click answers it.
    Private Sub ClickAndAnswer(button As String, answer As String)
        ' The dialog is modal, so Click does not return until it closes; the timer's ticks still
        ' run inside the dialog's message loop and look for any open form other than f.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(d) d IsNot f)
                               If dialog Is Nothing Then Return
                               ' The timer stops before the button is pressed, so the dialog is
                               ' answered once; earlier ticks that find no dialog do nothing.
                               t.Stop()
                               dialog.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
                           End Sub
        t.Start()
        Click(button)
        t.Dispose()
    End Sub

    Private Sub SetBoxes(ParamArray values As String())
        For i = 0 To values.Length - 1
            ' Values fill the boxes in BoxNames order, so fewer than six leave the later boxes
            ' untouched.
            f.Controls(BoxNames(i)).Text = values(i)
        Next
    End Sub

    Private Function Boxes() As Integer()
        ' CInt throws on text that is not a number, so this is read only after the form has
        ' rewritten the boxes.
        Return BoxNames.Select(Function(n) CInt(f.Controls(n).Text)).ToArray()
    End Function

    Private ReadOnly Property Sample As RichTextBox
        Get
            Return f.Controls("RichTextBox1")
        End Get
    End Property

    Private ReadOnly Property Arrows As String
        Get
            ' Lists the numbers of the visible PictureBox1 to PictureBox5 in order; for example
            ' "24" means only 2 and 4 are shown.
            Return String.Concat(Enumerable.Range(1, 5).Select(Function(i) If(f.Controls("PictureBox" & i).Visible, i.ToString(), "")))
        End Get
    End Property

    ' Boxes, CSS rule and sample colours all show the given channels.
    Private Sub AssertShows(r As Integer, g As Integer, b As Integer, rb As Integer, gb As Integer, bb As Integer)
        Assert.Equal({r, g, b, rb, gb, bb}, Boxes())
        Assert.Equal(String.Format("color: rgb({0},{1},{2}); background: rgb({3},{4},{5});", r, g, b, rb, gb, bb), f.Controls("TextBox2").Text)
        ' Colours are compared through ToArgb because Color equality also compares names, and a
        ' named colour would not equal the same channels built by FromArgb.
        Assert.Equal(Color.FromArgb(r, g, b).ToArgb(), Sample.ForeColor.ToArgb())
        Assert.Equal(Color.FromArgb(rb, gb, bb).ToArgb(), Sample.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub StartShowsSampleBoxesAndCss()
        Start({0, 0, 0}, {255, 255, 255})
        Assert.StartsWith("The quick brown fox jumps over the lazy dog", Sample.Text)
        Assert.Contains("1 2 3 4 5 6 7 8 9 0", Sample.Text)
        AssertShows(0, 0, 0, 255, 255, 255)
        Assert.Equal("1", Arrows)
    End Sub

    <Fact>
    Public Sub LighterAndDarkerTextMoveByTenWithinRange()
        Start({250, 5, 100}, {1, 2, 3})
        Click("Button1")
        ' Lighter text adds 10 and clamps at 255: 250 becomes 255, 5 becomes 15, 100 becomes 110.
        ' Two darker clicks take 20 off and clamp at 0: 235, 0, 90.
        AssertShows(255, 15, 110, 1, 2, 3)
        Click("Button4")
        Click("Button4")
        AssertShows(235, 0, 90, 1, 2, 3)
    End Sub

    <Fact>
    Public Sub LighterAndDarkerBackgroundMoveByTenWithinRange()
        Start({1, 2, 3}, {250, 5, 100})
        Click("Button2")
        AssertShows(1, 2, 3, 255, 15, 110)
        Click("Button3")
        Click("Button3")
        AssertShows(1, 2, 3, 235, 0, 90)
    End Sub

    <Fact>
    Public Sub UseThisTakesTypedValues()
        Start({1, 2, 3}, {4, 5, 6})
        ' Empty counts as 0, non-numeric goes back to the current value, 300 ends as 255.
        SetBoxes("", "abc", "300")
        Click("Button5")
        AssertShows(0, 2, 255, 4, 5, 6)
        ' The text values are typed again, so applying the background leaves the text channels
        ' unchanged.
        SetBoxes("0", "2", "255", "300", "", "abc")
        Click("Button6")
        AssertShows(0, 2, 255, 255, 0, 6)
    End Sub

    <Fact>
    Public Sub RandomColorPickerContrastsTextWithBackground()
        Start({0, 0, 0}, {255, 255, 255})
        Dim bright = False, dark = False
        For i = 1 To 30
            Click("Button9")
            Dim c = Boxes()
            Dim bg = c.Skip(3).ToArray()
            Assert.All(bg, Sub(v) Assert.InRange(v, 0, 255))
            ' The expected text moves the background by 70, down if any channel is 200 or more and
            ' up otherwise, clamped to the byte range. For example, background 210,40,40 gives
            ' text 140,0,0.
            Dim shift = If(bg.Any(Function(v) v >= 200), -70, 70)
            If shift < 0 Then bright = True Else dark = True
            Dim text = bg.Select(Function(v) Math.Min(255, Math.Max(0, v + shift))).ToArray()
            AssertShows(text(0), text(1), text(2), bg(0), bg(1), bg(2))
        Next
        ' Thirty picks are expected to reach both the bright and the dark branch.
        Assert.True(bright And dark)
        Assert.Equal("24", Arrows)
    End Sub

    <Fact>
    Public Sub ChangeFontTakesTheDialogsFontOnOkOnly()
        Start({0, 0, 0}, {255, 255, 255})
        Dim before = Sample.Font
        ClickAndAnswer("Button7", "Cancel")
        ' Cancel must leave the very same Font object in place, not just an equal one.
        Assert.Same(before, Sample.Font)
        Assert.Equal("1", Arrows)
        ClickAndAnswer("Button7", "OK")
        Assert.NotEqual(before.Size, Sample.Font.Size)
        Assert.InRange(Sample.Font.SizeInPoints, 10, 80)
        Assert.Equal("35", Arrows)
    End Sub

    <Fact>
    Public Sub ChooseStartingColorSetsBothOnOkAndNothingOnCancel()
        Start({0, 0, 0}, {255, 255, 255})
        SetBoxes("0", "0", "0", "30", "60", "90")
        Click("Button6")
        ClickAndAnswer("Button8", "Cancel")
        AssertShows(0, 0, 0, 30, 60, 90)
        Assert.Equal("1", Arrows)
        ClickAndAnswer("Button8", "OK")
        ' After OK, both the text and the background take the previous background, 30,60,90, and
        ' arrows 2 and 4 appear.
        AssertShows(30, 60, 90, 30, 60, 90)
        Assert.Equal("24", Arrows)
    End Sub
End Class
