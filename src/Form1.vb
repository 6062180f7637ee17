''' <summary>
''' Lets the user change Label1 through four mode buttons. One mode shows TextBox1, whose text
''' Button2 copies into the label. The other three each show a group of three check boxes that set
''' the label's background colour, text colour or picture. Each mode button hides the other groups,
''' so only one group is visible, and stores its mode number (1 to 4) in wahl. Each check box acts
''' as a push button: its handler applies the effect and then clears its own Checked flag, so the
''' same box can be clicked again.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The picture paths in the Check7 to Check9 handlers are built from this folder, so it
        ' must be set before any of them runs. Hiding every check box and the text box means no
        ' mode is active until a button is clicked.
        curdir = My.Application.Info.DirectoryPath
        Me.Location = New Point(0, 0)
        Check1.Visible = False
        Check2.Visible = False
        Check3.Visible = False
        Check4.Visible = False
        Check5.Visible = False
        Check6.Visible = False
        Check7.Visible = False
        Check8.Visible = False
        Check9.Visible = False
        TextBox1.Visible = False
        Label1.Image = Nothing
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Check1.Visible = False
        Check2.Visible = False
        Check3.Visible = False
        Check4.Visible = False
        Check5.Visible = False
        Check6.Visible = False
        Check7.Visible = False
        Check8.Visible = False
        Check9.Visible = False
        Label1.Text = "Label1 - Infoelement"
        Label1.Image = Nothing
        TextBox1.Visible = True
        wahl = 1
        ' Focus puts the caret in the text box so typing can start at once; the text reaches
        ' Label1 only when Button2 is clicked.
        TextBox1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label1.Text = TextBox1.Text
        ' Refresh repaints the form immediately instead of waiting for the next paint cycle.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, so form closing events do not run.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label1.Text = "Label1 - Infoelement"
        TextBox1.Visible = False
        Label1.Image = Nothing
        wahl = 2
        Check1.Visible = True
        Check2.Visible = True
        Check3.Visible = True
        Check4.Visible = False
        Check5.Visible = False
        Check6.Visible = False
        Check7.Visible = False
        Check8.Visible = False
        Check9.Visible = False
    End Sub

    ''' <summary>
    ''' Clearing Checked raises this event a second time. That pass sets the same colour again and,
    ''' because the box is already unchecked, triggers nothing further. Check2 to Check6 work the
    ''' same way.
    ''' </summary>
    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        Label1.BackColor = Color.Blue
        Check1.Checked = False
    End Sub

    Private Sub Check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.CheckedChanged
        Label1.BackColor = Color.Red
        Check2.Checked = False
    End Sub

    Private Sub Check3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check3.CheckedChanged
        Label1.BackColor = SystemColors.Control
        Check3.Checked = False
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Label1.Text = "Label1 - Infoelement"
        TextBox1.Visible = False
        Label1.Image = Nothing
        wahl = 3
        Check1.Visible = False
        Check2.Visible = False
        Check3.Visible = False
        Check4.Visible = True
        Check5.Visible = True
        Check6.Visible = True
        Check7.Visible = False
        Check8.Visible = False
        Check9.Visible = False
    End Sub

    Private Sub Check4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check4.CheckedChanged
        Label1.ForeColor = Color.Blue
        Check4.Checked = False
    End Sub

    Private Sub Check5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check5.CheckedChanged
        Label1.ForeColor = Color.Red
        Check5.Checked = False
    End Sub

    Private Sub Check6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6.CheckedChanged
        Label1.ForeColor = Color.Black
        Check6.Checked = False
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox1.Visible = False
        wahl = 4
        Check1.Visible = False
        Check2.Visible = False
        Check3.Visible = False
        Check4.Visible = False
        Check5.Visible = False
        Check6.Visible = False
        Check7.Visible = True
        Check8.Visible = True
        Check9.Visible = True
        ' Unlike the other modes, this one keeps the current picture and replaces the text with
        ' spaces so it does not draw over the image.
        Label1.Text = "            "
    End Sub

    Private Sub Check7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check7.CheckedChanged
        ' Clearing Checked raises this event again; that pass loads nothing. The picture that is
        ' replaced is disposed. Bitmap.FromFile throws if the file is missing.
        If Not Check7.Checked Then Exit Sub
        Dim photo = Bitmap.FromFile(IO.Path.Combine(curdir, "img4.gif"))
        Check7.Checked = False
        Label1.Image?.Dispose()
        Label1.Image = photo
    End Sub

    Private Sub Check9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check9.CheckedChanged
        If Not Check9.Checked Then Exit Sub
        ' As in Check7, the file is read before the old picture is disposed, so a failed load
        ' leaves the current image in place.
        Dim photo = Bitmap.FromFile(IO.Path.Combine(curdir, "img5.gif"))
        Check9.Checked = False
        Label1.Image?.Dispose()
        Label1.Image = photo
    End Sub

    Private Sub Check8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check8.CheckedChanged

        If Not Check8.Checked Then Exit Sub
        Dim photo = Bitmap.FromFile(IO.Path.Combine(curdir, "img1.gif"))
        Check8.Checked = False
        Label1.Image?.Dispose()
        Label1.Image = photo

    End Sub

    ''' <summary>
    ''' Form2 is shown through its default instance, so repeated clicks bring up the same window
    ''' while it stays open.
    ''' </summary>
    Private Sub CodeErscheinung_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CodeErscheinung.Click
        Form2.Show()
    End Sub
End Class
