<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 25)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Copy File"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(13, 69)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Delete File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(13, 116)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 25)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Create Dir"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(13, 168)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 25)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Copy Dir"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(13, 224)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(188, 25)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Get Files Include Sub Dirs"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(13, 280)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(188, 25)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Get Dirs Include Subdirs"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(12, 335)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 25)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Get Dirs"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(12, 393)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 25)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Get Files"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(12, 444)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(104, 25)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "File Exists"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(13, 499)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(104, 25)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Dir Exists"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(12, 553)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(104, 25)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Delete Dir"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(136, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.Text = "Source"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(318, 28)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2.TabIndex = 12
        Me.TextBox2.Text = "Dest"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(136, 72)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox3.TabIndex = 13
        Me.TextBox3.Text = "File to Delete"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(136, 116)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 20)
        Me.TextBox4.TabIndex = 14
        Me.TextBox4.Text = "Dir to Create"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(318, 171)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 20)
        Me.TextBox5.TabIndex = 16
        Me.TextBox5.Text = "Dest"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(136, 171)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 20)
        Me.TextBox6.TabIndex = 15
        Me.TextBox6.Text = "Source"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(216, 229)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(150, 20)
        Me.TextBox7.TabIndex = 17
        Me.TextBox7.Text = "Dir to search"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(216, 280)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(150, 20)
        Me.TextBox8.TabIndex = 18
        Me.TextBox8.Text = "Dir to search"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(136, 340)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(150, 20)
        Me.TextBox9.TabIndex = 19
        Me.TextBox9.Text = "Dir to search"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(136, 398)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(150, 20)
        Me.TextBox10.TabIndex = 20
        Me.TextBox10.Text = "Dir to search"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(136, 449)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(150, 20)
        Me.TextBox11.TabIndex = 21
        Me.TextBox11.Text = "File to check"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(136, 504)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(150, 20)
        Me.TextBox12.TabIndex = 22
        Me.TextBox12.Text = "Dir to Check"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(136, 558)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(150, 20)
        Me.TextBox13.TabIndex = 23
        Me.TextBox13.Text = "Dir to Delete"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 602)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox

End Class
