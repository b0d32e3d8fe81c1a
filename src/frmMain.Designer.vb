Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(24, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 46)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.Text = "7"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 10
        Me.Button2.Location = New System.Drawing.Point(73, 65)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(43, 46)
        Me.Button2.TabIndex = 3
        Me.Button2.TabStop = False
        Me.Button2.Text = "8"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(122, 65)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(43, 46)
        Me.Button3.TabIndex = 4
        Me.Button3.TabStop = False
        Me.Button3.Text = "9"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(171, 65)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(43, 46)
        Me.Button4.TabIndex = 5
        Me.Button4.TabStop = False
        Me.Button4.Text = "+"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "0"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(269, 65)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 46)
        Me.Button5.TabIndex = 7
        Me.Button5.TabStop = False
        Me.Button5.Text = "<--"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(220, 273)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(43, 46)
        Me.Button7.TabIndex = 14
        Me.Button7.TabStop = False
        Me.Button7.Text = "%"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button8.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button8.Location = New System.Drawing.Point(269, 117)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(43, 46)
        Me.Button8.TabIndex = 13
        Me.Button8.TabStop = False
        Me.Button8.Text = "C\CA"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(171, 117)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(43, 46)
        Me.Button9.TabIndex = 12
        Me.Button9.TabStop = False
        Me.Button9.Text = "-"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(122, 117)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(43, 46)
        Me.Button10.TabIndex = 11
        Me.Button10.TabStop = False
        Me.Button10.Text = "6"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(73, 117)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(43, 46)
        Me.Button11.TabIndex = 10
        Me.Button11.TabStop = False
        Me.Button11.Text = "5"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(24, 117)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(43, 46)
        Me.Button12.TabIndex = 9
        Me.Button12.TabStop = False
        Me.Button12.Text = "4"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(220, 65)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(43, 46)
        Me.Button13.TabIndex = 20
        Me.Button13.TabStop = False
        Me.Button13.Text = "x^y"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button14.Location = New System.Drawing.Point(269, 169)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(43, 46)
        Me.Button14.TabIndex = 19
        Me.Button14.TabStop = False
        Me.Button14.Text = "Reset"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(171, 169)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(43, 46)
        Me.Button15.TabIndex = 18
        Me.Button15.TabStop = False
        Me.Button15.Text = "*"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(122, 169)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(43, 46)
        Me.Button16.TabIndex = 17
        Me.Button16.TabStop = False
        Me.Button16.Text = "3"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(73, 169)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(43, 46)
        Me.Button17.TabIndex = 16
        Me.Button17.TabStop = False
        Me.Button17.Text = "2"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(24, 169)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(43, 46)
        Me.Button18.TabIndex = 15
        Me.Button18.TabStop = False
        Me.Button18.Text = "1"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(220, 119)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(43, 46)
        Me.Button19.TabIndex = 26
        Me.Button19.TabStop = False
        Me.Button19.Text = "sqrt"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button20.Location = New System.Drawing.Point(269, 221)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(43, 46)
        Me.Button20.TabIndex = 25
        Me.Button20.TabStop = False
        Me.Button20.Text = "Clear Mem"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(171, 222)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(43, 46)
        Me.Button21.TabIndex = 24
        Me.Button21.TabStop = False
        Me.Button21.Text = "/"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(122, 221)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(43, 46)
        Me.Button22.TabIndex = 23
        Me.Button22.TabStop = False
        Me.Button22.Text = "="
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(73, 221)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(43, 46)
        Me.Button23.TabIndex = 22
        Me.Button23.TabStop = False
        Me.Button23.Text = "."
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(24, 221)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(43, 46)
        Me.Button24.TabIndex = 21
        Me.Button24.TabStop = False
        Me.Button24.Text = "0"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(220, 221)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(43, 46)
        Me.Button25.TabIndex = 32
        Me.Button25.TabStop = False
        Me.Button25.Text = "1/x"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(220, 169)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(43, 46)
        Me.Button26.TabIndex = 31
        Me.Button26.TabStop = False
        Me.Button26.Text = "Pi"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(171, 273)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(43, 46)
        Me.Button27.TabIndex = 30
        Me.Button27.TabStop = False
        Me.Button27.Text = "+/-"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(122, 273)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(43, 46)
        Me.Button28.TabIndex = 29
        Me.Button28.TabStop = False
        Me.Button28.Text = "rand"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(73, 273)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(43, 46)
        Me.Button29.TabIndex = 28
        Me.Button29.TabStop = False
        Me.Button29.Text = "dist"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(24, 273)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(43, 46)
        Me.Button30.TabIndex = 27
        Me.Button30.TabStop = False
        Me.Button30.Text = "circle"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button31.Location = New System.Drawing.Point(341, 90)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(50, 21)
        Me.Button31.TabIndex = 34
        Me.Button31.TabStop = False
        Me.Button31.Text = "Mem +"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button32.Location = New System.Drawing.Point(397, 90)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(50, 21)
        Me.Button32.TabIndex = 35
        Me.Button32.TabStop = False
        Me.Button32.Text = "Mem-"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button33.Location = New System.Drawing.Point(509, 90)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(50, 21)
        Me.Button33.TabIndex = 37
        Me.Button33.TabStop = False
        Me.Button33.Text = "Recall"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button34.Location = New System.Drawing.Point(453, 90)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(50, 21)
        Me.Button34.TabIndex = 36
        Me.Button34.TabStop = False
        Me.Button34.Text = "Store"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button35.Location = New System.Drawing.Point(565, 90)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(50, 21)
        Me.Button35.TabIndex = 38
        Me.Button35.TabStop = False
        Me.Button35.Text = "Swap"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(373, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Memory 1:0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(373, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 17)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Memory 2:0"
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button36.Location = New System.Drawing.Point(565, 142)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(50, 21)
        Me.Button36.TabIndex = 45
        Me.Button36.TabStop = False
        Me.Button36.Text = "Swap"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button37.Location = New System.Drawing.Point(509, 142)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(50, 21)
        Me.Button37.TabIndex = 44
        Me.Button37.TabStop = False
        Me.Button37.Text = "Recall"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button38.Location = New System.Drawing.Point(453, 142)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(50, 21)
        Me.Button38.TabIndex = 43
        Me.Button38.TabStop = False
        Me.Button38.Text = "Store"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button39.Location = New System.Drawing.Point(397, 142)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(50, 21)
        Me.Button39.TabIndex = 42
        Me.Button39.TabStop = False
        Me.Button39.Text = "Mem-"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button40.Location = New System.Drawing.Point(341, 142)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(50, 21)
        Me.Button40.TabIndex = 41
        Me.Button40.TabStop = False
        Me.Button40.Text = "Mem +"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(373, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 17)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Memory 3:0"
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button42.Location = New System.Drawing.Point(565, 194)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(50, 21)
        Me.Button42.TabIndex = 52
        Me.Button42.TabStop = False
        Me.Button42.Text = "Swap"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button43.Location = New System.Drawing.Point(509, 194)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(50, 21)
        Me.Button43.TabIndex = 51
        Me.Button43.TabStop = False
        Me.Button43.Text = "Recall"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button44.Location = New System.Drawing.Point(453, 194)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(50, 21)
        Me.Button44.TabIndex = 50
        Me.Button44.TabStop = False
        Me.Button44.Text = "Store"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button45.Location = New System.Drawing.Point(397, 194)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(50, 21)
        Me.Button45.TabIndex = 49
        Me.Button45.TabStop = False
        Me.Button45.Text = "Mem-"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button46.Location = New System.Drawing.Point(341, 194)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(50, 21)
        Me.Button46.TabIndex = 48
        Me.Button46.TabStop = False
        Me.Button46.Text = "Mem +"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(373, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 17)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Memory 4:0"
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button48.Location = New System.Drawing.Point(565, 246)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(50, 21)
        Me.Button48.TabIndex = 59
        Me.Button48.TabStop = False
        Me.Button48.Text = "Swap"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button49.Location = New System.Drawing.Point(509, 246)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(50, 21)
        Me.Button49.TabIndex = 58
        Me.Button49.TabStop = False
        Me.Button49.Text = "Recall"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button50.Location = New System.Drawing.Point(453, 246)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(50, 21)
        Me.Button50.TabIndex = 57
        Me.Button50.TabStop = False
        Me.Button50.Text = "Store"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button51.Location = New System.Drawing.Point(397, 246)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(50, 21)
        Me.Button51.TabIndex = 56
        Me.Button51.TabStop = False
        Me.Button51.Text = "Mem-"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button52.Location = New System.Drawing.Point(341, 246)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(50, 21)
        Me.Button52.TabIndex = 55
        Me.Button52.TabStop = False
        Me.Button52.Text = "Mem +"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(373, 275)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 17)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Memory 5:0"
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button54.Location = New System.Drawing.Point(565, 298)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(50, 21)
        Me.Button54.TabIndex = 66
        Me.Button54.TabStop = False
        Me.Button54.Text = "Swap"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button55.Location = New System.Drawing.Point(509, 298)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(50, 21)
        Me.Button55.TabIndex = 65
        Me.Button55.TabStop = False
        Me.Button55.Text = "Recall"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button56.Location = New System.Drawing.Point(453, 298)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(50, 21)
        Me.Button56.TabIndex = 64
        Me.Button56.TabStop = False
        Me.Button56.Text = "Store"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button57.Location = New System.Drawing.Point(397, 298)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(50, 21)
        Me.Button57.TabIndex = 63
        Me.Button57.TabStop = False
        Me.Button57.Text = "Mem-"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button58.Location = New System.Drawing.Point(341, 298)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(50, 21)
        Me.Button58.TabIndex = 62
        Me.Button58.TabStop = False
        Me.Button58.Text = "Mem +"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.QuitToolStripMenuItem.Text = "Quit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(627, 24)
        Me.MenuStrip1.TabIndex = 68
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(627, 337)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi Mem Calculator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
