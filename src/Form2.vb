''' <summary>
''' Shows a code window at screen position 740,0 whose contents depend on the shared selector wahl.
''' It either loads label1.rtf directly or splices three character ranges of label.rtf, which is
''' held in a hidden box. Losing focus resets wahl to 0 and closes the form.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(740, 0)
        Me.Text = "Code"
        RichTextBox1.Visible = False
        RichTextBox1.Text = System.IO.File.ReadAllText(curdir + "\label.rtf", System.Text.Encoding.UTF8)
        ' Values above 4 match no case and leave RichTextBox2 as designed.
        Select Case wahl
            Case 0
                RichTextBox2.Text = System.IO.File.ReadAllText(curdir + "\label1.rtf", System.Text.Encoding.UTF8)
            Case 1
                ' Mid is 1-based, so this joins a shared head (characters 1–555), a case-specific
                ' middle (556–1265) and a shared tail (4950–5489); ranges past the end yield
                ' shorter or empty pieces.
                RichTextBox2.Text = Mid(RichTextBox1.Text, 1, 555) + Mid(RichTextBox1.Text, 556, 710) + Mid(RichTextBox1.Text, 4950, 540)
            Case 2
                RichTextBox2.Text = Mid(RichTextBox1.Text, 1, 555) + Mid(RichTextBox1.Text, 1390, 1166) + Mid(RichTextBox1.Text, 4950, 540)
            Case 3
                RichTextBox2.Text = Mid(RichTextBox1.Text, 1, 555) + Mid(RichTextBox1.Text, 2556, 1105) + Mid(RichTextBox1.Text, 4950, 540)
            Case 4
                RichTextBox2.Text = Mid(RichTextBox1.Text, 1, 555) + Mid(RichTextBox1.Text, 3661, 1288) + Mid(RichTextBox1.Text, 4950, 540)
        End Select
    End Sub

    Private Sub richTextBox2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox2.LostFocus
        ' The reset makes the next opening default to label1.rtf unless wahl is set again.
        wahl = 0
        Me.Close()


    End Sub
End Class
