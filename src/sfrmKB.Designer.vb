<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmKB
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sfrmKB))
        Me._CKey_103 = New System.Windows.Forms.Button
        Me._CKey_102 = New System.Windows.Forms.Button
        Me._CKey_101 = New System.Windows.Forms.Button
        Me._CKey_0 = New System.Windows.Forms.Button
        Me._CKey_1 = New System.Windows.Forms.Button
        Me._CKey_2 = New System.Windows.Forms.Button
        Me._CKey_3 = New System.Windows.Forms.Button
        Me._CKey_4 = New System.Windows.Forms.Button
        Me._CKey_5 = New System.Windows.Forms.Button
        Me._CKey_6 = New System.Windows.Forms.Button
        Me._CKey_7 = New System.Windows.Forms.Button
        Me._CKey_8 = New System.Windows.Forms.Button
        Me._CKey_9 = New System.Windows.Forms.Button
        Me._CKey_10 = New System.Windows.Forms.Button
        Me._CKey_11 = New System.Windows.Forms.Button
        Me._CKey_12 = New System.Windows.Forms.Button
        Me._CKey_13 = New System.Windows.Forms.Button
        Me._CKey_14 = New System.Windows.Forms.Button
        Me._CKey_15 = New System.Windows.Forms.Button
        Me._CKey_16 = New System.Windows.Forms.Button
        Me._CKey_17 = New System.Windows.Forms.Button
        Me._CKey_18 = New System.Windows.Forms.Button
        Me._CKey_19 = New System.Windows.Forms.Button
        Me._CKey_20 = New System.Windows.Forms.Button
        Me._CKey_21 = New System.Windows.Forms.Button
        Me._CKey_22 = New System.Windows.Forms.Button
        Me._CKey_23 = New System.Windows.Forms.Button
        Me._CKey_24 = New System.Windows.Forms.Button
        Me._CKey_25 = New System.Windows.Forms.Button
        Me._CKey_26 = New System.Windows.Forms.Button
        Me._CKey_27 = New System.Windows.Forms.Button
        Me._CKey_28 = New System.Windows.Forms.Button
        Me._CKey_29 = New System.Windows.Forms.Button
        Me._CKey_30 = New System.Windows.Forms.Button
        Me._CKey_31 = New System.Windows.Forms.Button
        Me._CKey_32 = New System.Windows.Forms.Button
        Me._CKey_33 = New System.Windows.Forms.Button
        Me._CKey_34 = New System.Windows.Forms.Button
        Me._CKey_35 = New System.Windows.Forms.Button
        Me._CKey_36 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._CKey_37 = New System.Windows.Forms.Button
        Me._CKey_38 = New System.Windows.Forms.Button
        Me._CKey_39 = New System.Windows.Forms.Button
        Me._CKey_40 = New System.Windows.Forms.Button
        Me._CKey_41 = New System.Windows.Forms.Button
        Me._CKey_42 = New System.Windows.Forms.Button
        Me._CKey_43 = New System.Windows.Forms.Button
        Me._CKey_44 = New System.Windows.Forms.Button
        Me._CKey_45 = New System.Windows.Forms.Button
        Me._CKey_46 = New System.Windows.Forms.Button
        Me._CKey_47 = New System.Windows.Forms.Button
        Me._CKey_48 = New System.Windows.Forms.Button
        Me._CKey_49 = New System.Windows.Forms.Button
        Me._CKey_50 = New System.Windows.Forms.Button
        Me._CKey_51 = New System.Windows.Forms.Button
        Me._CKey_52 = New System.Windows.Forms.Button
        Me._CKey_53 = New System.Windows.Forms.Button
        Me._CKey_54 = New System.Windows.Forms.Button
        Me._CKey_55 = New System.Windows.Forms.Button
        Me._CKey_56 = New System.Windows.Forms.Button
        Me._CKey_57 = New System.Windows.Forms.Button
        Me._CKey_58 = New System.Windows.Forms.Button
        Me._CKey_59 = New System.Windows.Forms.Button
        Me._CKey_60 = New System.Windows.Forms.Button
        Me._CKey_61 = New System.Windows.Forms.Button
        Me._CKey_62 = New System.Windows.Forms.Button
        Me._CKey_63 = New System.Windows.Forms.Button
        Me._CKey_64 = New System.Windows.Forms.Button
        Me._CKey_65 = New System.Windows.Forms.Button
        Me._CKey_66 = New System.Windows.Forms.Button
        Me._CKey_67 = New System.Windows.Forms.Button
        Me._CKey_68 = New System.Windows.Forms.Button
        Me._CKey_69 = New System.Windows.Forms.Button
        Me._CKey_70 = New System.Windows.Forms.Button
        Me._CKey_71 = New System.Windows.Forms.Button
        Me._CKey_72 = New System.Windows.Forms.Button
        Me._CKey_73 = New System.Windows.Forms.Button
        Me._CKey_74 = New System.Windows.Forms.Button
        Me._CKey_75 = New System.Windows.Forms.Button
        Me._CKey_76 = New System.Windows.Forms.Button
        Me._CKey_77 = New System.Windows.Forms.Button
        Me._CKey_78 = New System.Windows.Forms.Button
        Me._CKey_79 = New System.Windows.Forms.Button
        Me._CKey_80 = New System.Windows.Forms.Button
        Me._Shape1_5 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Shape1_4 = New System.Windows.Forms.Label
        Me._Shape1_3 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Shape1_2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Shape1_1 = New System.Windows.Forms.Label
        Me._Shape1_0 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        '_CKey_103
        '
        Me._CKey_103.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_103.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_103.Image = CType(resources.GetObject("_CKey_103.Image"), System.Drawing.Image)
        Me._CKey_103.Location = New System.Drawing.Point(332, 137)
        Me._CKey_103.Name = "_CKey_103"
        Me._CKey_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_103.Size = New System.Drawing.Size(27, 25)
        Me._CKey_103.TabIndex = 233
        Me._CKey_103.UseVisualStyleBackColor = False
        '
        '_CKey_102
        '
        Me._CKey_102.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_102.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_102.Image = CType(resources.GetObject("_CKey_102.Image"), System.Drawing.Image)
        Me._CKey_102.Location = New System.Drawing.Point(304, 137)
        Me._CKey_102.Name = "_CKey_102"
        Me._CKey_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_102.Size = New System.Drawing.Size(27, 25)
        Me._CKey_102.TabIndex = 232
        Me._CKey_102.UseVisualStyleBackColor = False
        '
        '_CKey_101
        '
        Me._CKey_101.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_101.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_101.Image = CType(resources.GetObject("_CKey_101.Image"), System.Drawing.Image)
        Me._CKey_101.Location = New System.Drawing.Point(35, 137)
        Me._CKey_101.Name = "_CKey_101"
        Me._CKey_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_101.Size = New System.Drawing.Size(27, 25)
        Me._CKey_101.TabIndex = 231
        Me._CKey_101.UseVisualStyleBackColor = False
        '
        '_CKey_0
        '
        Me._CKey_0.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_0.Location = New System.Drawing.Point(2, 2)
        Me._CKey_0.Name = "_CKey_0"
        Me._CKey_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_0.Size = New System.Drawing.Size(29, 25)
        Me._CKey_0.TabIndex = 197
        Me._CKey_0.Text = "Esc"
        Me._CKey_0.UseVisualStyleBackColor = False
        '
        '_CKey_1
        '
        Me._CKey_1.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_1.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_1.Location = New System.Drawing.Point(42, 2)
        Me._CKey_1.Name = "_CKey_1"
        Me._CKey_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_1.Size = New System.Drawing.Size(25, 25)
        Me._CKey_1.TabIndex = 196
        Me._CKey_1.Text = "F1"
        Me._CKey_1.UseVisualStyleBackColor = False
        '
        '_CKey_2
        '
        Me._CKey_2.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_2.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_2.Location = New System.Drawing.Point(68, 2)
        Me._CKey_2.Name = "_CKey_2"
        Me._CKey_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_2.Size = New System.Drawing.Size(25, 25)
        Me._CKey_2.TabIndex = 195
        Me._CKey_2.Text = "F2"
        Me._CKey_2.UseVisualStyleBackColor = False
        '
        '_CKey_3
        '
        Me._CKey_3.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_3.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_3.Location = New System.Drawing.Point(94, 2)
        Me._CKey_3.Name = "_CKey_3"
        Me._CKey_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_3.Size = New System.Drawing.Size(25, 25)
        Me._CKey_3.TabIndex = 194
        Me._CKey_3.Text = "F3"
        Me._CKey_3.UseVisualStyleBackColor = False
        '
        '_CKey_4
        '
        Me._CKey_4.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_4.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_4.Location = New System.Drawing.Point(120, 2)
        Me._CKey_4.Name = "_CKey_4"
        Me._CKey_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_4.Size = New System.Drawing.Size(25, 25)
        Me._CKey_4.TabIndex = 193
        Me._CKey_4.Text = "F4"
        Me._CKey_4.UseVisualStyleBackColor = False
        '
        '_CKey_5
        '
        Me._CKey_5.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_5.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_5.Location = New System.Drawing.Point(154, 2)
        Me._CKey_5.Name = "_CKey_5"
        Me._CKey_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_5.Size = New System.Drawing.Size(25, 25)
        Me._CKey_5.TabIndex = 192
        Me._CKey_5.Text = "F5"
        Me._CKey_5.UseVisualStyleBackColor = False
        '
        '_CKey_6
        '
        Me._CKey_6.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_6.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_6.Location = New System.Drawing.Point(180, 2)
        Me._CKey_6.Name = "_CKey_6"
        Me._CKey_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_6.Size = New System.Drawing.Size(25, 25)
        Me._CKey_6.TabIndex = 191
        Me._CKey_6.Text = "F6"
        Me._CKey_6.UseVisualStyleBackColor = False
        '
        '_CKey_7
        '
        Me._CKey_7.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_7.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_7.Location = New System.Drawing.Point(206, 2)
        Me._CKey_7.Name = "_CKey_7"
        Me._CKey_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_7.Size = New System.Drawing.Size(25, 25)
        Me._CKey_7.TabIndex = 190
        Me._CKey_7.Text = "F7"
        Me._CKey_7.UseVisualStyleBackColor = False
        '
        '_CKey_8
        '
        Me._CKey_8.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_8.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_8.Location = New System.Drawing.Point(232, 2)
        Me._CKey_8.Name = "_CKey_8"
        Me._CKey_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_8.Size = New System.Drawing.Size(25, 25)
        Me._CKey_8.TabIndex = 189
        Me._CKey_8.Text = "F8"
        Me._CKey_8.UseVisualStyleBackColor = False
        '
        '_CKey_9
        '
        Me._CKey_9.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_9.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CKey_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_9.Location = New System.Drawing.Point(266, 2)
        Me._CKey_9.Name = "_CKey_9"
        Me._CKey_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_9.Size = New System.Drawing.Size(31, 25)
        Me._CKey_9.TabIndex = 188
        Me._CKey_9.Text = "F9"
        Me._CKey_9.UseVisualStyleBackColor = False
        '
        '_CKey_10
        '
        Me._CKey_10.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_10.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._CKey_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_10.Location = New System.Drawing.Point(297, 2)
        Me._CKey_10.Name = "_CKey_10"
        Me._CKey_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_10.Size = New System.Drawing.Size(31, 25)
        Me._CKey_10.TabIndex = 187
        Me._CKey_10.Text = "F10"
        Me._CKey_10.UseVisualStyleBackColor = False
        '
        '_CKey_11
        '
        Me._CKey_11.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_11.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._CKey_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_11.Location = New System.Drawing.Point(328, 2)
        Me._CKey_11.Name = "_CKey_11"
        Me._CKey_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_11.Size = New System.Drawing.Size(31, 25)
        Me._CKey_11.TabIndex = 186
        Me._CKey_11.Text = "F11"
        Me._CKey_11.UseVisualStyleBackColor = False
        '
        '_CKey_12
        '
        Me._CKey_12.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_12.Font = New System.Drawing.Font("PMingLiU", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._CKey_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_12.Location = New System.Drawing.Point(359, 2)
        Me._CKey_12.Name = "_CKey_12"
        Me._CKey_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_12.Size = New System.Drawing.Size(31, 25)
        Me._CKey_12.TabIndex = 185
        Me._CKey_12.Text = "F12"
        Me._CKey_12.UseVisualStyleBackColor = False
        '
        '_CKey_13
        '
        Me._CKey_13.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_13.Font = New System.Drawing.Font("PMingLiU", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._CKey_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_13.Image = CType(resources.GetObject("_CKey_13.Image"), System.Drawing.Image)
        Me._CKey_13.Location = New System.Drawing.Point(2, 33)
        Me._CKey_13.Name = "_CKey_13"
        Me._CKey_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_13.Size = New System.Drawing.Size(25, 25)
        Me._CKey_13.TabIndex = 184
        Me._CKey_13.UseVisualStyleBackColor = False
        '
        '_CKey_14
        '
        Me._CKey_14.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_14.Image = CType(resources.GetObject("_CKey_14.Image"), System.Drawing.Image)
        Me._CKey_14.Location = New System.Drawing.Point(28, 33)
        Me._CKey_14.Name = "_CKey_14"
        Me._CKey_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_14.Size = New System.Drawing.Size(25, 25)
        Me._CKey_14.TabIndex = 183
        Me._CKey_14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_14.UseVisualStyleBackColor = False
        '
        '_CKey_15
        '
        Me._CKey_15.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_15.Image = CType(resources.GetObject("_CKey_15.Image"), System.Drawing.Image)
        Me._CKey_15.Location = New System.Drawing.Point(54, 33)
        Me._CKey_15.Name = "_CKey_15"
        Me._CKey_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_15.Size = New System.Drawing.Size(25, 25)
        Me._CKey_15.TabIndex = 182
        Me._CKey_15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_15.UseVisualStyleBackColor = False
        '
        '_CKey_16
        '
        Me._CKey_16.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_16.Image = CType(resources.GetObject("_CKey_16.Image"), System.Drawing.Image)
        Me._CKey_16.Location = New System.Drawing.Point(80, 33)
        Me._CKey_16.Name = "_CKey_16"
        Me._CKey_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_16.Size = New System.Drawing.Size(25, 25)
        Me._CKey_16.TabIndex = 181
        Me._CKey_16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_16.UseVisualStyleBackColor = False
        '
        '_CKey_17
        '
        Me._CKey_17.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_17.Image = CType(resources.GetObject("_CKey_17.Image"), System.Drawing.Image)
        Me._CKey_17.Location = New System.Drawing.Point(106, 33)
        Me._CKey_17.Name = "_CKey_17"
        Me._CKey_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_17.Size = New System.Drawing.Size(25, 25)
        Me._CKey_17.TabIndex = 180
        Me._CKey_17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_17.UseVisualStyleBackColor = False
        '
        '_CKey_18
        '
        Me._CKey_18.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_18.Image = CType(resources.GetObject("_CKey_18.Image"), System.Drawing.Image)
        Me._CKey_18.Location = New System.Drawing.Point(132, 33)
        Me._CKey_18.Name = "_CKey_18"
        Me._CKey_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_18.Size = New System.Drawing.Size(25, 25)
        Me._CKey_18.TabIndex = 179
        Me._CKey_18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_18.UseVisualStyleBackColor = False
        '
        '_CKey_19
        '
        Me._CKey_19.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_19.Image = CType(resources.GetObject("_CKey_19.Image"), System.Drawing.Image)
        Me._CKey_19.Location = New System.Drawing.Point(158, 33)
        Me._CKey_19.Name = "_CKey_19"
        Me._CKey_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_19.Size = New System.Drawing.Size(25, 25)
        Me._CKey_19.TabIndex = 178
        Me._CKey_19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_19.UseVisualStyleBackColor = False
        '
        '_CKey_20
        '
        Me._CKey_20.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_20.Image = CType(resources.GetObject("_CKey_20.Image"), System.Drawing.Image)
        Me._CKey_20.Location = New System.Drawing.Point(184, 33)
        Me._CKey_20.Name = "_CKey_20"
        Me._CKey_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_20.Size = New System.Drawing.Size(25, 25)
        Me._CKey_20.TabIndex = 177
        Me._CKey_20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_20.UseVisualStyleBackColor = False
        '
        '_CKey_21
        '
        Me._CKey_21.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_21.Image = CType(resources.GetObject("_CKey_21.Image"), System.Drawing.Image)
        Me._CKey_21.Location = New System.Drawing.Point(210, 33)
        Me._CKey_21.Name = "_CKey_21"
        Me._CKey_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_21.Size = New System.Drawing.Size(25, 25)
        Me._CKey_21.TabIndex = 176
        Me._CKey_21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_21.UseVisualStyleBackColor = False
        '
        '_CKey_22
        '
        Me._CKey_22.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_22.Image = CType(resources.GetObject("_CKey_22.Image"), System.Drawing.Image)
        Me._CKey_22.Location = New System.Drawing.Point(236, 33)
        Me._CKey_22.Name = "_CKey_22"
        Me._CKey_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_22.Size = New System.Drawing.Size(25, 25)
        Me._CKey_22.TabIndex = 175
        Me._CKey_22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_22.UseVisualStyleBackColor = False
        '
        '_CKey_23
        '
        Me._CKey_23.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_23.Image = CType(resources.GetObject("_CKey_23.Image"), System.Drawing.Image)
        Me._CKey_23.Location = New System.Drawing.Point(262, 33)
        Me._CKey_23.Name = "_CKey_23"
        Me._CKey_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_23.Size = New System.Drawing.Size(25, 25)
        Me._CKey_23.TabIndex = 174
        Me._CKey_23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_23.UseVisualStyleBackColor = False
        '
        '_CKey_24
        '
        Me._CKey_24.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_24.Image = CType(resources.GetObject("_CKey_24.Image"), System.Drawing.Image)
        Me._CKey_24.Location = New System.Drawing.Point(288, 33)
        Me._CKey_24.Name = "_CKey_24"
        Me._CKey_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_24.Size = New System.Drawing.Size(25, 25)
        Me._CKey_24.TabIndex = 173
        Me._CKey_24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_24.UseVisualStyleBackColor = False
        '
        '_CKey_25
        '
        Me._CKey_25.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_25.Image = CType(resources.GetObject("_CKey_25.Image"), System.Drawing.Image)
        Me._CKey_25.Location = New System.Drawing.Point(314, 33)
        Me._CKey_25.Name = "_CKey_25"
        Me._CKey_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_25.Size = New System.Drawing.Size(27, 25)
        Me._CKey_25.TabIndex = 172
        Me._CKey_25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_25.UseVisualStyleBackColor = False
        '
        '_CKey_26
        '
        Me._CKey_26.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_26.Location = New System.Drawing.Point(342, 33)
        Me._CKey_26.Name = "_CKey_26"
        Me._CKey_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_26.Size = New System.Drawing.Size(55, 25)
        Me._CKey_26.TabIndex = 171
        Me._CKey_26.Text = "<-----"
        Me._CKey_26.UseVisualStyleBackColor = False
        '
        '_CKey_27
        '
        Me._CKey_27.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_27.Image = CType(resources.GetObject("_CKey_27.Image"), System.Drawing.Image)
        Me._CKey_27.Location = New System.Drawing.Point(2, 58)
        Me._CKey_27.Name = "_CKey_27"
        Me._CKey_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_27.Size = New System.Drawing.Size(39, 25)
        Me._CKey_27.TabIndex = 170
        Me._CKey_27.UseVisualStyleBackColor = False
        '
        '_CKey_28
        '
        Me._CKey_28.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_28.Location = New System.Drawing.Point(44, 58)
        Me._CKey_28.Name = "_CKey_28"
        Me._CKey_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_28.Size = New System.Drawing.Size(25, 25)
        Me._CKey_28.TabIndex = 169
        Me._CKey_28.Text = "Q"
        Me._CKey_28.UseVisualStyleBackColor = False
        '
        '_CKey_29
        '
        Me._CKey_29.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_29.Location = New System.Drawing.Point(70, 58)
        Me._CKey_29.Name = "_CKey_29"
        Me._CKey_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_29.Size = New System.Drawing.Size(25, 25)
        Me._CKey_29.TabIndex = 168
        Me._CKey_29.Text = "W"
        Me._CKey_29.UseVisualStyleBackColor = False
        '
        '_CKey_30
        '
        Me._CKey_30.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_30.Location = New System.Drawing.Point(96, 58)
        Me._CKey_30.Name = "_CKey_30"
        Me._CKey_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_30.Size = New System.Drawing.Size(25, 25)
        Me._CKey_30.TabIndex = 167
        Me._CKey_30.Text = "E"
        Me._CKey_30.UseVisualStyleBackColor = False
        '
        '_CKey_31
        '
        Me._CKey_31.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_31.Location = New System.Drawing.Point(122, 58)
        Me._CKey_31.Name = "_CKey_31"
        Me._CKey_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_31.Size = New System.Drawing.Size(25, 25)
        Me._CKey_31.TabIndex = 166
        Me._CKey_31.Text = "R"
        Me._CKey_31.UseVisualStyleBackColor = False
        '
        '_CKey_32
        '
        Me._CKey_32.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_32.Location = New System.Drawing.Point(148, 58)
        Me._CKey_32.Name = "_CKey_32"
        Me._CKey_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_32.Size = New System.Drawing.Size(25, 25)
        Me._CKey_32.TabIndex = 165
        Me._CKey_32.Text = "T"
        Me._CKey_32.UseVisualStyleBackColor = False
        '
        '_CKey_33
        '
        Me._CKey_33.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_33.Location = New System.Drawing.Point(174, 58)
        Me._CKey_33.Name = "_CKey_33"
        Me._CKey_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_33.Size = New System.Drawing.Size(25, 25)
        Me._CKey_33.TabIndex = 164
        Me._CKey_33.Text = "Y"
        Me._CKey_33.UseVisualStyleBackColor = False
        '
        '_CKey_34
        '
        Me._CKey_34.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_34.Location = New System.Drawing.Point(200, 58)
        Me._CKey_34.Name = "_CKey_34"
        Me._CKey_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_34.Size = New System.Drawing.Size(25, 25)
        Me._CKey_34.TabIndex = 163
        Me._CKey_34.Text = "U"
        Me._CKey_34.UseVisualStyleBackColor = False
        '
        '_CKey_35
        '
        Me._CKey_35.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_35.Location = New System.Drawing.Point(226, 58)
        Me._CKey_35.Name = "_CKey_35"
        Me._CKey_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_35.Size = New System.Drawing.Size(25, 25)
        Me._CKey_35.TabIndex = 162
        Me._CKey_35.Text = "I"
        Me._CKey_35.UseVisualStyleBackColor = False
        '
        '_CKey_36
        '
        Me._CKey_36.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_36.Location = New System.Drawing.Point(252, 58)
        Me._CKey_36.Name = "_CKey_36"
        Me._CKey_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_36.Size = New System.Drawing.Size(25, 25)
        Me._CKey_36.TabIndex = 161
        Me._CKey_36.Text = "O"
        Me._CKey_36.UseVisualStyleBackColor = False
        '
        '_CKey_37
        '
        Me._CKey_37.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_37.Location = New System.Drawing.Point(278, 58)
        Me._CKey_37.Name = "_CKey_37"
        Me._CKey_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_37.Size = New System.Drawing.Size(25, 25)
        Me._CKey_37.TabIndex = 160
        Me._CKey_37.Text = "P"
        Me._CKey_37.UseVisualStyleBackColor = False
        '
        '_CKey_38
        '
        Me._CKey_38.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_38.Image = CType(resources.GetObject("_CKey_38.Image"), System.Drawing.Image)
        Me._CKey_38.Location = New System.Drawing.Point(304, 58)
        Me._CKey_38.Name = "_CKey_38"
        Me._CKey_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_38.Size = New System.Drawing.Size(27, 25)
        Me._CKey_38.TabIndex = 159
        Me._CKey_38.UseVisualStyleBackColor = False
        '
        '_CKey_39
        '
        Me._CKey_39.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_39.Image = CType(resources.GetObject("_CKey_39.Image"), System.Drawing.Image)
        Me._CKey_39.Location = New System.Drawing.Point(332, 58)
        Me._CKey_39.Name = "_CKey_39"
        Me._CKey_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_39.Size = New System.Drawing.Size(27, 25)
        Me._CKey_39.TabIndex = 158
        Me._CKey_39.UseVisualStyleBackColor = False
        '
        '_CKey_40
        '
        Me._CKey_40.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_40.Image = CType(resources.GetObject("_CKey_40.Image"), System.Drawing.Image)
        Me._CKey_40.Location = New System.Drawing.Point(360, 58)
        Me._CKey_40.Name = "_CKey_40"
        Me._CKey_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_40.Size = New System.Drawing.Size(37, 25)
        Me._CKey_40.TabIndex = 157
        Me._CKey_40.UseVisualStyleBackColor = False
        '
        '_CKey_41
        '
        Me._CKey_41.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_41.Location = New System.Drawing.Point(2, 85)
        Me._CKey_41.Name = "_CKey_41"
        Me._CKey_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_41.Size = New System.Drawing.Size(55, 25)
        Me._CKey_41.TabIndex = 156
        Me._CKey_41.Text = "Caps Lock"
        Me._CKey_41.UseVisualStyleBackColor = False
        '
        '_CKey_42
        '
        Me._CKey_42.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_42.Location = New System.Drawing.Point(58, 85)
        Me._CKey_42.Name = "_CKey_42"
        Me._CKey_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_42.Size = New System.Drawing.Size(25, 25)
        Me._CKey_42.TabIndex = 155
        Me._CKey_42.Text = "A"
        Me._CKey_42.UseVisualStyleBackColor = False
        '
        '_CKey_43
        '
        Me._CKey_43.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_43.Location = New System.Drawing.Point(84, 85)
        Me._CKey_43.Name = "_CKey_43"
        Me._CKey_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_43.Size = New System.Drawing.Size(25, 25)
        Me._CKey_43.TabIndex = 154
        Me._CKey_43.Text = "S"
        Me._CKey_43.UseVisualStyleBackColor = False
        '
        '_CKey_44
        '
        Me._CKey_44.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_44.Location = New System.Drawing.Point(109, 85)
        Me._CKey_44.Name = "_CKey_44"
        Me._CKey_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_44.Size = New System.Drawing.Size(25, 25)
        Me._CKey_44.TabIndex = 153
        Me._CKey_44.Text = "D"
        Me._CKey_44.UseVisualStyleBackColor = False
        '
        '_CKey_45
        '
        Me._CKey_45.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_45.Location = New System.Drawing.Point(135, 85)
        Me._CKey_45.Name = "_CKey_45"
        Me._CKey_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_45.Size = New System.Drawing.Size(25, 25)
        Me._CKey_45.TabIndex = 152
        Me._CKey_45.Text = "F"
        Me._CKey_45.UseVisualStyleBackColor = False
        '
        '_CKey_46
        '
        Me._CKey_46.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_46.Location = New System.Drawing.Point(161, 85)
        Me._CKey_46.Name = "_CKey_46"
        Me._CKey_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_46.Size = New System.Drawing.Size(25, 25)
        Me._CKey_46.TabIndex = 151
        Me._CKey_46.Text = "G"
        Me._CKey_46.UseVisualStyleBackColor = False
        '
        '_CKey_47
        '
        Me._CKey_47.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_47.Location = New System.Drawing.Point(187, 85)
        Me._CKey_47.Name = "_CKey_47"
        Me._CKey_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_47.Size = New System.Drawing.Size(25, 25)
        Me._CKey_47.TabIndex = 150
        Me._CKey_47.Text = "H"
        Me._CKey_47.UseVisualStyleBackColor = False
        '
        '_CKey_48
        '
        Me._CKey_48.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_48.Location = New System.Drawing.Point(213, 85)
        Me._CKey_48.Name = "_CKey_48"
        Me._CKey_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_48.Size = New System.Drawing.Size(25, 25)
        Me._CKey_48.TabIndex = 149
        Me._CKey_48.Text = "J"
        Me._CKey_48.UseVisualStyleBackColor = False
        '
        '_CKey_49
        '
        Me._CKey_49.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_49.Location = New System.Drawing.Point(238, 85)
        Me._CKey_49.Name = "_CKey_49"
        Me._CKey_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_49.Size = New System.Drawing.Size(25, 25)
        Me._CKey_49.TabIndex = 148
        Me._CKey_49.Text = "K"
        Me._CKey_49.UseVisualStyleBackColor = False
        '
        '_CKey_50
        '
        Me._CKey_50.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_50.Location = New System.Drawing.Point(264, 85)
        Me._CKey_50.Name = "_CKey_50"
        Me._CKey_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_50.Size = New System.Drawing.Size(25, 25)
        Me._CKey_50.TabIndex = 147
        Me._CKey_50.Text = "L"
        Me._CKey_50.UseVisualStyleBackColor = False
        '
        '_CKey_51
        '
        Me._CKey_51.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_51.Image = CType(resources.GetObject("_CKey_51.Image"), System.Drawing.Image)
        Me._CKey_51.Location = New System.Drawing.Point(290, 85)
        Me._CKey_51.Name = "_CKey_51"
        Me._CKey_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_51.Size = New System.Drawing.Size(25, 25)
        Me._CKey_51.TabIndex = 146
        Me._CKey_51.UseVisualStyleBackColor = False
        '
        '_CKey_52
        '
        Me._CKey_52.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_52.Image = CType(resources.GetObject("_CKey_52.Image"), System.Drawing.Image)
        Me._CKey_52.Location = New System.Drawing.Point(316, 85)
        Me._CKey_52.Name = "_CKey_52"
        Me._CKey_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_52.Size = New System.Drawing.Size(27, 25)
        Me._CKey_52.TabIndex = 145
        Me._CKey_52.UseVisualStyleBackColor = False
        '
        '_CKey_53
        '
        Me._CKey_53.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_53.Location = New System.Drawing.Point(344, 85)
        Me._CKey_53.Name = "_CKey_53"
        Me._CKey_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_53.Size = New System.Drawing.Size(53, 25)
        Me._CKey_53.TabIndex = 144
        Me._CKey_53.Text = "Enter"
        Me._CKey_53.UseVisualStyleBackColor = False
        '
        '_CKey_54
        '
        Me._CKey_54.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_54.Location = New System.Drawing.Point(2, 111)
        Me._CKey_54.Name = "_CKey_54"
        Me._CKey_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_54.Size = New System.Drawing.Size(65, 25)
        Me._CKey_54.TabIndex = 143
        Me._CKey_54.Text = "Shift"
        Me._CKey_54.UseVisualStyleBackColor = False
        '
        '_CKey_55
        '
        Me._CKey_55.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_55.Location = New System.Drawing.Point(68, 111)
        Me._CKey_55.Name = "_CKey_55"
        Me._CKey_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_55.Size = New System.Drawing.Size(25, 25)
        Me._CKey_55.TabIndex = 142
        Me._CKey_55.Text = "Z"
        Me._CKey_55.UseVisualStyleBackColor = False
        '
        '_CKey_56
        '
        Me._CKey_56.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_56.Location = New System.Drawing.Point(94, 111)
        Me._CKey_56.Name = "_CKey_56"
        Me._CKey_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_56.Size = New System.Drawing.Size(25, 25)
        Me._CKey_56.TabIndex = 141
        Me._CKey_56.Text = "X"
        Me._CKey_56.UseVisualStyleBackColor = False
        '
        '_CKey_57
        '
        Me._CKey_57.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_57.Location = New System.Drawing.Point(120, 111)
        Me._CKey_57.Name = "_CKey_57"
        Me._CKey_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_57.Size = New System.Drawing.Size(25, 25)
        Me._CKey_57.TabIndex = 140
        Me._CKey_57.Text = "C"
        Me._CKey_57.UseVisualStyleBackColor = False
        '
        '_CKey_58
        '
        Me._CKey_58.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_58.Location = New System.Drawing.Point(145, 111)
        Me._CKey_58.Name = "_CKey_58"
        Me._CKey_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_58.Size = New System.Drawing.Size(25, 25)
        Me._CKey_58.TabIndex = 139
        Me._CKey_58.Text = "V"
        Me._CKey_58.UseVisualStyleBackColor = False
        '
        '_CKey_59
        '
        Me._CKey_59.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_59.Location = New System.Drawing.Point(171, 111)
        Me._CKey_59.Name = "_CKey_59"
        Me._CKey_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_59.Size = New System.Drawing.Size(25, 25)
        Me._CKey_59.TabIndex = 138
        Me._CKey_59.Text = "B"
        Me._CKey_59.UseVisualStyleBackColor = False
        '
        '_CKey_60
        '
        Me._CKey_60.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_60.Location = New System.Drawing.Point(197, 111)
        Me._CKey_60.Name = "_CKey_60"
        Me._CKey_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_60.Size = New System.Drawing.Size(25, 25)
        Me._CKey_60.TabIndex = 137
        Me._CKey_60.Text = "N"
        Me._CKey_60.UseVisualStyleBackColor = False
        '
        '_CKey_61
        '
        Me._CKey_61.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_61.Location = New System.Drawing.Point(223, 111)
        Me._CKey_61.Name = "_CKey_61"
        Me._CKey_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_61.Size = New System.Drawing.Size(25, 25)
        Me._CKey_61.TabIndex = 136
        Me._CKey_61.Text = "M"
        Me._CKey_61.UseVisualStyleBackColor = False
        '
        '_CKey_62
        '
        Me._CKey_62.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_62.Image = CType(resources.GetObject("_CKey_62.Image"), System.Drawing.Image)
        Me._CKey_62.Location = New System.Drawing.Point(249, 111)
        Me._CKey_62.Name = "_CKey_62"
        Me._CKey_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_62.Size = New System.Drawing.Size(25, 25)
        Me._CKey_62.TabIndex = 135
        Me._CKey_62.UseVisualStyleBackColor = False
        '
        '_CKey_63
        '
        Me._CKey_63.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_63.Image = CType(resources.GetObject("_CKey_63.Image"), System.Drawing.Image)
        Me._CKey_63.Location = New System.Drawing.Point(274, 111)
        Me._CKey_63.Name = "_CKey_63"
        Me._CKey_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_63.Size = New System.Drawing.Size(25, 25)
        Me._CKey_63.TabIndex = 134
        Me._CKey_63.UseVisualStyleBackColor = False
        '
        '_CKey_64
        '
        Me._CKey_64.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_64.Image = CType(resources.GetObject("_CKey_64.Image"), System.Drawing.Image)
        Me._CKey_64.Location = New System.Drawing.Point(300, 111)
        Me._CKey_64.Name = "_CKey_64"
        Me._CKey_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_64.Size = New System.Drawing.Size(25, 25)
        Me._CKey_64.TabIndex = 133
        Me._CKey_64.UseVisualStyleBackColor = False
        '
        '_CKey_65
        '
        Me._CKey_65.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_65.Location = New System.Drawing.Point(328, 111)
        Me._CKey_65.Name = "_CKey_65"
        Me._CKey_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_65.Size = New System.Drawing.Size(69, 25)
        Me._CKey_65.TabIndex = 132
        Me._CKey_65.Text = "Shift"
        Me._CKey_65.UseVisualStyleBackColor = False
        '
        '_CKey_66
        '
        Me._CKey_66.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_66.Location = New System.Drawing.Point(2, 137)
        Me._CKey_66.Name = "_CKey_66"
        Me._CKey_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_66.Size = New System.Drawing.Size(34, 25)
        Me._CKey_66.TabIndex = 131
        Me._CKey_66.Text = "Ctrl"
        Me._CKey_66.UseVisualStyleBackColor = False
        '
        '_CKey_67
        '
        Me._CKey_67.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_67.Location = New System.Drawing.Point(65, 137)
        Me._CKey_67.Name = "_CKey_67"
        Me._CKey_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_67.Size = New System.Drawing.Size(30, 25)
        Me._CKey_67.TabIndex = 130
        Me._CKey_67.Text = "Alt"
        Me._CKey_67.UseVisualStyleBackColor = False
        '
        '_CKey_68
        '
        Me._CKey_68.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_68.Location = New System.Drawing.Point(94, 137)
        Me._CKey_68.Name = "_CKey_68"
        Me._CKey_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_68.Size = New System.Drawing.Size(180, 25)
        Me._CKey_68.TabIndex = 129
        Me._CKey_68.UseVisualStyleBackColor = False
        '
        '_CKey_69
        '
        Me._CKey_69.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_69.Location = New System.Drawing.Point(273, 137)
        Me._CKey_69.Name = "_CKey_69"
        Me._CKey_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_69.Size = New System.Drawing.Size(30, 25)
        Me._CKey_69.TabIndex = 128
        Me._CKey_69.Text = "Alt"
        Me._CKey_69.UseVisualStyleBackColor = False
        '
        '_CKey_70
        '
        Me._CKey_70.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_70.Location = New System.Drawing.Point(360, 137)
        Me._CKey_70.Name = "_CKey_70"
        Me._CKey_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_70.Size = New System.Drawing.Size(37, 25)
        Me._CKey_70.TabIndex = 127
        Me._CKey_70.Text = "Ctrl"
        Me._CKey_70.UseVisualStyleBackColor = False
        '
        '_CKey_71
        '
        Me._CKey_71.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_71.Font = New System.Drawing.Font("PMingLiU", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._CKey_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_71.Location = New System.Drawing.Point(408, 58)
        Me._CKey_71.Name = "_CKey_71"
        Me._CKey_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_71.Size = New System.Drawing.Size(25, 25)
        Me._CKey_71.TabIndex = 126
        Me._CKey_71.Text = "Ins"
        Me._CKey_71.UseVisualStyleBackColor = False
        '
        '_CKey_72
        '
        Me._CKey_72.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_72.Image = CType(resources.GetObject("_CKey_72.Image"), System.Drawing.Image)
        Me._CKey_72.Location = New System.Drawing.Point(434, 58)
        Me._CKey_72.Name = "_CKey_72"
        Me._CKey_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_72.Size = New System.Drawing.Size(25, 25)
        Me._CKey_72.TabIndex = 125
        Me._CKey_72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_72.UseVisualStyleBackColor = False
        '
        '_CKey_73
        '
        Me._CKey_73.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_73.Image = CType(resources.GetObject("_CKey_73.Image"), System.Drawing.Image)
        Me._CKey_73.Location = New System.Drawing.Point(460, 58)
        Me._CKey_73.Name = "_CKey_73"
        Me._CKey_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_73.Size = New System.Drawing.Size(25, 25)
        Me._CKey_73.TabIndex = 124
        Me._CKey_73.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_73.UseVisualStyleBackColor = False
        '
        '_CKey_74
        '
        Me._CKey_74.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_74.Font = New System.Drawing.Font("PMingLiU", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._CKey_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_74.Image = CType(resources.GetObject("_CKey_74.Image"), System.Drawing.Image)
        Me._CKey_74.Location = New System.Drawing.Point(408, 84)
        Me._CKey_74.Name = "_CKey_74"
        Me._CKey_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_74.Size = New System.Drawing.Size(25, 25)
        Me._CKey_74.TabIndex = 123
        Me._CKey_74.UseVisualStyleBackColor = False
        '
        '_CKey_75
        '
        Me._CKey_75.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_75.Font = New System.Drawing.Font("PMingLiU", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._CKey_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_75.Image = CType(resources.GetObject("_CKey_75.Image"), System.Drawing.Image)
        Me._CKey_75.Location = New System.Drawing.Point(434, 84)
        Me._CKey_75.Name = "_CKey_75"
        Me._CKey_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_75.Size = New System.Drawing.Size(25, 25)
        Me._CKey_75.TabIndex = 122
        Me._CKey_75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_75.UseVisualStyleBackColor = False
        '
        '_CKey_76
        '
        Me._CKey_76.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_76.Image = CType(resources.GetObject("_CKey_76.Image"), System.Drawing.Image)
        Me._CKey_76.Location = New System.Drawing.Point(460, 84)
        Me._CKey_76.Name = "_CKey_76"
        Me._CKey_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_76.Size = New System.Drawing.Size(25, 25)
        Me._CKey_76.TabIndex = 121
        Me._CKey_76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_76.UseVisualStyleBackColor = False
        '
        '_CKey_77
        '
        Me._CKey_77.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_77.Image = CType(resources.GetObject("_CKey_77.Image"), System.Drawing.Image)
        Me._CKey_77.Location = New System.Drawing.Point(434, 110)
        Me._CKey_77.Name = "_CKey_77"
        Me._CKey_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_77.Size = New System.Drawing.Size(25, 25)
        Me._CKey_77.TabIndex = 120
        Me._CKey_77.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_77.UseVisualStyleBackColor = False
        '
        '_CKey_78
        '
        Me._CKey_78.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_78.Image = CType(resources.GetObject("_CKey_78.Image"), System.Drawing.Image)
        Me._CKey_78.Location = New System.Drawing.Point(408, 135)
        Me._CKey_78.Name = "_CKey_78"
        Me._CKey_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_78.Size = New System.Drawing.Size(25, 25)
        Me._CKey_78.TabIndex = 119
        Me._CKey_78.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_78.UseVisualStyleBackColor = False
        '
        '_CKey_79
        '
        Me._CKey_79.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_79.Image = CType(resources.GetObject("_CKey_79.Image"), System.Drawing.Image)
        Me._CKey_79.Location = New System.Drawing.Point(434, 135)
        Me._CKey_79.Name = "_CKey_79"
        Me._CKey_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_79.Size = New System.Drawing.Size(25, 25)
        Me._CKey_79.TabIndex = 118
        Me._CKey_79.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_79.UseVisualStyleBackColor = False
        '
        '_CKey_80
        '
        Me._CKey_80.BackColor = System.Drawing.SystemColors.Control
        Me._CKey_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._CKey_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CKey_80.Image = CType(resources.GetObject("_CKey_80.Image"), System.Drawing.Image)
        Me._CKey_80.Location = New System.Drawing.Point(460, 135)
        Me._CKey_80.Name = "_CKey_80"
        Me._CKey_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CKey_80.Size = New System.Drawing.Size(25, 25)
        Me._CKey_80.TabIndex = 117
        Me._CKey_80.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._CKey_80.UseVisualStyleBackColor = False
        '
        '_Shape1_5
        '
        Me._Shape1_5.BackColor = System.Drawing.Color.LawnGreen
        Me._Shape1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Shape1_5.ForeColor = System.Drawing.Color.Black
        Me._Shape1_5.Location = New System.Drawing.Point(478, 6)
        Me._Shape1_5.Name = "_Shape1_5"
        Me._Shape1_5.Size = New System.Drawing.Size(9, 7)
        Me._Shape1_5.TabIndex = 221
        Me._Shape1_5.Text = "_Shape1_5"
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("PMingLiU", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._Label1_2.ForeColor = System.Drawing.Color.Green
        Me._Label1_2.Location = New System.Drawing.Point(469, 16)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(30, 11)
        Me._Label1_2.TabIndex = 217
        Me._Label1_2.Text = "Scroll"
        '
        '_Shape1_4
        '
        Me._Shape1_4.BackColor = System.Drawing.Color.DarkGreen
        Me._Shape1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Shape1_4.ForeColor = System.Drawing.Color.Black
        Me._Shape1_4.Location = New System.Drawing.Point(478, 6)
        Me._Shape1_4.Name = "_Shape1_4"
        Me._Shape1_4.Size = New System.Drawing.Size(9, 7)
        Me._Shape1_4.TabIndex = 222
        Me._Shape1_4.Text = "_Shape1_4"
        '
        '_Shape1_3
        '
        Me._Shape1_3.BackColor = System.Drawing.Color.LawnGreen
        Me._Shape1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Shape1_3.ForeColor = System.Drawing.Color.Black
        Me._Shape1_3.Location = New System.Drawing.Point(420, 6)
        Me._Shape1_3.Name = "_Shape1_3"
        Me._Shape1_3.Size = New System.Drawing.Size(9, 7)
        Me._Shape1_3.TabIndex = 223
        Me._Shape1_3.Text = "_Shape1_3"
        '
        '_Label1_1
        '
        Me._Label1_1.AutoSize = True
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("PMingLiU", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._Label1_1.ForeColor = System.Drawing.Color.Green
        Me._Label1_1.Location = New System.Drawing.Point(394, 16)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(49, 11)
        Me._Label1_1.TabIndex = 216
        Me._Label1_1.Text = "Num Lock"
        '
        '_Shape1_2
        '
        Me._Shape1_2.BackColor = System.Drawing.Color.DarkGreen
        Me._Shape1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Shape1_2.ForeColor = System.Drawing.Color.Black
        Me._Shape1_2.Location = New System.Drawing.Point(420, 6)
        Me._Shape1_2.Name = "_Shape1_2"
        Me._Shape1_2.Size = New System.Drawing.Size(9, 7)
        Me._Shape1_2.TabIndex = 224
        Me._Shape1_2.Text = "_Shape1_2"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Line1.Location = New System.Drawing.Point(0, 29)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(582, 1)
        Me.Line1.TabIndex = 225
        '
        '_Label1_0
        '
        Me._Label1_0.AutoSize = True
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("PMingLiU", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me._Label1_0.ForeColor = System.Drawing.Color.Green
        Me._Label1_0.Location = New System.Drawing.Point(442, 16)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(26, 11)
        Me._Label1_0.TabIndex = 198
        Me._Label1_0.Text = "Caps"
        '
        '_Shape1_1
        '
        Me._Shape1_1.BackColor = System.Drawing.Color.LawnGreen
        Me._Shape1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Shape1_1.ForeColor = System.Drawing.Color.Black
        Me._Shape1_1.Location = New System.Drawing.Point(451, 6)
        Me._Shape1_1.Name = "_Shape1_1"
        Me._Shape1_1.Size = New System.Drawing.Size(9, 7)
        Me._Shape1_1.TabIndex = 226
        Me._Shape1_1.Text = "_Shape1_1"
        '
        '_Shape1_0
        '
        Me._Shape1_0.BackColor = System.Drawing.Color.DarkGreen
        Me._Shape1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Shape1_0.ForeColor = System.Drawing.Color.Black
        Me._Shape1_0.Location = New System.Drawing.Point(451, 6)
        Me._Shape1_0.Name = "_Shape1_0"
        Me._Shape1_0.Size = New System.Drawing.Size(9, 7)
        Me._Shape1_0.TabIndex = 227
        Me._Shape1_0.Text = "_Shape1_0"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(404, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 23)
        Me.Button1.TabIndex = 234
        Me.Button1.Text = "ASCII Table"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'sfrmKB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(502, 164)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me._CKey_103)
        Me.Controls.Add(Me._CKey_102)
        Me.Controls.Add(Me._CKey_101)
        Me.Controls.Add(Me._CKey_0)
        Me.Controls.Add(Me._CKey_1)
        Me.Controls.Add(Me._CKey_2)
        Me.Controls.Add(Me._CKey_3)
        Me.Controls.Add(Me._CKey_4)
        Me.Controls.Add(Me._CKey_5)
        Me.Controls.Add(Me._CKey_6)
        Me.Controls.Add(Me._CKey_7)
        Me.Controls.Add(Me._CKey_8)
        Me.Controls.Add(Me._CKey_9)
        Me.Controls.Add(Me._CKey_10)
        Me.Controls.Add(Me._CKey_11)
        Me.Controls.Add(Me._CKey_12)
        Me.Controls.Add(Me._CKey_13)
        Me.Controls.Add(Me._CKey_14)
        Me.Controls.Add(Me._CKey_15)
        Me.Controls.Add(Me._CKey_16)
        Me.Controls.Add(Me._CKey_17)
        Me.Controls.Add(Me._CKey_18)
        Me.Controls.Add(Me._CKey_19)
        Me.Controls.Add(Me._CKey_20)
        Me.Controls.Add(Me._CKey_21)
        Me.Controls.Add(Me._CKey_22)
        Me.Controls.Add(Me._CKey_23)
        Me.Controls.Add(Me._CKey_24)
        Me.Controls.Add(Me._CKey_25)
        Me.Controls.Add(Me._CKey_26)
        Me.Controls.Add(Me._CKey_27)
        Me.Controls.Add(Me._CKey_28)
        Me.Controls.Add(Me._CKey_29)
        Me.Controls.Add(Me._CKey_30)
        Me.Controls.Add(Me._CKey_31)
        Me.Controls.Add(Me._CKey_32)
        Me.Controls.Add(Me._CKey_33)
        Me.Controls.Add(Me._CKey_34)
        Me.Controls.Add(Me._CKey_35)
        Me.Controls.Add(Me._CKey_36)
        Me.Controls.Add(Me._CKey_37)
        Me.Controls.Add(Me._CKey_38)
        Me.Controls.Add(Me._CKey_39)
        Me.Controls.Add(Me._CKey_40)
        Me.Controls.Add(Me._CKey_41)
        Me.Controls.Add(Me._CKey_42)
        Me.Controls.Add(Me._CKey_43)
        Me.Controls.Add(Me._CKey_44)
        Me.Controls.Add(Me._CKey_45)
        Me.Controls.Add(Me._CKey_46)
        Me.Controls.Add(Me._CKey_47)
        Me.Controls.Add(Me._CKey_48)
        Me.Controls.Add(Me._CKey_49)
        Me.Controls.Add(Me._CKey_50)
        Me.Controls.Add(Me._CKey_51)
        Me.Controls.Add(Me._CKey_52)
        Me.Controls.Add(Me._CKey_53)
        Me.Controls.Add(Me._CKey_54)
        Me.Controls.Add(Me._CKey_55)
        Me.Controls.Add(Me._CKey_56)
        Me.Controls.Add(Me._CKey_57)
        Me.Controls.Add(Me._CKey_58)
        Me.Controls.Add(Me._CKey_59)
        Me.Controls.Add(Me._CKey_60)
        Me.Controls.Add(Me._CKey_61)
        Me.Controls.Add(Me._CKey_62)
        Me.Controls.Add(Me._CKey_63)
        Me.Controls.Add(Me._CKey_64)
        Me.Controls.Add(Me._CKey_65)
        Me.Controls.Add(Me._CKey_66)
        Me.Controls.Add(Me._CKey_67)
        Me.Controls.Add(Me._CKey_68)
        Me.Controls.Add(Me._CKey_69)
        Me.Controls.Add(Me._CKey_70)
        Me.Controls.Add(Me._CKey_71)
        Me.Controls.Add(Me._CKey_72)
        Me.Controls.Add(Me._CKey_73)
        Me.Controls.Add(Me._CKey_74)
        Me.Controls.Add(Me._CKey_75)
        Me.Controls.Add(Me._CKey_76)
        Me.Controls.Add(Me._CKey_77)
        Me.Controls.Add(Me._CKey_78)
        Me.Controls.Add(Me._CKey_79)
        Me.Controls.Add(Me._CKey_80)
        Me.Controls.Add(Me._Shape1_5)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Shape1_4)
        Me.Controls.Add(Me._Shape1_3)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Shape1_2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Shape1_1)
        Me.Controls.Add(Me._Shape1_0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sfrmKB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Keyboard Interface"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents _CKey_103 As System.Windows.Forms.Button
    Public WithEvents _CKey_102 As System.Windows.Forms.Button
    Public WithEvents _CKey_101 As System.Windows.Forms.Button
    Public WithEvents _CKey_0 As System.Windows.Forms.Button
    Public WithEvents _CKey_1 As System.Windows.Forms.Button
    Public WithEvents _CKey_2 As System.Windows.Forms.Button
    Public WithEvents _CKey_3 As System.Windows.Forms.Button
    Public WithEvents _CKey_4 As System.Windows.Forms.Button
    Public WithEvents _CKey_5 As System.Windows.Forms.Button
    Public WithEvents _CKey_6 As System.Windows.Forms.Button
    Public WithEvents _CKey_7 As System.Windows.Forms.Button
    Public WithEvents _CKey_8 As System.Windows.Forms.Button
    Public WithEvents _CKey_9 As System.Windows.Forms.Button
    Public WithEvents _CKey_10 As System.Windows.Forms.Button
    Public WithEvents _CKey_11 As System.Windows.Forms.Button
    Public WithEvents _CKey_12 As System.Windows.Forms.Button
    Public WithEvents _CKey_13 As System.Windows.Forms.Button
    Public WithEvents _CKey_14 As System.Windows.Forms.Button
    Public WithEvents _CKey_15 As System.Windows.Forms.Button
    Public WithEvents _CKey_16 As System.Windows.Forms.Button
    Public WithEvents _CKey_17 As System.Windows.Forms.Button
    Public WithEvents _CKey_18 As System.Windows.Forms.Button
    Public WithEvents _CKey_19 As System.Windows.Forms.Button
    Public WithEvents _CKey_20 As System.Windows.Forms.Button
    Public WithEvents _CKey_21 As System.Windows.Forms.Button
    Public WithEvents _CKey_22 As System.Windows.Forms.Button
    Public WithEvents _CKey_23 As System.Windows.Forms.Button
    Public WithEvents _CKey_24 As System.Windows.Forms.Button
    Public WithEvents _CKey_25 As System.Windows.Forms.Button
    Public WithEvents _CKey_26 As System.Windows.Forms.Button
    Public WithEvents _CKey_27 As System.Windows.Forms.Button
    Public WithEvents _CKey_28 As System.Windows.Forms.Button
    Public WithEvents _CKey_29 As System.Windows.Forms.Button
    Public WithEvents _CKey_30 As System.Windows.Forms.Button
    Public WithEvents _CKey_31 As System.Windows.Forms.Button
    Public WithEvents _CKey_32 As System.Windows.Forms.Button
    Public WithEvents _CKey_33 As System.Windows.Forms.Button
    Public WithEvents _CKey_34 As System.Windows.Forms.Button
    Public WithEvents _CKey_35 As System.Windows.Forms.Button
    Public WithEvents _CKey_36 As System.Windows.Forms.Button
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _CKey_37 As System.Windows.Forms.Button
    Public WithEvents _CKey_38 As System.Windows.Forms.Button
    Public WithEvents _CKey_39 As System.Windows.Forms.Button
    Public WithEvents _CKey_40 As System.Windows.Forms.Button
    Public WithEvents _CKey_41 As System.Windows.Forms.Button
    Public WithEvents _CKey_42 As System.Windows.Forms.Button
    Public WithEvents _CKey_43 As System.Windows.Forms.Button
    Public WithEvents _CKey_44 As System.Windows.Forms.Button
    Public WithEvents _CKey_45 As System.Windows.Forms.Button
    Public WithEvents _CKey_46 As System.Windows.Forms.Button
    Public WithEvents _CKey_47 As System.Windows.Forms.Button
    Public WithEvents _CKey_48 As System.Windows.Forms.Button
    Public WithEvents _CKey_49 As System.Windows.Forms.Button
    Public WithEvents _CKey_50 As System.Windows.Forms.Button
    Public WithEvents _CKey_51 As System.Windows.Forms.Button
    Public WithEvents _CKey_52 As System.Windows.Forms.Button
    Public WithEvents _CKey_53 As System.Windows.Forms.Button
    Public WithEvents _CKey_54 As System.Windows.Forms.Button
    Public WithEvents _CKey_55 As System.Windows.Forms.Button
    Public WithEvents _CKey_56 As System.Windows.Forms.Button
    Public WithEvents _CKey_57 As System.Windows.Forms.Button
    Public WithEvents _CKey_58 As System.Windows.Forms.Button
    Public WithEvents _CKey_59 As System.Windows.Forms.Button
    Public WithEvents _CKey_60 As System.Windows.Forms.Button
    Public WithEvents _CKey_61 As System.Windows.Forms.Button
    Public WithEvents _CKey_62 As System.Windows.Forms.Button
    Public WithEvents _CKey_63 As System.Windows.Forms.Button
    Public WithEvents _CKey_64 As System.Windows.Forms.Button
    Public WithEvents _CKey_65 As System.Windows.Forms.Button
    Public WithEvents _CKey_66 As System.Windows.Forms.Button
    Public WithEvents _CKey_67 As System.Windows.Forms.Button
    Public WithEvents _CKey_68 As System.Windows.Forms.Button
    Public WithEvents _CKey_69 As System.Windows.Forms.Button
    Public WithEvents _CKey_70 As System.Windows.Forms.Button
    Public WithEvents _CKey_71 As System.Windows.Forms.Button
    Public WithEvents _CKey_72 As System.Windows.Forms.Button
    Public WithEvents _CKey_73 As System.Windows.Forms.Button
    Public WithEvents _CKey_74 As System.Windows.Forms.Button
    Public WithEvents _CKey_75 As System.Windows.Forms.Button
    Public WithEvents _CKey_76 As System.Windows.Forms.Button
    Public WithEvents _CKey_77 As System.Windows.Forms.Button
    Public WithEvents _CKey_78 As System.Windows.Forms.Button
    Public WithEvents _CKey_79 As System.Windows.Forms.Button
    Public WithEvents _CKey_80 As System.Windows.Forms.Button
    Public WithEvents _Shape1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Shape1_4 As System.Windows.Forms.Label
    Public WithEvents _Shape1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Shape1_2 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Shape1_1 As System.Windows.Forms.Label
    Public WithEvents _Shape1_0 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
