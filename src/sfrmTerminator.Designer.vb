<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmTerminator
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.KR6 = New System.Windows.Forms.RadioButton
        Me.KR7 = New System.Windows.Forms.RadioButton
        Me.KR5 = New System.Windows.Forms.RadioButton
        Me.KR4 = New System.Windows.Forms.RadioButton
        Me.KR3 = New System.Windows.Forms.RadioButton
        Me.KR2 = New System.Windows.Forms.RadioButton
        Me.KR1 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RR7 = New System.Windows.Forms.RadioButton
        Me.RRA = New System.Windows.Forms.RadioButton
        Me.RR9 = New System.Windows.Forms.RadioButton
        Me.RR8 = New System.Windows.Forms.RadioButton
        Me.RR6 = New System.Windows.Forms.RadioButton
        Me.RR5 = New System.Windows.Forms.RadioButton
        Me.RR4 = New System.Windows.Forms.RadioButton
        Me.RR3 = New System.Windows.Forms.RadioButton
        Me.RR2 = New System.Windows.Forms.RadioButton
        Me.RR1 = New System.Windows.Forms.RadioButton
        Me.RR0 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 29)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Terminator :"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(270, 28)
        Me.TabControl1.Location = New System.Drawing.Point(25, 64)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(572, 372)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage1.Controls.Add(Me.KR6)
        Me.TabPage1.Controls.Add(Me.KR7)
        Me.TabPage1.Controls.Add(Me.KR5)
        Me.TabPage1.Controls.Add(Me.KR4)
        Me.TabPage1.Controls.Add(Me.KR3)
        Me.TabPage1.Controls.Add(Me.KR2)
        Me.TabPage1.Controls.Add(Me.KR1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage1.Size = New System.Drawing.Size(564, 336)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Keyboard"
        '
        'KR6
        '
        Me.KR6.AutoSize = True
        Me.KR6.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR6.Location = New System.Drawing.Point(70, 216)
        Me.KR6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KR6.Name = "KR6"
        Me.KR6.Size = New System.Drawing.Size(78, 20)
        Me.KR6.TabIndex = 24
        Me.KR6.TabStop = True
        Me.KR6.Text = "CTRL-C"
        Me.KR6.UseVisualStyleBackColor = True
        '
        'KR7
        '
        Me.KR7.AutoSize = True
        Me.KR7.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR7.Location = New System.Drawing.Point(70, 251)
        Me.KR7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KR7.Name = "KR7"
        Me.KR7.Size = New System.Drawing.Size(62, 20)
        Me.KR7.TabIndex = 23
        Me.KR7.TabStop = True
        Me.KR7.Text = "EXEC"
        Me.KR7.UseVisualStyleBackColor = True
        '
        'KR5
        '
        Me.KR5.AutoSize = True
        Me.KR5.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR5.Location = New System.Drawing.Point(70, 181)
        Me.KR5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KR5.Name = "KR5"
        Me.KR5.Size = New System.Drawing.Size(54, 20)
        Me.KR5.TabIndex = 22
        Me.KR5.TabStop = True
        Me.KR5.Text = "ESC"
        Me.KR5.UseVisualStyleBackColor = True
        '
        'KR4
        '
        Me.KR4.AutoSize = True
        Me.KR4.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR4.Location = New System.Drawing.Point(69, 146)
        Me.KR4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KR4.Name = "KR4"
        Me.KR4.Size = New System.Drawing.Size(52, 20)
        Me.KR4.TabIndex = 21
        Me.KR4.TabStop = True
        Me.KR4.Text = "TAB"
        Me.KR4.UseVisualStyleBackColor = True
        '
        'KR3
        '
        Me.KR3.AutoSize = True
        Me.KR3.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR3.Location = New System.Drawing.Point(69, 110)
        Me.KR3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KR3.Name = "KR3"
        Me.KR3.Size = New System.Drawing.Size(71, 20)
        Me.KR3.TabIndex = 20
        Me.KR3.TabStop = True
        Me.KR3.Text = "SPACE"
        Me.KR3.UseVisualStyleBackColor = True
        '
        'KR2
        '
        Me.KR2.AutoSize = True
        Me.KR2.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR2.Location = New System.Drawing.Point(70, 75)
        Me.KR2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KR2.Name = "KR2"
        Me.KR2.Size = New System.Drawing.Size(46, 20)
        Me.KR2.TabIndex = 19
        Me.KR2.TabStop = True
        Me.KR2.Text = "CR"
        Me.KR2.UseVisualStyleBackColor = True
        '
        'KR1
        '
        Me.KR1.AutoSize = True
        Me.KR1.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR1.Location = New System.Drawing.Point(70, 40)
        Me.KR1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KR1.Name = "KR1"
        Me.KR1.Size = New System.Drawing.Size(64, 20)
        Me.KR1.TabIndex = 18
        Me.KR1.TabStop = True
        Me.KR1.Text = "NONE"
        Me.KR1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(421, 279)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 32)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Default"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(253, 279)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 32)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Accept"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage2.Controls.Add(Me.RR7)
        Me.TabPage2.Controls.Add(Me.RRA)
        Me.TabPage2.Controls.Add(Me.RR9)
        Me.TabPage2.Controls.Add(Me.RR8)
        Me.TabPage2.Controls.Add(Me.RR6)
        Me.TabPage2.Controls.Add(Me.RR5)
        Me.TabPage2.Controls.Add(Me.RR4)
        Me.TabPage2.Controls.Add(Me.RR3)
        Me.TabPage2.Controls.Add(Me.RR2)
        Me.TabPage2.Controls.Add(Me.RR1)
        Me.TabPage2.Controls.Add(Me.RR0)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 32)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Size = New System.Drawing.Size(564, 336)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "RS-232"
        '
        'RR7
        '
        Me.RR7.AutoSize = True
        Me.RR7.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR7.Location = New System.Drawing.Point(292, 83)
        Me.RR7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR7.Name = "RR7"
        Me.RR7.Size = New System.Drawing.Size(78, 20)
        Me.RR7.TabIndex = 28
        Me.RR7.TabStop = True
        Me.RR7.Text = "CTRL-C"
        Me.RR7.UseVisualStyleBackColor = True
        '
        'RRA
        '
        Me.RRA.AutoSize = True
        Me.RRA.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RRA.Location = New System.Drawing.Point(292, 206)
        Me.RRA.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RRA.Name = "RRA"
        Me.RRA.Size = New System.Drawing.Size(55, 20)
        Me.RRA.TabIndex = 27
        Me.RRA.TabStop = True
        Me.RRA.Text = "EOT"
        Me.RRA.UseVisualStyleBackColor = True
        '
        'RR9
        '
        Me.RR9.AutoSize = True
        Me.RR9.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR9.Location = New System.Drawing.Point(292, 165)
        Me.RR9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR9.Name = "RR9"
        Me.RR9.Size = New System.Drawing.Size(103, 20)
        Me.RR9.TabIndex = 26
        Me.RR9.TabStop = True
        Me.RR9.Text = "XON...XOFF"
        Me.RR9.UseVisualStyleBackColor = True
        '
        'RR8
        '
        Me.RR8.AutoSize = True
        Me.RR8.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR8.Location = New System.Drawing.Point(292, 124)
        Me.RR8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR8.Name = "RR8"
        Me.RR8.Size = New System.Drawing.Size(90, 20)
        Me.RR8.TabIndex = 25
        Me.RR8.TabStop = True
        Me.RR8.Text = "STX...ETX"
        Me.RR8.UseVisualStyleBackColor = True
        '
        'RR6
        '
        Me.RR6.AutoSize = True
        Me.RR6.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR6.Location = New System.Drawing.Point(292, 42)
        Me.RR6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR6.Name = "RR6"
        Me.RR6.Size = New System.Drawing.Size(54, 20)
        Me.RR6.TabIndex = 24
        Me.RR6.TabStop = True
        Me.RR6.Text = "ESC"
        Me.RR6.UseVisualStyleBackColor = True
        '
        'RR5
        '
        Me.RR5.AutoSize = True
        Me.RR5.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR5.Location = New System.Drawing.Point(69, 246)
        Me.RR5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR5.Name = "RR5"
        Me.RR5.Size = New System.Drawing.Size(52, 20)
        Me.RR5.TabIndex = 23
        Me.RR5.TabStop = True
        Me.RR5.Text = "TAB"
        Me.RR5.UseVisualStyleBackColor = True
        '
        'RR4
        '
        Me.RR4.AutoSize = True
        Me.RR4.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR4.Location = New System.Drawing.Point(69, 206)
        Me.RR4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR4.Name = "RR4"
        Me.RR4.Size = New System.Drawing.Size(71, 20)
        Me.RR4.TabIndex = 22
        Me.RR4.TabStop = True
        Me.RR4.Text = "SPACE"
        Me.RR4.UseVisualStyleBackColor = True
        '
        'RR3
        '
        Me.RR3.AutoSize = True
        Me.RR3.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR3.Location = New System.Drawing.Point(69, 165)
        Me.RR3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR3.Name = "RR3"
        Me.RR3.Size = New System.Drawing.Size(67, 20)
        Me.RR3.TabIndex = 21
        Me.RR3.TabStop = True
        Me.RR3.Text = "CR/LF"
        Me.RR3.UseVisualStyleBackColor = True
        '
        'RR2
        '
        Me.RR2.AutoSize = True
        Me.RR2.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR2.Location = New System.Drawing.Point(69, 124)
        Me.RR2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR2.Name = "RR2"
        Me.RR2.Size = New System.Drawing.Size(43, 20)
        Me.RR2.TabIndex = 20
        Me.RR2.TabStop = True
        Me.RR2.Text = "LF"
        Me.RR2.UseVisualStyleBackColor = True
        '
        'RR1
        '
        Me.RR1.AutoSize = True
        Me.RR1.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR1.Location = New System.Drawing.Point(69, 83)
        Me.RR1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR1.Name = "RR1"
        Me.RR1.Size = New System.Drawing.Size(46, 20)
        Me.RR1.TabIndex = 19
        Me.RR1.TabStop = True
        Me.RR1.Text = "CR"
        Me.RR1.UseVisualStyleBackColor = True
        '
        'RR0
        '
        Me.RR0.AutoSize = True
        Me.RR0.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RR0.Location = New System.Drawing.Point(69, 42)
        Me.RR0.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.RR0.Name = "RR0"
        Me.RR0.Size = New System.Drawing.Size(64, 20)
        Me.RR0.TabIndex = 18
        Me.RR0.TabStop = True
        Me.RR0.Text = "NONE"
        Me.RR0.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(421, 279)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(118, 32)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Default"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(253, 279)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(118, 32)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Accept"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'sfrmTerminator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(621, 461)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "sfrmTerminator"
        Me.Text = "sfrmTerminator"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents KR7 As System.Windows.Forms.RadioButton
    Friend WithEvents KR5 As System.Windows.Forms.RadioButton
    Friend WithEvents KR4 As System.Windows.Forms.RadioButton
    Friend WithEvents KR3 As System.Windows.Forms.RadioButton
    Friend WithEvents KR2 As System.Windows.Forms.RadioButton
    Friend WithEvents KR1 As System.Windows.Forms.RadioButton
    Friend WithEvents RRA As System.Windows.Forms.RadioButton
    Friend WithEvents RR9 As System.Windows.Forms.RadioButton
    Friend WithEvents RR8 As System.Windows.Forms.RadioButton
    Friend WithEvents RR6 As System.Windows.Forms.RadioButton
    Friend WithEvents RR5 As System.Windows.Forms.RadioButton
    Friend WithEvents RR4 As System.Windows.Forms.RadioButton
    Friend WithEvents RR3 As System.Windows.Forms.RadioButton
    Friend WithEvents RR2 As System.Windows.Forms.RadioButton
    Friend WithEvents RR1 As System.Windows.Forms.RadioButton
    Friend WithEvents RR0 As System.Windows.Forms.RadioButton
    Friend WithEvents KR6 As System.Windows.Forms.RadioButton
    Friend WithEvents RR7 As System.Windows.Forms.RadioButton
End Class
