<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmKeyboardLanguage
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RL1 = New System.Windows.Forms.RadioButton
        Me.RL2 = New System.Windows.Forms.RadioButton
        Me.RL3 = New System.Windows.Forms.RadioButton
        Me.RL4 = New System.Windows.Forms.RadioButton
        Me.RL5 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RL1)
        Me.GroupBox1.Controls.Add(Me.RL2)
        Me.GroupBox1.Controls.Add(Me.RL3)
        Me.GroupBox1.Controls.Add(Me.RL4)
        Me.GroupBox1.Controls.Add(Me.RL5)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(32, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 160)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Language"
        '
        'RL1
        '
        Me.RL1.AutoSize = True
        Me.RL1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL1.Location = New System.Drawing.Point(40, 25)
        Me.RL1.Name = "RL1"
        Me.RL1.Size = New System.Drawing.Size(61, 20)
        Me.RL1.TabIndex = 0
        Me.RL1.TabStop = True
        Me.RL1.Tag = "0"
        Me.RL1.Text = "USA"
        Me.RL1.UseVisualStyleBackColor = True
        '
        'RL2
        '
        Me.RL2.AutoSize = True
        Me.RL2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL2.Location = New System.Drawing.Point(40, 49)
        Me.RL2.Name = "RL2"
        Me.RL2.Size = New System.Drawing.Size(54, 20)
        Me.RL2.TabIndex = 1
        Me.RL2.TabStop = True
        Me.RL2.Tag = "1"
        Me.RL2.Text = "UK"
        Me.RL2.UseVisualStyleBackColor = True
        '
        'RL3
        '
        Me.RL3.AutoSize = True
        Me.RL3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL3.Location = New System.Drawing.Point(40, 73)
        Me.RL3.Name = "RL3"
        Me.RL3.Size = New System.Drawing.Size(82, 20)
        Me.RL3.TabIndex = 2
        Me.RL3.TabStop = True
        Me.RL3.Tag = "2"
        Me.RL3.Text = "German"
        Me.RL3.UseVisualStyleBackColor = True
        '
        'RL4
        '
        Me.RL4.AutoSize = True
        Me.RL4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL4.Location = New System.Drawing.Point(40, 97)
        Me.RL4.Name = "RL4"
        Me.RL4.Size = New System.Drawing.Size(82, 20)
        Me.RL4.TabIndex = 3
        Me.RL4.TabStop = True
        Me.RL4.Tag = "3"
        Me.RL4.Text = "French"
        Me.RL4.UseVisualStyleBackColor = True
        '
        'RL5
        '
        Me.RL5.AutoSize = True
        Me.RL5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL5.Location = New System.Drawing.Point(40, 121)
        Me.RL5.Name = "RL5"
        Me.RL5.Size = New System.Drawing.Size(96, 20)
        Me.RL5.TabIndex = 4
        Me.RL5.TabStop = True
        Me.RL5.Tag = "4"
        Me.RL5.Text = "Japanese"
        Me.RL5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(285, 29)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Keyboard Language :"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(446, 391)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(118, 32)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Default"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(278, 391)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(118, 32)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Accept"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'sfrmKeyboardLanguage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(621, 461)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "sfrmKeyboardLanguage"
        Me.Text = "sfrmKeyboardLanguage"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RL1 As System.Windows.Forms.RadioButton
    Friend WithEvents RL2 As System.Windows.Forms.RadioButton
    Friend WithEvents RL3 As System.Windows.Forms.RadioButton
    Friend WithEvents RL4 As System.Windows.Forms.RadioButton
    Friend WithEvents RL5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
