Imports Xunit

''' <summary>
''' Drives the real Form1, shown under Xvfb, by pressing its keys and reading the display.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New calculator.Form1()

    Public Sub New()
        ' Showing the form creates its controls on screen, so each PerformClick below acts on a
        ' live form.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit creates a new instance of this class for each fact, so each test gets its own
        ' form, and disposing it here closes it.
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Clicks the keys in the order given, then returns the display text; with no keys it just
    ''' reads the display.
    ''' </summary>
    Private Function Press(ParamArray keys As Button()) As String
        For Each key In keys
            key.PerformClick()
        Next
        Return form.TextBox1.Text
    End Function

    <Fact>
    Public Sub DigitsAndPointAppendToTheDisplay()
        Assert.Equal("1.5", Press(form.Button1, form.Button15, form.Button5))
    End Sub

    <Fact>
    Public Sub OperatorsCombineBothNumbersWhenEqualsIsPressed()
        Assert.Equal("15", Press(form.Button7, form.Button11, form.Button8, form.Button17))
        ' Button18 clears the display first, so each case starts from an empty display.
        Assert.Equal("-1", Press(form.Button18, form.Button2, form.Button12, form.Button3, form.Button17))
        Assert.Equal("12", Press(form.Button18, form.Button4, form.Button13, form.Button3, form.Button17))
        Assert.Equal("4.5", Press(form.Button18, form.Button9, form.Button14, form.Button2, form.Button17))
        ' 123456789 plus 1 is shown as 123456790, so a nine-digit result still appears in full
        ' digits.
        Assert.Equal("123456790", Press(form.Button18, form.Button1, form.Button2, form.Button3, form.Button4, form.Button5, form.Button6, form.Button7, form.Button8, form.Button9, form.Button11, form.Button1, form.Button17))
    End Sub

    <Fact>
    Public Sub EqualsAgainCombinesTheFirstNumberWithTheResultShown()
        Press(form.Button7, form.Button11, form.Button8, form.Button17)

        ' 22 is 7 plus 15, the first number entered plus the result already shown.
        Assert.Equal("22", Press(form.Button17))
    End Sub

    <Fact>
    Public Sub LogAndSinActOnTheFirstNumberWhenEqualsIsPressed()
        Press(form.Button1, form.Button21)
        ' Pressing the function key after a digit empties the display until equals is pressed.
        Assert.Equal("", form.TextBox1.Text)
        Assert.Equal("0", Press(form.Button9, form.Button17))
        Assert.Equal("0", Press(form.Button18, form.Button10, form.Button22, form.Button5, form.Button17))
    End Sub

    <Fact>
    Public Sub PowerSquaresAndSqrtTakesTheRoot()
        ' The expected text starts with a space because the squaring key writes it into the
        ' display.
        Assert.Equal(" 81", Press(form.Button9, form.Button20))
        Assert.Equal("9", Press(form.Button19))
        ' Squaring right after a clear gives " 0", so an empty display counts as zero.
        Assert.Equal(" 0", Press(form.Button18, form.Button20))
    End Sub

    <Fact>
    Public Sub CClearsTheDisplay()
        Assert.Equal("", Press(form.Button7, form.Button18))
    End Sub

    <Fact>
    Public Sub RulesTheCommentsDescribe()
        ' Dividing 1 by 0 gives Infinity, not an exception.
        Assert.Equal("Infinity", Press(form.Button1, form.Button14, form.Button10, form.Button17))
        ' The entry 1.2.3 is read as 1.2, so adding 1 gives 2.2.
        Assert.Equal("2.2", Press(form.Button18, form.Button1, form.Button15, form.Button2, form.Button15, form.Button3, form.Button11, form.Button1, form.Button17))
        ' Minus on an empty display then 4 gives -4, and its square root shows NaN.
        Assert.Equal("NaN", Press(form.Button18, form.Button12, form.Button4, form.Button17, form.Button19))
        Assert.Equal(" 6.25", Press(form.Button18, form.Button2, form.Button15, form.Button5, form.Button20))
    End Sub

    <Fact>
    Public Sub SignKeyNegatesTheNumberShown()
        Assert.Equal("-5", Press(form.Button5, form.Button23))
        Assert.Equal("5", Press(form.Button23))
    End Sub

    <Fact>
    Public Sub CopyThenPastBringsTheNumberBack()
        Press(form.Button4, form.Button2)
        ' The copied number must outlast the clear so that paste can restore 42.
        form.CopyToolStripMenuItem.PerformClick()
        Press(form.Button18)
        form.PastToolStripMenuItem.PerformClick()

        Assert.Equal("42", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub StandertHidesTheScientificKeysAndScientificShowsThem()
        ' These four keys are the ones the two mode menu items hide and show.
        Dim scientificKeys = {form.Button22, form.Button21, form.Button20, form.Button19}

        form.ToolStripMenuItem2.PerformClick()
        Assert.All(scientificKeys, Sub(key) Assert.False(key.Visible))
        form.SciToolStripMenuItem.PerformClick()
        Assert.All(scientificKeys, Sub(key) Assert.True(key.Visible))
    End Sub
End Class
