<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmIntercharacterDelay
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
        Me.RD1 = New System.Windows.Forms.RadioButton
        Me.RD2 = New System.Windows.Forms.RadioButton
        Me.RD3 = New System.Windows.Forms.RadioButton
        Me.RD4 = New System.Windows.Forms.RadioButton
        Me.RD5 = New System.Windows.Forms.RadioButton
        Me.RD6 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RD1)
        Me.GroupBox1.Controls.Add(Me.RD2)
        Me.GroupBox1.Controls.Add(Me.RD3)
        Me.GroupBox1.Controls.Add(Me.RD4)
        Me.GroupBox1.Controls.Add(Me.RD5)
        Me.GroupBox1.Controls.Add(Me.RD6)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(32, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 184)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Delay"
        '
        'RD1
        '
        Me.RD1.AutoSize = True
        Me.RD1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RD1.Location = New System.Drawing.Point(40, 25)
        Me.RD1.Name = "RD1"
        Me.RD1.Size = New System.Drawing.Size(68, 20)
        Me.RD1.TabIndex = 0
        Me.RD1.TabStop = True
        Me.RD1.Tag = "0"
        Me.RD1.Text = "0 ms"
        Me.RD1.UseVisualStyleBackColor = True
        '
        'RD2
        '
        Me.RD2.AutoSize = True
        Me.RD2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RD2.Location = New System.Drawing.Point(40, 49)
        Me.RD2.Name = "RD2"
        Me.RD2.Size = New System.Drawing.Size(68, 20)
        Me.RD2.TabIndex = 1
        Me.RD2.TabStop = True
        Me.RD2.Tag = "1"
        Me.RD2.Text = "1 ms"
        Me.RD2.UseVisualStyleBackColor = True
        '
        'RD3
        '
        Me.RD3.AutoSize = True
        Me.RD3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RD3.Location = New System.Drawing.Point(40, 73)
        Me.RD3.Name = "RD3"
        Me.RD3.Size = New System.Drawing.Size(68, 20)
        Me.RD3.TabIndex = 2
        Me.RD3.TabStop = True
        Me.RD3.Tag = "2"
        Me.RD3.Text = "2 ms"
        Me.RD3.UseVisualStyleBackColor = True
        '
        'RD4
        '
        Me.RD4.AutoSize = True
        Me.RD4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RD4.Location = New System.Drawing.Point(40, 97)
        Me.RD4.Name = "RD4"
        Me.RD4.Size = New System.Drawing.Size(68, 20)
        Me.RD4.TabIndex = 3
        Me.RD4.TabStop = True
        Me.RD4.Tag = "5"
        Me.RD4.Text = "5 ms"
        Me.RD4.UseVisualStyleBackColor = True
        '
        'RD5
        '
        Me.RD5.AutoSize = True
        Me.RD5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RD5.Location = New System.Drawing.Point(40, 121)
        Me.RD5.Name = "RD5"
        Me.RD5.Size = New System.Drawing.Size(75, 20)
        Me.RD5.TabIndex = 4
        Me.RD5.TabStop = True
        Me.RD5.Tag = "10"
        Me.RD5.Text = "10 ms"
        Me.RD5.UseVisualStyleBackColor = True
        '
        'RD6
        '
        Me.RD6.AutoSize = True
        Me.RD6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RD6.Location = New System.Drawing.Point(40, 145)
        Me.RD6.Name = "RD6"
        Me.RD6.Size = New System.Drawing.Size(75, 20)
        Me.RD6.TabIndex = 5
        Me.RD6.TabStop = True
        Me.RD6.Tag = "20"
        Me.RD6.Text = "20 ms"
        Me.RD6.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 29)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Intercharacter Delay :"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(446, 391)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(118, 32)
        Me.Button3.TabIndex = 8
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
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Accept"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'sfrmIntercharacterDelay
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
        Me.Name = "sfrmIntercharacterDelay"
        Me.Text = "sfrmIntercharacterDelay"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RD1 As System.Windows.Forms.RadioButton
    Friend WithEvents RD2 As System.Windows.Forms.RadioButton
    Friend WithEvents RD3 As System.Windows.Forms.RadioButton
    Friend WithEvents RD4 As System.Windows.Forms.RadioButton
    Friend WithEvents RD5 As System.Windows.Forms.RadioButton
    Friend WithEvents RD6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
