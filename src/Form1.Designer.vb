<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.CodeErscheinung = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Check3 = New System.Windows.Forms.CheckBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Check5 = New System.Windows.Forms.CheckBox
        Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Check9 = New System.Windows.Forms.CheckBox
        Me.Check8 = New System.Windows.Forms.CheckBox
        Me.Check7 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1 - Infoelement"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(14, 103)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(143, 26)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Text ändern"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(173, 109)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(281, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(495, 109)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 26)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(610, 272)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 26)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Abbruch"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CodeErscheinung
        '
        Me.CodeErscheinung.Location = New System.Drawing.Point(663, 109)
        Me.CodeErscheinung.Name = "CodeErscheinung"
        Me.CodeErscheinung.Size = New System.Drawing.Size(45, 28)
        Me.CodeErscheinung.TabIndex = 5
        Me.CodeErscheinung.Text = "Code"
        Me.CodeErscheinung.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(14, 148)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(143, 26)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Hintergrundfarbe ändern"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(186, 151)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(46, 17)
        Me.Check1.TabIndex = 7
        Me.Check1.Text = "blau"
        Me.Check1.UseVisualStyleBackColor = True
        '
        'Check2
        '
        Me.Check2.AutoSize = True
        Me.Check2.Location = New System.Drawing.Point(258, 151)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(38, 17)
        Me.Check2.TabIndex = 8
        Me.Check2.Text = "rot"
        Me.Check2.UseVisualStyleBackColor = True
        '
        'Check3
        '
        Me.Check3.AutoSize = True
        Me.Check3.Location = New System.Drawing.Point(321, 154)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(57, 17)
        Me.Check3.TabIndex = 9
        Me.Check3.Text = "normal"
        Me.Check3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(14, 194)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(143, 26)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Schriftfarbe ändern"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Check6
        '
        Me.Check6.AutoSize = True
        Me.Check6.Location = New System.Drawing.Point(321, 203)
        Me.Check6.Name = "Check6"
        Me.Check6.Size = New System.Drawing.Size(57, 17)
        Me.Check6.TabIndex = 14
        Me.Check6.Text = "normal"
        Me.Check6.UseVisualStyleBackColor = True
        '
        'Check5
        '
        Me.Check5.AutoSize = True
        Me.Check5.Location = New System.Drawing.Point(258, 200)
        Me.Check5.Name = "Check5"
        Me.Check5.Size = New System.Drawing.Size(38, 17)
        Me.Check5.TabIndex = 13
        Me.Check5.Text = "rot"
        Me.Check5.UseVisualStyleBackColor = True
        '
        'Check4
        '
        Me.Check4.AutoSize = True
        Me.Check4.Location = New System.Drawing.Point(186, 200)
        Me.Check4.Name = "Check4"
        Me.Check4.Size = New System.Drawing.Size(46, 17)
        Me.Check4.TabIndex = 12
        Me.Check4.Text = "blau"
        Me.Check4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(14, 243)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(143, 26)
        Me.Button8.TabIndex = 16
        Me.Button8.Text = "Bild ändern"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Check9
        '
        Me.Check9.AutoSize = True
        Me.Check9.Location = New System.Drawing.Point(321, 252)
        Me.Check9.Name = "Check9"
        Me.Check9.Size = New System.Drawing.Size(49, 17)
        Me.Check9.TabIndex = 19
        Me.Check9.Text = "Bild3"
        Me.Check9.UseVisualStyleBackColor = True
        '
        'Check8
        '
        Me.Check8.AutoSize = True
        Me.Check8.Location = New System.Drawing.Point(258, 249)
        Me.Check8.Name = "Check8"
        Me.Check8.Size = New System.Drawing.Size(49, 17)
        Me.Check8.TabIndex = 18
        Me.Check8.Text = "Bild2"
        Me.Check8.UseVisualStyleBackColor = True
        '
        'Check7
        '
        Me.Check7.AutoSize = True
        Me.Check7.Location = New System.Drawing.Point(186, 249)
        Me.Check7.Name = "Check7"
        Me.Check7.Size = New System.Drawing.Size(49, 17)
        Me.Check7.TabIndex = 17
        Me.Check7.Text = "Bild1"
        Me.Check7.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(722, 310)
        Me.Controls.Add(Me.Check9)
        Me.Controls.Add(Me.Check8)
        Me.Controls.Add(Me.Check7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Check6)
        Me.Controls.Add(Me.Check5)
        Me.Controls.Add(Me.Check4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Check3)
        Me.Controls.Add(Me.Check2)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CodeErscheinung)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Standartelemente"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CodeErscheinung As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Check6 As System.Windows.Forms.CheckBox
    Friend WithEvents Check5 As System.Windows.Forms.CheckBox
    Friend WithEvents Check4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Check9 As System.Windows.Forms.CheckBox
    Friend WithEvents Check8 As System.Windows.Forms.CheckBox
    Friend WithEvents Check7 As System.Windows.Forms.CheckBox

End Class
