''' <summary>
''' A calculator form that builds a number in TextBox1 one typed character at a time, with the digit
''' and dot buttons appending to the text. Each binary or scientific operator button parses the
''' entry with Val into s1, clears the box and records a one-character code in op. The "=" button
''' then reads the new entry into s2 and writes the result chosen by op. Square, square root and
''' negate act on the entry at once. Menu items show or hide the four scientific buttons and copy or
''' paste the entry through the clipboard.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' First operand, written by every operator button and also by the square root button, so a
    ''' later "=" may combine with that root's input.
    ''' </summary>
    Dim s1 As Double
    Dim s2 As Double
    ''' <summary>
    ''' Empty until an operator button runs. It then holds one of "+", "-", "*", "/", "l" or "s",
    ''' which Button17 matches exactly.
    ''' </summary>
    Private op As String
    Public Function GetScreenResolution() As Drawing.Size

        Dim s As Object
        s = SystemInformation.PrimaryMonitorSize
        ' PrimaryMonitorSize is a Size, so the text reads like "{Width=1920, Height=1080}".
        MsgBox(s.ToString())
    End Function

    Private Sub Form1_Resize()
        Me.Width = 3000
        Me.Height = 3000

    End Sub

    Private Sub ToolStripComboBox1_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub AboutCaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutCaToolStripMenuItem.Click
        MsgBox("هذا البرنامج مبرمج برمجة سودانية من المبرمج سامي عادل email:developer@example.com")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TextBox1.Text = TextBox1.Text & "7"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = TextBox1.Text & "1"
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Text = TextBox1.Text & "2"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox1.Text = TextBox1.Text & "3"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TextBox1.Text = TextBox1.Text & "4"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox1.Text = TextBox1.Text & "5"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        TextBox1.Text = TextBox1.Text & "6"
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        TextBox1.Text = TextBox1.Text & "8"
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TextBox1.Text = TextBox1.Text & "9"
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        TextBox1.Text = TextBox1.Text & "0"
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' The dot can be typed more than once. Val stops at the first character it cannot use, so
        ' "1.2.3" reads as 1.2.
        TextBox1.Text = TextBox1.Text & "."
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Val of an empty box is 0. Typing "12", pressing "+" and then "-" therefore leaves s1 at
        ' 0, not 12.
        s1 = Val(TextBox1.Text)
        TextBox1.Clear()
        op = "+"
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        s1 = Val(TextBox1.Text)
        TextBox1.Clear()
        op = "-"
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        s1 = Val(TextBox1.Text)
        TextBox1.Clear()
        op = "*"
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        s1 = Val(TextBox1.Text)
        TextBox1.Clear()
        op = "/"
    End Sub

    ''' <summary>
    ''' Applies the pending op to s1 and the current entry. op is not reset afterwards, so pressing
    ''' "=" again combines the same s1 with the result now shown. Before any op, the entry stays.
    ''' Double division by zero yields Infinity or NaN instead of throwing.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The beep comes before the check, so it sounds even when no operator is pending.
        Beep()
        If op = "" Then Exit Sub
        ' Trace: "12", "+", "3", "=" sets s1 12 and s2 3 and shows 15. A second "=" reads s2 as 15
        ' and shows 27.
        s2 = Val(TextBox1.Text)
        TextBox1.Clear()
        If op = "+" Then
            TextBox1.Text = s1 + s2
        End If
        If op = "-" Then
            TextBox1.Text = s1 - s2
        End If
        If op = "*" Then
            TextBox1.Text = s1 * s2
        End If
        If op = "/" Then
            TextBox1.Text = s1 / s2
        End If
        ' Log and sine use only s1, so whatever is typed after the button is read into s2 and
        ' ignored. Math.Log is the natural log (Log(1) is 0, Log(0) is -Infinity), and Math.Sin
        ' takes radians.
        If op = "l" Then
            TextBox1.Text = Math.Log(s1)
        End If
        If op = "s" Then
            TextBox1.Text = Math.Sin(s1)
        End If

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Dim x As Double
        x = 0
        ' Val reads the entry as the operator buttons do, so "2.5" gives 6.25 and empty text gives 0.
        x += Val(TextBox1.Text) * Val(TextBox1.Text)
        ' Str puts a leading space before a non-negative number, so 6.25 shows as " 6.25". Val skips
        ' that space when the value is read back.
        TextBox1.Text = Str(x)
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Only the entry is cleared, and s1 and op keep their values. "5", "*", clear, "=" then
        ' shows 0.
        TextBox1.Clear()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        MsgBox("have a good  day")
        End
    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the window to 90 percent opaque.
        Me.Opacity = 0.9

    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        s1 = Val(TextBox1.Text)
        TextBox1.Clear()
        ' Nothing is shown until "=" is pressed.
        op = "l"

    End Sub


    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        s1 = Val(TextBox1.Text)
        TextBox1.Clear()
        op = "s"
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        s1 = Val(TextBox1.Text)
        TextBox1.Clear()
        ' Unlike the operator buttons, this shows its result at once. A negative entry gives NaN.
        Dim d As Double = Math.Sqrt(s1)
        TextBox1.Text = d
    End Sub

    Private Sub AboutCaToolStripMenuItem_DoubleClick(sender As Object, e As EventArgs) Handles AboutCaToolStripMenuItem.DoubleClick

    End Sub

    Private Sub AboutCaToolStripMenuItem_MouseDown(sender As Object, e As MouseEventArgs) Handles AboutCaToolStripMenuItem.MouseDown

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ' Hiding these buttons leaves any pending "l" or "s" in op, so "=" still applies it.
        Button22.Visible = False
        Button21.Visible = False
        Button20.Visible = False
        Button19.Visible = False
    End Sub

    ''' <summary>
    ''' Clipboard.SetText refuses an empty string, so an empty display copies nothing.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        If TextBox1.Text <> "" Then
            Clipboard.SetText(TextBox1.Text)
        End If
    End Sub

    Private Sub PastToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PastToolStripMenuItem.Click
        ' Replaces the entry wholesale. Later reads pass it through Val, so non-numeric text
        ' counts as its numeric prefix or 0.
        TextBox1.Text = Clipboard.GetText()
    End Sub

    Private Sub SciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SciToolStripMenuItem.Click
        Button22.Visible = True
        Button21.Visible = True
        Button20.Visible = True
        Button19.Visible = True
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' Val then unary minus: "-5" becomes 5, and " 6.25" from the square button becomes -6.25.
        TextBox1.Text = -Val(TextBox1.Text)
    End Sub

    Private Sub VToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VToolStripMenuItem.Click

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub
End Class
