<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmMagneticCard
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
        Me.RO6 = New System.Windows.Forms.RadioButton
        Me.RO5 = New System.Windows.Forms.RadioButton
        Me.RO4 = New System.Windows.Forms.RadioButton
        Me.RO3 = New System.Windows.Forms.RadioButton
        Me.RO2 = New System.Windows.Forms.RadioButton
        Me.RO1 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RS7 = New System.Windows.Forms.RadioButton
        Me.RS6 = New System.Windows.Forms.RadioButton
        Me.RS5 = New System.Windows.Forms.RadioButton
        Me.RS4 = New System.Windows.Forms.RadioButton
        Me.RS3 = New System.Windows.Forms.RadioButton
        Me.RS2 = New System.Windows.Forms.RadioButton
        Me.RS1 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.BI8 = New System.Windows.Forms.Button
        Me.BI7 = New System.Windows.Forms.Button
        Me.BI6 = New System.Windows.Forms.Button
        Me.BI5 = New System.Windows.Forms.Button
        Me.BI4 = New System.Windows.Forms.Button
        Me.BI3 = New System.Windows.Forms.Button
        Me.BI2 = New System.Windows.Forms.Button
        Me.BI1 = New System.Windows.Forms.Button
        Me.TI8 = New System.Windows.Forms.TextBox
        Me.TI7 = New System.Windows.Forms.TextBox
        Me.TI6 = New System.Windows.Forms.TextBox
        Me.TI5 = New System.Windows.Forms.TextBox
        Me.TI4 = New System.Windows.Forms.TextBox
        Me.TI3 = New System.Windows.Forms.TextBox
        Me.TI2 = New System.Windows.Forms.TextBox
        Me.TI1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.RD3 = New System.Windows.Forms.CheckBox
        Me.RD2 = New System.Windows.Forms.CheckBox
        Me.RD1 = New System.Windows.Forms.CheckBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 29)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Magnetic Card :"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(130, 27)
        Me.TabControl1.Location = New System.Drawing.Point(26, 83)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(36, 5)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(569, 353)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 19
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage1.Controls.Add(Me.RO6)
        Me.TabPage1.Controls.Add(Me.RO5)
        Me.TabPage1.Controls.Add(Me.RO4)
        Me.TabPage1.Controls.Add(Me.RO3)
        Me.TabPage1.Controls.Add(Me.RO2)
        Me.TabPage1.Controls.Add(Me.RO1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(561, 318)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Track Order"
        '
        'RO6
        '
        Me.RO6.AutoSize = True
        Me.RO6.Location = New System.Drawing.Point(133, 214)
        Me.RO6.Name = "RO6"
        Me.RO6.Size = New System.Drawing.Size(55, 20)
        Me.RO6.TabIndex = 27
        Me.RO6.TabStop = True
        Me.RO6.Text = "3-1-2"
        Me.RO6.UseVisualStyleBackColor = True
        '
        'RO5
        '
        Me.RO5.AutoSize = True
        Me.RO5.Location = New System.Drawing.Point(133, 181)
        Me.RO5.Name = "RO5"
        Me.RO5.Size = New System.Drawing.Size(55, 20)
        Me.RO5.TabIndex = 26
        Me.RO5.TabStop = True
        Me.RO5.Text = "3-2-1"
        Me.RO5.UseVisualStyleBackColor = True
        '
        'RO4
        '
        Me.RO4.AutoSize = True
        Me.RO4.Location = New System.Drawing.Point(133, 148)
        Me.RO4.Name = "RO4"
        Me.RO4.Size = New System.Drawing.Size(55, 20)
        Me.RO4.TabIndex = 25
        Me.RO4.TabStop = True
        Me.RO4.Text = "2-3-1"
        Me.RO4.UseVisualStyleBackColor = True
        '
        'RO3
        '
        Me.RO3.AutoSize = True
        Me.RO3.Location = New System.Drawing.Point(133, 115)
        Me.RO3.Name = "RO3"
        Me.RO3.Size = New System.Drawing.Size(55, 20)
        Me.RO3.TabIndex = 24
        Me.RO3.TabStop = True
        Me.RO3.Text = "2-1-3"
        Me.RO3.UseVisualStyleBackColor = True
        '
        'RO2
        '
        Me.RO2.AutoSize = True
        Me.RO2.Location = New System.Drawing.Point(133, 82)
        Me.RO2.Name = "RO2"
        Me.RO2.Size = New System.Drawing.Size(55, 20)
        Me.RO2.TabIndex = 23
        Me.RO2.TabStop = True
        Me.RO2.Text = "1-3-2"
        Me.RO2.UseVisualStyleBackColor = True
        '
        'RO1
        '
        Me.RO1.AutoSize = True
        Me.RO1.Location = New System.Drawing.Point(133, 49)
        Me.RO1.Name = "RO1"
        Me.RO1.Size = New System.Drawing.Size(55, 20)
        Me.RO1.TabIndex = 22
        Me.RO1.TabStop = True
        Me.RO1.Text = "1-2-3"
        Me.RO1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(435, 246)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 40)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Default"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(332, 246)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(85, 40)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Accept"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage2.Controls.Add(Me.RS7)
        Me.TabPage2.Controls.Add(Me.RS6)
        Me.TabPage2.Controls.Add(Me.RS5)
        Me.TabPage2.Controls.Add(Me.RS4)
        Me.TabPage2.Controls.Add(Me.RS3)
        Me.TabPage2.Controls.Add(Me.RS2)
        Me.TabPage2.Controls.Add(Me.RS1)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(561, 318)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Track Selection"
        '
        'RS7
        '
        Me.RS7.AutoSize = True
        Me.RS7.Location = New System.Drawing.Point(119, 220)
        Me.RS7.Name = "RS7"
        Me.RS7.Size = New System.Drawing.Size(131, 20)
        Me.RS7.TabIndex = 35
        Me.RS7.TabStop = True
        Me.RS7.Text = "TK1/TK2/TK3 only"
        Me.RS7.UseVisualStyleBackColor = True
        '
        'RS6
        '
        Me.RS6.AutoSize = True
        Me.RS6.Location = New System.Drawing.Point(119, 189)
        Me.RS6.Name = "RS6"
        Me.RS6.Size = New System.Drawing.Size(117, 20)
        Me.RS6.TabIndex = 34
        Me.RS6.TabStop = True
        Me.RS6.Text = "TK2 && TK3 only"
        Me.RS6.UseVisualStyleBackColor = True
        '
        'RS5
        '
        Me.RS5.AutoSize = True
        Me.RS5.Location = New System.Drawing.Point(119, 158)
        Me.RS5.Name = "RS5"
        Me.RS5.Size = New System.Drawing.Size(117, 20)
        Me.RS5.TabIndex = 33
        Me.RS5.TabStop = True
        Me.RS5.Text = "TK1 && TK2 only"
        Me.RS5.UseVisualStyleBackColor = True
        '
        'RS4
        '
        Me.RS4.AutoSize = True
        Me.RS4.Location = New System.Drawing.Point(119, 123)
        Me.RS4.Name = "RS4"
        Me.RS4.Size = New System.Drawing.Size(77, 20)
        Me.RS4.TabIndex = 32
        Me.RS4.TabStop = True
        Me.RS4.Text = "TK3 only"
        Me.RS4.UseVisualStyleBackColor = True
        '
        'RS3
        '
        Me.RS3.AutoSize = True
        Me.RS3.Location = New System.Drawing.Point(119, 97)
        Me.RS3.Name = "RS3"
        Me.RS3.Size = New System.Drawing.Size(77, 20)
        Me.RS3.TabIndex = 31
        Me.RS3.TabStop = True
        Me.RS3.Text = "TK2 only"
        Me.RS3.UseVisualStyleBackColor = True
        '
        'RS2
        '
        Me.RS2.AutoSize = True
        Me.RS2.Location = New System.Drawing.Point(119, 71)
        Me.RS2.Name = "RS2"
        Me.RS2.Size = New System.Drawing.Size(77, 20)
        Me.RS2.TabIndex = 30
        Me.RS2.TabStop = True
        Me.RS2.Text = "TK1 only"
        Me.RS2.UseVisualStyleBackColor = True
        '
        'RS1
        '
        Me.RS1.AutoSize = True
        Me.RS1.Location = New System.Drawing.Point(119, 40)
        Me.RS1.Name = "RS1"
        Me.RS1.Size = New System.Drawing.Size(128, 20)
        Me.RS1.TabIndex = 28
        Me.RS1.TabStop = True
        Me.RS1.Text = "TK1/TK2/TK3 any"
        Me.RS1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(434, 246)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 40)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Default"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(332, 246)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 40)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Accept"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage3.Controls.Add(Me.BI8)
        Me.TabPage3.Controls.Add(Me.BI7)
        Me.TabPage3.Controls.Add(Me.BI6)
        Me.TabPage3.Controls.Add(Me.BI5)
        Me.TabPage3.Controls.Add(Me.BI4)
        Me.TabPage3.Controls.Add(Me.BI3)
        Me.TabPage3.Controls.Add(Me.BI2)
        Me.TabPage3.Controls.Add(Me.BI1)
        Me.TabPage3.Controls.Add(Me.TI8)
        Me.TabPage3.Controls.Add(Me.TI7)
        Me.TabPage3.Controls.Add(Me.TI6)
        Me.TabPage3.Controls.Add(Me.TI5)
        Me.TabPage3.Controls.Add(Me.TI4)
        Me.TabPage3.Controls.Add(Me.TI3)
        Me.TabPage3.Controls.Add(Me.TI2)
        Me.TabPage3.Controls.Add(Me.TI1)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 31)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(561, 318)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "ID Character"
        '
        'BI8
        '
        Me.BI8.Location = New System.Drawing.Point(226, 241)
        Me.BI8.Name = "BI8"
        Me.BI8.Size = New System.Drawing.Size(91, 28)
        Me.BI8.TabIndex = 47
        Me.BI8.UseVisualStyleBackColor = True
        '
        'BI7
        '
        Me.BI7.Location = New System.Drawing.Point(226, 210)
        Me.BI7.Name = "BI7"
        Me.BI7.Size = New System.Drawing.Size(91, 28)
        Me.BI7.TabIndex = 46
        Me.BI7.UseVisualStyleBackColor = True
        '
        'BI6
        '
        Me.BI6.Location = New System.Drawing.Point(226, 181)
        Me.BI6.Name = "BI6"
        Me.BI6.Size = New System.Drawing.Size(91, 28)
        Me.BI6.TabIndex = 45
        Me.BI6.UseVisualStyleBackColor = True
        '
        'BI5
        '
        Me.BI5.Location = New System.Drawing.Point(226, 152)
        Me.BI5.Name = "BI5"
        Me.BI5.Size = New System.Drawing.Size(91, 28)
        Me.BI5.TabIndex = 44
        Me.BI5.UseVisualStyleBackColor = True
        '
        'BI4
        '
        Me.BI4.Location = New System.Drawing.Point(226, 120)
        Me.BI4.Name = "BI4"
        Me.BI4.Size = New System.Drawing.Size(91, 28)
        Me.BI4.TabIndex = 43
        Me.BI4.UseVisualStyleBackColor = True
        '
        'BI3
        '
        Me.BI3.Location = New System.Drawing.Point(226, 88)
        Me.BI3.Name = "BI3"
        Me.BI3.Size = New System.Drawing.Size(91, 28)
        Me.BI3.TabIndex = 42
        Me.BI3.UseVisualStyleBackColor = True
        '
        'BI2
        '
        Me.BI2.Location = New System.Drawing.Point(226, 58)
        Me.BI2.Name = "BI2"
        Me.BI2.Size = New System.Drawing.Size(91, 28)
        Me.BI2.TabIndex = 41
        Me.BI2.UseVisualStyleBackColor = True
        '
        'BI1
        '
        Me.BI1.Location = New System.Drawing.Point(226, 28)
        Me.BI1.Name = "BI1"
        Me.BI1.Size = New System.Drawing.Size(91, 28)
        Me.BI1.TabIndex = 40
        Me.BI1.UseVisualStyleBackColor = True
        '
        'TI8
        '
        Me.TI8.Location = New System.Drawing.Point(226, 244)
        Me.TI8.Name = "TI8"
        Me.TI8.Size = New System.Drawing.Size(91, 22)
        Me.TI8.TabIndex = 39
        '
        'TI7
        '
        Me.TI7.Location = New System.Drawing.Point(226, 213)
        Me.TI7.Name = "TI7"
        Me.TI7.Size = New System.Drawing.Size(91, 22)
        Me.TI7.TabIndex = 38
        '
        'TI6
        '
        Me.TI6.Location = New System.Drawing.Point(226, 183)
        Me.TI6.Name = "TI6"
        Me.TI6.Size = New System.Drawing.Size(91, 22)
        Me.TI6.TabIndex = 37
        '
        'TI5
        '
        Me.TI5.Location = New System.Drawing.Point(226, 152)
        Me.TI5.Name = "TI5"
        Me.TI5.Size = New System.Drawing.Size(91, 22)
        Me.TI5.TabIndex = 36
        '
        'TI4
        '
        Me.TI4.Location = New System.Drawing.Point(226, 122)
        Me.TI4.Name = "TI4"
        Me.TI4.Size = New System.Drawing.Size(91, 22)
        Me.TI4.TabIndex = 35
        '
        'TI3
        '
        Me.TI3.Location = New System.Drawing.Point(226, 88)
        Me.TI3.Name = "TI3"
        Me.TI3.Size = New System.Drawing.Size(91, 22)
        Me.TI3.TabIndex = 34
        '
        'TI2
        '
        Me.TI2.Location = New System.Drawing.Point(226, 58)
        Me.TI2.Name = "TI2"
        Me.TI2.Size = New System.Drawing.Size(91, 22)
        Me.TI2.TabIndex = 33
        '
        'TI1
        '
        Me.TI1.Location = New System.Drawing.Point(226, 29)
        Me.TI1.Name = "TI1"
        Me.TI1.Size = New System.Drawing.Size(91, 22)
        Me.TI1.TabIndex = 32
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(49, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 16)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "STX Character :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(49, 211)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 16)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Track 3 DLE Character :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(49, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 16)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Track 2 DLE Character :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(49, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 16)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Track 1 DLE Character :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(49, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Track 1/2/3 End Sentinel :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(49, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 16)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Track 3 Start Sentinel :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(49, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 16)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Track 2 Start Sentinel :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Track 1 Start Sentinel :"
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(434, 246)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(85, 40)
        Me.Button5.TabIndex = 23
        Me.Button5.Text = "Default"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(332, 246)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(85, 40)
        Me.Button6.TabIndex = 22
        Me.Button6.Text = "Accept"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage4.Controls.Add(Me.RD3)
        Me.TabPage4.Controls.Add(Me.RD2)
        Me.TabPage4.Controls.Add(Me.RD1)
        Me.TabPage4.Controls.Add(Me.Button7)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 31)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(561, 318)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Data Format"
        '
        'RD3
        '
        Me.RD3.AutoSize = True
        Me.RD3.Location = New System.Drawing.Point(120, 182)
        Me.RD3.Name = "RD3"
        Me.RD3.Size = New System.Drawing.Size(106, 20)
        Me.RD3.TabIndex = 26
        Me.RD3.Text = "Transmit LRC"
        Me.RD3.UseVisualStyleBackColor = True
        '
        'RD2
        '
        Me.RD2.AutoSize = True
        Me.RD2.Location = New System.Drawing.Point(120, 121)
        Me.RD2.Name = "RD2"
        Me.RD2.Size = New System.Drawing.Size(95, 20)
        Me.RD2.TabIndex = 25
        Me.RD2.Text = "IBM Format"
        Me.RD2.UseVisualStyleBackColor = True
        '
        'RD1
        '
        Me.RD1.AutoSize = True
        Me.RD1.Location = New System.Drawing.Point(120, 67)
        Me.RD1.Name = "RD1"
        Me.RD1.Size = New System.Drawing.Size(179, 20)
        Me.RD1.TabIndex = 24
        Me.RD1.Text = "Track 2 Account No. Only."
        Me.RD1.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(451, 256)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(85, 40)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "Default"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(349, 256)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(85, 40)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "Accept"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'sfrmMagneticCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(621, 461)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "sfrmMagneticCard"
        Me.Text = "sfrmMagneticCard"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents RO6 As System.Windows.Forms.RadioButton
    Friend WithEvents RO5 As System.Windows.Forms.RadioButton
    Friend WithEvents RO4 As System.Windows.Forms.RadioButton
    Friend WithEvents RO3 As System.Windows.Forms.RadioButton
    Friend WithEvents RO2 As System.Windows.Forms.RadioButton
    Friend WithEvents RO1 As System.Windows.Forms.RadioButton
    Friend WithEvents RS7 As System.Windows.Forms.RadioButton
    Friend WithEvents RS6 As System.Windows.Forms.RadioButton
    Friend WithEvents RS5 As System.Windows.Forms.RadioButton
    Friend WithEvents RS4 As System.Windows.Forms.RadioButton
    Friend WithEvents RS3 As System.Windows.Forms.RadioButton
    Friend WithEvents RS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RS1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BI8 As System.Windows.Forms.Button
    Friend WithEvents BI7 As System.Windows.Forms.Button
    Friend WithEvents BI6 As System.Windows.Forms.Button
    Friend WithEvents BI5 As System.Windows.Forms.Button
    Friend WithEvents BI4 As System.Windows.Forms.Button
    Friend WithEvents BI3 As System.Windows.Forms.Button
    Friend WithEvents BI2 As System.Windows.Forms.Button
    Friend WithEvents BI1 As System.Windows.Forms.Button
    Friend WithEvents TI8 As System.Windows.Forms.TextBox
    Friend WithEvents TI7 As System.Windows.Forms.TextBox
    Friend WithEvents TI6 As System.Windows.Forms.TextBox
    Friend WithEvents TI5 As System.Windows.Forms.TextBox
    Friend WithEvents TI4 As System.Windows.Forms.TextBox
    Friend WithEvents TI3 As System.Windows.Forms.TextBox
    Friend WithEvents TI2 As System.Windows.Forms.TextBox
    Friend WithEvents TI1 As System.Windows.Forms.TextBox
    Friend WithEvents RD3 As System.Windows.Forms.CheckBox
    Friend WithEvents RD2 As System.Windows.Forms.CheckBox
    Friend WithEvents RD1 As System.Windows.Forms.CheckBox
End Class
