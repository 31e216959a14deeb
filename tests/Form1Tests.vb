' Each test shows the real Form1 and presses its buttons as a user would.
Public Class Form1Tests

    ''' <summary>
    ''' Clicks each named top-level control in the order given, then returns the entry box's text
    ''' after the last click, so the caller sees the state that the whole key sequence leaves
    ''' behind.
    ''' </summary>
    Private Shared Function Press(form As Form, ParamArray buttons As String()) As String
        For Each name In buttons
            CType(form.Controls(name), Button).PerformClick()
        Next
        Return form.Controls("inputTextBox").Text
    End Function

    ''' <summary>
    ''' Showing the form makes its buttons visible, which PerformClick needs before it raises Click.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ' The first column from the left that holds a dark pixel of the drawn control, or -1.
    Private Shared Function LeftmostInk(control As Control) As Integer
        ' The Using block disposes the bitmap even when the loop returns early.
        Using picture As New Bitmap(control.Width, control.Height)
            control.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
            ' Columns are scanned from left to right, and each column from top to bottom, so the
            ' first pixel with brightness under 0.5 gives the leftmost column that holds ink.
            For x = 0 To picture.Width - 1
                For y = 0 To picture.Height - 1
                    If picture.GetPixel(x, y).GetBrightness() < 0.5 Then Return x
                Next
            Next
        End Using
        Return -1
    End Function

    <Fact>
    Public Sub StartOpensTheCalculatorWindow()
        Dim opened As Form = Nothing
        ' If the entry point runs a message loop, Idle fires once that loop has nothing to do.
        ' Closing the first open form then ends the loop and lets Invoke return with the form
        ' captured.
        Dim closeOnIdle As EventHandler = Sub(s, e)
                                              If Application.OpenForms.Count > 0 Then
                                                  opened = Application.OpenForms(0)
                                                  opened.Close()
                                              End If
                                          End Sub
        AddHandler Application.Idle, closeOnIdle
        Try
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            ' Removing the handler in Finally keeps it from closing forms in later tests, even
            ' when Invoke throws.
            RemoveHandler Application.Idle, closeOnIdle
        End Try
        Assert.IsType(Of Form1)(opened)
        Assert.Equal("Calculator", opened.Text)
    End Sub

    <Fact>
    Public Sub NumberButtonsAppendTheirCaptions()
        Using form = Shown()
            ' The negative key is pressed first, so the entry starts with "-" before any digits.
            Assert.Equal("-1234567890.", Press(form, "negativeButton", "oneButton", "twoButton", "threeButton", "fourButton",
                                               "fiveButton", "sixButton", "sevenButton", "eightButton", "nineButton", "zeroButton", "decimalButton"))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEntry()
        Using form = Shown()
            Assert.Equal("", Press(form, "sevenButton", "clearButton"))
        End Using
    End Sub

    <Theory>
    <InlineData("addButton", "10.5")>
    <InlineData("subtractButton", "4.5")>
    <InlineData("multiplyButton", "22.5")>
    <InlineData("divideButton", "2.5")>
    Public Sub OperatorThenEqualsShowsTheResult(operatorButton As String, result As String)
        Using form = Shown()
            ' The entry 7.5 and then 3 give 7.5+3=10.5, 7.5-3=4.5, 7.5*3=22.5 and 7.5/3=2.5.
            Assert.Equal(result, Press(form, "sevenButton", "decimalButton", "fiveButton", operatorButton, "threeButton", "calculateButton"))
        End Using
    End Sub

    <Theory>
    <InlineData("sqrtButton", 1.414214)>
    <InlineData("squaredButton", 4)>
    <InlineData("cubedButton", 8)>
    <InlineData("piButton", 6.283185)>
    <InlineData("sinButton", 0.909297)>
    <InlineData("cosinButton", -0.416147)>
    <InlineData("tanButton", -2.18504)>
    <InlineData("percentButton", 0.02)>
    Public Sub OneOperandKeysWorkOnTheEntry(key As String, result As Double)
        Using form = Shown()
            ' Precision 6 rounds both values to six decimals. For example, the pi key on 2 expects
            ' 2π≈6.283185, and sin(2)≈0.909297 treats 2 as radians.
            Assert.Equal(result, CDbl(Press(form, "twoButton", key)), 6)
        End Using
    End Sub

    <Fact>
    Public Sub MemoryAddsRecallsAndClears()
        Using form = Shown()
            ' Two and then three are added to memory with the entry cleared between them, so
            ' recall shows their sum of 5.
            Press(form, "twoButton", "mplusButton", "clearButton", "threeButton", "mplusButton", "clearButton")
            Assert.Equal("5", Press(form, "mRButton"))
            ' After mC, recall shows "0" rather than an empty entry.
            Assert.Equal("0", Press(form, "clearButton", "mCButton", "mRButton"))
        End Using
    End Sub

    <Fact>
    Public Sub UpsideDownLabelIsRedrawnWhenTheEntryChanges()
        Using form = Shown()
            form.Width = 800
            Dim label = form.Controls("Label1")
            Dim paints = 0
            AddHandler label.Paint, Sub(s, e) paints += 1
            For Each change In {"oneButton", "clearButton"}
                ' DoEvents lets pending paints finish before the counter is reset, so only paints
                ' caused by the click are counted.
                Application.DoEvents()
                paints = 0
                Dim entry = Press(form, change)
                ' Update paints any invalidated area at once, so the count is nonzero only if the
                ' click invalidated the label.
                label.Update()
                Assert.NotEqual(0, paints)
                ' Upside down, the entry's first character ends at the right.
                Assert.InRange(LeftmostInk(label), If(entry = "", -1, label.Width \ 2), If(entry = "", -1, label.Width))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AnEntryThatDoesNotParseCountsAsZero()
        Using form = Shown()
            ' The lone "-" counts as 0, so 0+4 gives "4". An empty second operand gives 4*0=0, and
            ' squaring an empty entry gives 0.
            Assert.Equal("4", Press(form, "negativeButton", "addButton", "fourButton", "calculateButton"))
            Assert.Equal("0", Press(form, "clearButton", "fourButton", "multiplyButton", "calculateButton"))
            Assert.Equal("0", Press(form, "clearButton", "squaredButton"))
            ' An empty second number divides by zero: the error shows in the entry, the form lives on.
            Assert.Equal(New DivideByZeroException().Message, Press(form, "clearButton", "fourButton", "divideButton", "calculateButton"))
        End Using
    End Sub
End Class
