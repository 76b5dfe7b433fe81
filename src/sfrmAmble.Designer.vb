<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmAmble
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ET1 = New System.Windows.Forms.TextBox
        Me.ET2 = New System.Windows.Forms.TextBox
        Me.ET3 = New System.Windows.Forms.TextBox
        Me.ET4 = New System.Windows.Forms.TextBox
        Me.ET5 = New System.Windows.Forms.TextBox
        Me.ET6 = New System.Windows.Forms.TextBox
        Me.ET7 = New System.Windows.Forms.TextBox
        Me.ET8 = New System.Windows.Forms.TextBox
        Me.ET9 = New System.Windows.Forms.TextBox
        Me.ETA = New System.Windows.Forms.TextBox
        Me.EB1 = New System.Windows.Forms.Button
        Me.TTA = New System.Windows.Forms.TextBox
        Me.TT9 = New System.Windows.Forms.TextBox
        Me.TT8 = New System.Windows.Forms.TextBox
        Me.TT7 = New System.Windows.Forms.TextBox
        Me.TT6 = New System.Windows.Forms.TextBox
        Me.TT5 = New System.Windows.Forms.TextBox
        Me.TT4 = New System.Windows.Forms.TextBox
        Me.TT3 = New System.Windows.Forms.TextBox
        Me.TT2 = New System.Windows.Forms.TextBox
        Me.TT1 = New System.Windows.Forms.TextBox
        Me.EB2 = New System.Windows.Forms.Button
        Me.EB3 = New System.Windows.Forms.Button
        Me.EB4 = New System.Windows.Forms.Button
        Me.EB5 = New System.Windows.Forms.Button
        Me.EB6 = New System.Windows.Forms.Button
        Me.EB7 = New System.Windows.Forms.Button
        Me.EB8 = New System.Windows.Forms.Button
        Me.EB9 = New System.Windows.Forms.Button
        Me.EBA = New System.Windows.Forms.Button
        Me.BTA = New System.Windows.Forms.Button
        Me.BT9 = New System.Windows.Forms.Button
        Me.BT8 = New System.Windows.Forms.Button
        Me.BT7 = New System.Windows.Forms.Button
        Me.BT6 = New System.Windows.Forms.Button
        Me.BT5 = New System.Windows.Forms.Button
        Me.BT4 = New System.Windows.Forms.Button
        Me.BT3 = New System.Windows.Forms.Button
        Me.BT2 = New System.Windows.Forms.Button
        Me.BT1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Preamble && Postamble"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Preamble Setting :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Postamble Setting :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(115, 316)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(374, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "(Click button to set preamble character or postamble character)"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(447, 391)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 32)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Default"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(279, 391)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 32)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Accept"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ET1
        '
        Me.ET1.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET1.Location = New System.Drawing.Point(33, 155)
        Me.ET1.Name = "ET1"
        Me.ET1.Size = New System.Drawing.Size(57, 23)
        Me.ET1.TabIndex = 8
        '
        'ET2
        '
        Me.ET2.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET2.Location = New System.Drawing.Point(90, 155)
        Me.ET2.Name = "ET2"
        Me.ET2.Size = New System.Drawing.Size(57, 23)
        Me.ET2.TabIndex = 9
        '
        'ET3
        '
        Me.ET3.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET3.Location = New System.Drawing.Point(147, 155)
        Me.ET3.Name = "ET3"
        Me.ET3.Size = New System.Drawing.Size(57, 23)
        Me.ET3.TabIndex = 10
        '
        'ET4
        '
        Me.ET4.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET4.Location = New System.Drawing.Point(204, 155)
        Me.ET4.Name = "ET4"
        Me.ET4.Size = New System.Drawing.Size(57, 23)
        Me.ET4.TabIndex = 11
        '
        'ET5
        '
        Me.ET5.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET5.Location = New System.Drawing.Point(261, 155)
        Me.ET5.Name = "ET5"
        Me.ET5.Size = New System.Drawing.Size(57, 23)
        Me.ET5.TabIndex = 12
        '
        'ET6
        '
        Me.ET6.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET6.Location = New System.Drawing.Point(318, 155)
        Me.ET6.Name = "ET6"
        Me.ET6.Size = New System.Drawing.Size(57, 23)
        Me.ET6.TabIndex = 13
        '
        'ET7
        '
        Me.ET7.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET7.Location = New System.Drawing.Point(375, 155)
        Me.ET7.Name = "ET7"
        Me.ET7.Size = New System.Drawing.Size(57, 23)
        Me.ET7.TabIndex = 14
        '
        'ET8
        '
        Me.ET8.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET8.Location = New System.Drawing.Point(432, 155)
        Me.ET8.Name = "ET8"
        Me.ET8.Size = New System.Drawing.Size(57, 23)
        Me.ET8.TabIndex = 15
        '
        'ET9
        '
        Me.ET9.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ET9.Location = New System.Drawing.Point(489, 155)
        Me.ET9.Name = "ET9"
        Me.ET9.Size = New System.Drawing.Size(57, 23)
        Me.ET9.TabIndex = 16
        '
        'ETA
        '
        Me.ETA.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ETA.Location = New System.Drawing.Point(546, 155)
        Me.ETA.Name = "ETA"
        Me.ETA.Size = New System.Drawing.Size(57, 23)
        Me.ETA.TabIndex = 17
        '
        'EB1
        '
        Me.EB1.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB1.Location = New System.Drawing.Point(33, 154)
        Me.EB1.Name = "EB1"
        Me.EB1.Size = New System.Drawing.Size(57, 30)
        Me.EB1.TabIndex = 18
        Me.EB1.UseVisualStyleBackColor = True
        '
        'TTA
        '
        Me.TTA.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTA.Location = New System.Drawing.Point(543, 249)
        Me.TTA.Name = "TTA"
        Me.TTA.Size = New System.Drawing.Size(57, 23)
        Me.TTA.TabIndex = 28
        '
        'TT9
        '
        Me.TT9.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT9.Location = New System.Drawing.Point(486, 249)
        Me.TT9.Name = "TT9"
        Me.TT9.Size = New System.Drawing.Size(57, 23)
        Me.TT9.TabIndex = 27
        '
        'TT8
        '
        Me.TT8.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT8.Location = New System.Drawing.Point(429, 249)
        Me.TT8.Name = "TT8"
        Me.TT8.Size = New System.Drawing.Size(57, 23)
        Me.TT8.TabIndex = 26
        '
        'TT7
        '
        Me.TT7.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT7.Location = New System.Drawing.Point(372, 249)
        Me.TT7.Name = "TT7"
        Me.TT7.Size = New System.Drawing.Size(57, 23)
        Me.TT7.TabIndex = 25
        '
        'TT6
        '
        Me.TT6.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT6.Location = New System.Drawing.Point(315, 249)
        Me.TT6.Name = "TT6"
        Me.TT6.Size = New System.Drawing.Size(57, 23)
        Me.TT6.TabIndex = 24
        '
        'TT5
        '
        Me.TT5.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT5.Location = New System.Drawing.Point(258, 249)
        Me.TT5.Name = "TT5"
        Me.TT5.Size = New System.Drawing.Size(57, 23)
        Me.TT5.TabIndex = 23
        '
        'TT4
        '
        Me.TT4.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT4.Location = New System.Drawing.Point(201, 249)
        Me.TT4.Name = "TT4"
        Me.TT4.Size = New System.Drawing.Size(57, 23)
        Me.TT4.TabIndex = 22
        '
        'TT3
        '
        Me.TT3.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT3.Location = New System.Drawing.Point(144, 249)
        Me.TT3.Name = "TT3"
        Me.TT3.Size = New System.Drawing.Size(57, 23)
        Me.TT3.TabIndex = 21
        '
        'TT2
        '
        Me.TT2.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT2.Location = New System.Drawing.Point(87, 249)
        Me.TT2.Name = "TT2"
        Me.TT2.Size = New System.Drawing.Size(57, 23)
        Me.TT2.TabIndex = 20
        '
        'TT1
        '
        Me.TT1.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TT1.Location = New System.Drawing.Point(30, 249)
        Me.TT1.Name = "TT1"
        Me.TT1.Size = New System.Drawing.Size(57, 23)
        Me.TT1.TabIndex = 19
        '
        'EB2
        '
        Me.EB2.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB2.Location = New System.Drawing.Point(90, 155)
        Me.EB2.Name = "EB2"
        Me.EB2.Size = New System.Drawing.Size(57, 30)
        Me.EB2.TabIndex = 29
        Me.EB2.UseVisualStyleBackColor = True
        '
        'EB3
        '
        Me.EB3.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB3.Location = New System.Drawing.Point(147, 155)
        Me.EB3.Name = "EB3"
        Me.EB3.Size = New System.Drawing.Size(57, 30)
        Me.EB3.TabIndex = 30
        Me.EB3.UseVisualStyleBackColor = True
        '
        'EB4
        '
        Me.EB4.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB4.Location = New System.Drawing.Point(204, 155)
        Me.EB4.Name = "EB4"
        Me.EB4.Size = New System.Drawing.Size(57, 30)
        Me.EB4.TabIndex = 31
        Me.EB4.UseVisualStyleBackColor = True
        '
        'EB5
        '
        Me.EB5.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB5.Location = New System.Drawing.Point(261, 155)
        Me.EB5.Name = "EB5"
        Me.EB5.Size = New System.Drawing.Size(57, 30)
        Me.EB5.TabIndex = 32
        Me.EB5.UseVisualStyleBackColor = True
        '
        'EB6
        '
        Me.EB6.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB6.Location = New System.Drawing.Point(318, 155)
        Me.EB6.Name = "EB6"
        Me.EB6.Size = New System.Drawing.Size(57, 30)
        Me.EB6.TabIndex = 33
        Me.EB6.UseVisualStyleBackColor = True
        '
        'EB7
        '
        Me.EB7.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB7.Location = New System.Drawing.Point(375, 155)
        Me.EB7.Name = "EB7"
        Me.EB7.Size = New System.Drawing.Size(57, 30)
        Me.EB7.TabIndex = 34
        Me.EB7.UseVisualStyleBackColor = True
        '
        'EB8
        '
        Me.EB8.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB8.Location = New System.Drawing.Point(432, 155)
        Me.EB8.Name = "EB8"
        Me.EB8.Size = New System.Drawing.Size(57, 30)
        Me.EB8.TabIndex = 35
        Me.EB8.UseVisualStyleBackColor = True
        '
        'EB9
        '
        Me.EB9.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EB9.Location = New System.Drawing.Point(489, 155)
        Me.EB9.Name = "EB9"
        Me.EB9.Size = New System.Drawing.Size(57, 30)
        Me.EB9.TabIndex = 36
        Me.EB9.UseVisualStyleBackColor = True
        '
        'EBA
        '
        Me.EBA.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBA.Location = New System.Drawing.Point(546, 155)
        Me.EBA.Name = "EBA"
        Me.EBA.Size = New System.Drawing.Size(57, 30)
        Me.EBA.TabIndex = 37
        Me.EBA.UseVisualStyleBackColor = True
        '
        'BTA
        '
        Me.BTA.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTA.Location = New System.Drawing.Point(543, 249)
        Me.BTA.Name = "BTA"
        Me.BTA.Size = New System.Drawing.Size(57, 30)
        Me.BTA.TabIndex = 47
        Me.BTA.UseVisualStyleBackColor = True
        '
        'BT9
        '
        Me.BT9.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT9.Location = New System.Drawing.Point(486, 249)
        Me.BT9.Name = "BT9"
        Me.BT9.Size = New System.Drawing.Size(57, 30)
        Me.BT9.TabIndex = 46
        Me.BT9.UseVisualStyleBackColor = True
        '
        'BT8
        '
        Me.BT8.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT8.Location = New System.Drawing.Point(429, 249)
        Me.BT8.Name = "BT8"
        Me.BT8.Size = New System.Drawing.Size(57, 30)
        Me.BT8.TabIndex = 45
        Me.BT8.UseVisualStyleBackColor = True
        '
        'BT7
        '
        Me.BT7.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT7.Location = New System.Drawing.Point(372, 249)
        Me.BT7.Name = "BT7"
        Me.BT7.Size = New System.Drawing.Size(57, 30)
        Me.BT7.TabIndex = 44
        Me.BT7.UseVisualStyleBackColor = True
        '
        'BT6
        '
        Me.BT6.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT6.Location = New System.Drawing.Point(315, 249)
        Me.BT6.Name = "BT6"
        Me.BT6.Size = New System.Drawing.Size(57, 30)
        Me.BT6.TabIndex = 43
        Me.BT6.UseVisualStyleBackColor = True
        '
        'BT5
        '
        Me.BT5.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT5.Location = New System.Drawing.Point(258, 249)
        Me.BT5.Name = "BT5"
        Me.BT5.Size = New System.Drawing.Size(57, 30)
        Me.BT5.TabIndex = 42
        Me.BT5.UseVisualStyleBackColor = True
        '
        'BT4
        '
        Me.BT4.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT4.Location = New System.Drawing.Point(201, 249)
        Me.BT4.Name = "BT4"
        Me.BT4.Size = New System.Drawing.Size(57, 30)
        Me.BT4.TabIndex = 41
        Me.BT4.UseVisualStyleBackColor = True
        '
        'BT3
        '
        Me.BT3.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT3.Location = New System.Drawing.Point(144, 249)
        Me.BT3.Name = "BT3"
        Me.BT3.Size = New System.Drawing.Size(57, 30)
        Me.BT3.TabIndex = 40
        Me.BT3.UseVisualStyleBackColor = True
        '
        'BT2
        '
        Me.BT2.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT2.Location = New System.Drawing.Point(87, 249)
        Me.BT2.Name = "BT2"
        Me.BT2.Size = New System.Drawing.Size(57, 30)
        Me.BT2.TabIndex = 39
        Me.BT2.UseVisualStyleBackColor = True
        '
        'BT1
        '
        Me.BT1.Font = New System.Drawing.Font("Arial Narrow", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT1.Location = New System.Drawing.Point(30, 249)
        Me.BT1.Name = "BT1"
        Me.BT1.Size = New System.Drawing.Size(57, 30)
        Me.BT1.TabIndex = 38
        Me.BT1.UseVisualStyleBackColor = True
        '
        'sfrmAmble
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(621, 461)
        Me.Controls.Add(Me.BTA)
        Me.Controls.Add(Me.BT9)
        Me.Controls.Add(Me.BT8)
        Me.Controls.Add(Me.BT7)
        Me.Controls.Add(Me.BT6)
        Me.Controls.Add(Me.BT5)
        Me.Controls.Add(Me.BT4)
        Me.Controls.Add(Me.BT3)
        Me.Controls.Add(Me.BT2)
        Me.Controls.Add(Me.BT1)
        Me.Controls.Add(Me.EBA)
        Me.Controls.Add(Me.EB9)
        Me.Controls.Add(Me.EB8)
        Me.Controls.Add(Me.EB7)
        Me.Controls.Add(Me.EB6)
        Me.Controls.Add(Me.EB5)
        Me.Controls.Add(Me.EB4)
        Me.Controls.Add(Me.EB3)
        Me.Controls.Add(Me.EB2)
        Me.Controls.Add(Me.TTA)
        Me.Controls.Add(Me.TT9)
        Me.Controls.Add(Me.TT8)
        Me.Controls.Add(Me.TT7)
        Me.Controls.Add(Me.TT6)
        Me.Controls.Add(Me.TT5)
        Me.Controls.Add(Me.TT4)
        Me.Controls.Add(Me.TT3)
        Me.Controls.Add(Me.TT2)
        Me.Controls.Add(Me.TT1)
        Me.Controls.Add(Me.EB1)
        Me.Controls.Add(Me.ETA)
        Me.Controls.Add(Me.ET9)
        Me.Controls.Add(Me.ET8)
        Me.Controls.Add(Me.ET7)
        Me.Controls.Add(Me.ET6)
        Me.Controls.Add(Me.ET5)
        Me.Controls.Add(Me.ET4)
        Me.Controls.Add(Me.ET3)
        Me.Controls.Add(Me.ET2)
        Me.Controls.Add(Me.ET1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "sfrmAmble"
        Me.Text = "sfrmAmble"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ET1 As System.Windows.Forms.TextBox
    Friend WithEvents ET2 As System.Windows.Forms.TextBox
    Friend WithEvents ET3 As System.Windows.Forms.TextBox
    Friend WithEvents ET4 As System.Windows.Forms.TextBox
    Friend WithEvents ET5 As System.Windows.Forms.TextBox
    Friend WithEvents ET6 As System.Windows.Forms.TextBox
    Friend WithEvents ET7 As System.Windows.Forms.TextBox
    Friend WithEvents ET8 As System.Windows.Forms.TextBox
    Friend WithEvents ET9 As System.Windows.Forms.TextBox
    Friend WithEvents ETA As System.Windows.Forms.TextBox
    Friend WithEvents EB1 As System.Windows.Forms.Button
    Friend WithEvents TTA As System.Windows.Forms.TextBox
    Friend WithEvents TT9 As System.Windows.Forms.TextBox
    Friend WithEvents TT8 As System.Windows.Forms.TextBox
    Friend WithEvents TT7 As System.Windows.Forms.TextBox
    Friend WithEvents TT6 As System.Windows.Forms.TextBox
    Friend WithEvents TT5 As System.Windows.Forms.TextBox
    Friend WithEvents TT4 As System.Windows.Forms.TextBox
    Friend WithEvents TT3 As System.Windows.Forms.TextBox
    Friend WithEvents TT2 As System.Windows.Forms.TextBox
    Friend WithEvents TT1 As System.Windows.Forms.TextBox
    Friend WithEvents EB2 As System.Windows.Forms.Button
    Friend WithEvents EB3 As System.Windows.Forms.Button
    Friend WithEvents EB4 As System.Windows.Forms.Button
    Friend WithEvents EB5 As System.Windows.Forms.Button
    Friend WithEvents EB6 As System.Windows.Forms.Button
    Friend WithEvents EB7 As System.Windows.Forms.Button
    Friend WithEvents EB8 As System.Windows.Forms.Button
    Friend WithEvents EB9 As System.Windows.Forms.Button
    Friend WithEvents EBA As System.Windows.Forms.Button
    Friend WithEvents BTA As System.Windows.Forms.Button
    Friend WithEvents BT9 As System.Windows.Forms.Button
    Friend WithEvents BT8 As System.Windows.Forms.Button
    Friend WithEvents BT7 As System.Windows.Forms.Button
    Friend WithEvents BT6 As System.Windows.Forms.Button
    Friend WithEvents BT5 As System.Windows.Forms.Button
    Friend WithEvents BT4 As System.Windows.Forms.Button
    Friend WithEvents BT3 As System.Windows.Forms.Button
    Friend WithEvents BT2 As System.Windows.Forms.Button
    Friend WithEvents BT1 As System.Windows.Forms.Button
End Class
