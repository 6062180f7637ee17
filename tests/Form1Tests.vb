''' <summary>
''' Drives Form1 as the program shows it: buttons are clicked with PerformClick, and a check box is
''' ticked by setting Checked, as a click does.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from a freshly
    ''' constructed Form1 and a new copy of these fields.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Showing the form raises its Load event. It also makes each control's Visible report that
        ' control's own flag, which the visibility assertions depend on.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes any code window a test left open. The list is copied first because closing a form
        ' removes it from OpenForms while the loop runs.
        For Each code In Application.OpenForms.OfType(Of Form2)().ToList()
            code.Close()
        Next
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Checks all nine option boxes, so the named boxes must be visible and every other one hidden;
    ''' with no arguments, all nine must be hidden.
    ''' </summary>
    Private Sub AssertOnlyVisible(ParamArray shown As CheckBox())
        For Each box In {form.Check1, form.Check2, form.Check3, form.Check4, form.Check5, form.Check6, form.Check7, form.Check8, form.Check9}
            Assert.Equal(shown.Contains(box), box.Visible)
        Next
    End Sub

    ''' <summary>
    ''' The click must show exactly the given boxes and set Module1.wahl to the given number; for
    ''' example, Button4 shows Check1 to Check3 and sets wahl to 2.
    ''' </summary>
    Private Sub ChooseGroup(button As Button, wahl As Integer, ParamArray shown As CheckBox())
        button.PerformClick()
        AssertOnlyVisible(shown)
        Assert.Equal(wahl, CInt(Module1.wahl))
    End Sub

    Private Sub Tick(box As CheckBox)
        box.Checked = True
        ' Checked must read False again after the handler has run, so each box acts like a
        ' one-shot button and can be ticked again later.
        Assert.False(box.Checked)
    End Sub

    <Fact>
    Public Sub StartHidesTheOptionsAndSetsCurdir()
        Assert.True(File.Exists(Path.Combine(Module1.curdir, "label.rtf")))
        AssertOnlyVisible()
        Assert.False(form.TextBox1.Visible)
        Assert.Equal("Label1 - Infoelement", form.Label1.Text)
    End Sub

    <Fact>
    Public Sub TextButtonShowsTheBoxAndOkPutsItsTextOnTheLabel()
        form.Button1.PerformClick()
        Assert.True(form.TextBox1.Visible)
        Assert.Equal(1, CInt(Module1.wahl))
        form.TextBox1.Text = "Hallo"
        form.Button2.PerformClick()
        Assert.Equal("Hallo", form.Label1.Text)
    End Sub

    <Fact>
    Public Sub BackgroundBoxesColourTheLabel()
        ChooseGroup(form.Button4, 2, form.Check1, form.Check2, form.Check3)
        Tick(form.Check1)
        Assert.Equal(Color.Blue, form.Label1.BackColor)
        Tick(form.Check2)
        Assert.Equal(Color.Red, form.Label1.BackColor)
        Tick(form.Check3)
        Assert.Equal(SystemColors.Control, form.Label1.BackColor)
    End Sub

    <Fact>
    Public Sub FontBoxesColourTheText()
        ChooseGroup(form.Button6, 3, form.Check4, form.Check5, form.Check6)
        Tick(form.Check4)
        Assert.Equal(Color.Blue, form.Label1.ForeColor)
        Tick(form.Check5)
        Assert.Equal(Color.Red, form.Label1.ForeColor)
        Tick(form.Check6)
        Assert.Equal(Color.Black, form.Label1.ForeColor)
    End Sub

    <Fact>
    Public Sub PictureBoxesPutTheirImageOnTheLabel()
        ChooseGroup(form.Button8, 4, form.Check7, form.Check8, form.Check9)
        ' The placeholder pictures differ in size: img4.gif 24x16, img1.gif 32x20, img5.gif 40x24.
        Tick(form.Check7)
        ' The first image is kept so the test can still reach it after Check8 replaces it.
        Dim first = form.Label1.Image
        Assert.Equal(New Size(24, 16), first.Size)
        Tick(form.Check8)
        Assert.Equal(New Size(32, 20), form.Label1.Image.Size)
        ' The picture that is replaced is disposed.
        Assert.Throws(Of ArgumentException)(Function() first.Width)
        Tick(form.Check9)
        Assert.Equal(New Size(40, 24), form.Label1.Image.Size)
    End Sub

    Private Function OpenCode() As Form2
        form.CodeErscheinung.PerformClick()
        ' Pumps pending messages so that the Form2 opened by the click is in OpenForms; Single
        ' then fails unless exactly one is open.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of Form2)().Single()
    End Function

    <Fact>
    Public Sub CodeWindowShowsTheChosenGroupAndClosesWhenLeft()
        ' Maps each group's button to the handler names that must appear in the code window only
        ' when that group was chosen.
        Dim groups = New Dictionary(Of Button, String()) From {
            {form.Button1, {"Button1_Click", "Button2_Click"}},
            {form.Button4, {"Button4_Click", "Check1_CheckedChanged", "Check2_CheckedChanged", "Check3_CheckedChanged"}},
            {form.Button6, {"Button6_Click", "Check4_CheckedChanged", "Check5_CheckedChanged", "Check6_CheckedChanged"}},
            {form.Button8, {"Button8_Click", "Check7_CheckedChanged", "Check8_CheckedChanged", "Check9_CheckedChanged"}}}
        For Each group In groups
            group.Key.PerformClick()
            Dim code = OpenCode()
            Dim shown = code.RichTextBox2.Text
            Assert.StartsWith("Public Class Form1", shown)
            Assert.Contains("Sub Form1_Load", shown)
            Assert.Contains("Sub CodeErscheinung_Click", shown)
            Assert.Contains("End Class", shown)
            Assert.DoesNotContain("Button3_Click", shown)
            For Each other In groups
                For Each name In other.Value
                    ' For example, after Button4, "Sub Check2_CheckedChanged" must appear and "Sub
                    ' Button6_Click" must not.
                    Assert.Equal(other.Key Is group.Key, shown.Contains("Sub " & name))
                Next
            Next
            ' Moving focus from the code window back to Form1 and pumping messages must dispose
            ' Form2 and reset wahl to 0.
            code.RichTextBox2.Focus()
            form.Button1.Focus()
            Application.DoEvents()
            Assert.True(code.IsDisposed)
            Assert.Equal(0, CInt(Module1.wahl))
        Next
        ' With wahl back at 0 after the loop, the window must show the whole of label1.rtf.
        ' Dispose closes this window afterwards.
        Assert.Equal(File.ReadAllText(Path.Combine(Module1.curdir, "label1.rtf")), OpenCode().RichTextBox2.Text)
    End Sub
End Class
