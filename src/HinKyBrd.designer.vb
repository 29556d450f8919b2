<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HinKyBrd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HinKyBrd))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button154 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button152 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button151 = New System.Windows.Forms.Button
        Me.Button150 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button149 = New System.Windows.Forms.Button
        Me.Button148 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button147 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button146 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button145 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button144 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button138 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button137 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button136 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button135 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button134 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button133 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button132 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button131 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button129 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button128 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button127 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button126 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button125 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button124 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button123 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button122 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button120 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button119 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button118 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button99 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel1.Controls.Add(Me.Button70)
        Me.Panel1.Controls.Add(Me.Button78)
        Me.Panel1.Controls.Add(Me.Button154)
        Me.Panel1.Controls.Add(Me.Button75)
        Me.Panel1.Controls.Add(Me.Button48)
        Me.Panel1.Controls.Add(Me.Button152)
        Me.Panel1.Controls.Add(Me.Button74)
        Me.Panel1.Controls.Add(Me.Button151)
        Me.Panel1.Controls.Add(Me.Button150)
        Me.Panel1.Controls.Add(Me.Button47)
        Me.Panel1.Controls.Add(Me.Button149)
        Me.Panel1.Controls.Add(Me.Button148)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button147)
        Me.Panel1.Controls.Add(Me.Button72)
        Me.Panel1.Controls.Add(Me.Button146)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button145)
        Me.Panel1.Controls.Add(Me.Button71)
        Me.Panel1.Controls.Add(Me.Button144)
        Me.Panel1.Controls.Add(Me.Button76)
        Me.Panel1.Controls.Add(Me.Button143)
        Me.Panel1.Controls.Add(Me.Button46)
        Me.Panel1.Controls.Add(Me.Button142)
        Me.Panel1.Controls.Add(Me.Button141)
        Me.Panel1.Controls.Add(Me.Button69)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button139)
        Me.Panel1.Controls.Add(Me.Button68)
        Me.Panel1.Controls.Add(Me.Button138)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button137)
        Me.Panel1.Controls.Add(Me.Button67)
        Me.Panel1.Controls.Add(Me.Button136)
        Me.Panel1.Controls.Add(Me.Button45)
        Me.Panel1.Controls.Add(Me.Button135)
        Me.Panel1.Controls.Add(Me.Button66)
        Me.Panel1.Controls.Add(Me.Button134)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button133)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button132)
        Me.Panel1.Controls.Add(Me.Button65)
        Me.Panel1.Controls.Add(Me.Button131)
        Me.Panel1.Controls.Add(Me.Button44)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button129)
        Me.Panel1.Controls.Add(Me.Button64)
        Me.Panel1.Controls.Add(Me.Button128)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button127)
        Me.Panel1.Controls.Add(Me.Button63)
        Me.Panel1.Controls.Add(Me.Button126)
        Me.Panel1.Controls.Add(Me.Button43)
        Me.Panel1.Controls.Add(Me.Button125)
        Me.Panel1.Controls.Add(Me.Button62)
        Me.Panel1.Controls.Add(Me.Button124)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button123)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button122)
        Me.Panel1.Controls.Add(Me.Button42)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button120)
        Me.Panel1.Controls.Add(Me.Button61)
        Me.Panel1.Controls.Add(Me.Button119)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button118)
        Me.Panel1.Controls.Add(Me.Button60)
        Me.Panel1.Controls.Add(Me.Button117)
        Me.Panel1.Controls.Add(Me.Button41)
        Me.Panel1.Controls.Add(Me.Button116)
        Me.Panel1.Controls.Add(Me.Button59)
        Me.Panel1.Controls.Add(Me.Button115)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button114)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button113)
        Me.Panel1.Controls.Add(Me.Button40)
        Me.Panel1.Controls.Add(Me.Button112)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button111)
        Me.Panel1.Controls.Add(Me.Button58)
        Me.Panel1.Controls.Add(Me.Button110)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button109)
        Me.Panel1.Controls.Add(Me.Button57)
        Me.Panel1.Controls.Add(Me.Button108)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.Button107)
        Me.Panel1.Controls.Add(Me.Button56)
        Me.Panel1.Controls.Add(Me.Button106)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button105)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button104)
        Me.Panel1.Controls.Add(Me.Button38)
        Me.Panel1.Controls.Add(Me.Button103)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button102)
        Me.Panel1.Controls.Add(Me.Button55)
        Me.Panel1.Controls.Add(Me.Button101)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button100)
        Me.Panel1.Controls.Add(Me.Button54)
        Me.Panel1.Controls.Add(Me.Button99)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button98)
        Me.Panel1.Controls.Add(Me.Button53)
        Me.Panel1.Controls.Add(Me.Button97)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button96)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button95)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.Button94)
        Me.Panel1.Controls.Add(Me.Button93)
        Me.Panel1.Controls.Add(Me.Button52)
        Me.Panel1.Controls.Add(Me.Button92)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button91)
        Me.Panel1.Controls.Add(Me.Button51)
        Me.Panel1.Controls.Add(Me.Button90)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button89)
        Me.Panel1.Controls.Add(Me.Button50)
        Me.Panel1.Controls.Add(Me.Button88)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button87)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button86)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button85)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button84)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button83)
        Me.Panel1.Controls.Add(Me.Button49)
        Me.Panel1.Controls.Add(Me.Button82)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button81)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button80)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button79)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(773, 227)
        Me.Panel1.TabIndex = 1
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button70.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button70.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Font = New System.Drawing.Font("FS Hindi", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button70.Location = New System.Drawing.Point(773, 46)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(23, 27)
        Me.Button70.TabIndex = 76
        Me.Button70.TabStop = False
        Me.Button70.Text = " ±"
        Me.Button70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button70.UseVisualStyleBackColor = False
        Me.Button70.Visible = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button78.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button78.Location = New System.Drawing.Point(377, 84)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(23, 28)
        Me.Button78.TabIndex = 99
        Me.Button78.TabStop = False
        Me.Button78.Text = "Ø"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button154.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button154.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button154.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button154.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button154.Location = New System.Drawing.Point(652, 11)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(23, 28)
        Me.Button154.TabIndex = 98
        Me.Button154.TabStop = False
        Me.Button154.Text = " s"
        Me.Button154.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button75.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button75.Location = New System.Drawing.Point(347, 84)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(23, 28)
        Me.Button75.TabIndex = 101
        Me.Button75.TabStop = False
        Me.Button75.Text = "D"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button48.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button48.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button48.Location = New System.Drawing.Point(48, 152)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(23, 28)
        Me.Button48.TabIndex = 100
        Me.Button48.TabStop = False
        Me.Button48.Text = "I"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button152.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button152.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button152.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button152.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button152.Location = New System.Drawing.Point(586, 186)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(23, 28)
        Me.Button152.TabIndex = 97
        Me.Button152.TabStop = False
        Me.Button152.Text = "{"
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button74.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button74.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button74.Location = New System.Drawing.Point(317, 84)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(23, 28)
        Me.Button74.TabIndex = 94
        Me.Button74.TabStop = False
        Me.Button74.Text = "d"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button151.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button151.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button151.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button151.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button151.Location = New System.Drawing.Point(623, 11)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(23, 28)
        Me.Button151.TabIndex = 93
        Me.Button151.TabStop = False
        Me.Button151.Text = " S"
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button150.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button150.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button150.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button150.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button150.Location = New System.Drawing.Point(556, 186)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(23, 28)
        Me.Button150.TabIndex = 96
        Me.Button150.TabStop = False
        Me.Button150.Text = "Õ"
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button47.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button47.Location = New System.Drawing.Point(18, 152)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(23, 28)
        Me.Button47.TabIndex = 95
        Me.Button47.TabStop = False
        Me.Button47.Text = "i"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button149.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button149.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button149.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button149.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button149.Location = New System.Drawing.Point(526, 84)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(23, 28)
        Me.Button149.TabIndex = 108
        Me.Button149.TabStop = False
        Me.Button149.Text = "Ä"
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button148.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button148.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button148.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button148.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button148.Location = New System.Drawing.Point(40, 12)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(23, 28)
        Me.Button148.TabIndex = 107
        Me.Button148.TabStop = False
        Me.Button148.Text = "G"
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button32.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button32.Location = New System.Drawing.Point(779, 186)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(23, 28)
        Me.Button32.TabIndex = 110
        Me.Button32.TabStop = False
        Me.Button32.Text = "ò"
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button147.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button147.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button147.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button147.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button147.Location = New System.Drawing.Point(644, 118)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(23, 28)
        Me.Button147.TabIndex = 109
        Me.Button147.TabStop = False
        Me.Button147.Text = "/"
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button72.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button72.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button72.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button72.Location = New System.Drawing.Point(521, 44)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(23, 28)
        Me.Button72.TabIndex = 106
        Me.Button72.TabStop = False
        Me.Button72.Text = "A"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button146.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button146.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button146.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button146.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button146.Location = New System.Drawing.Point(475, 11)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(23, 28)
        Me.Button146.TabIndex = 103
        Me.Button146.TabStop = False
        Me.Button146.Text = "f"
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button31.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button31.Location = New System.Drawing.Point(552, 44)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(23, 28)
        Me.Button31.TabIndex = 102
        Me.Button31.TabStop = False
        Me.Button31.Text = "ä"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button145.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button145.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button145.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button145.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button145.Location = New System.Drawing.Point(288, 118)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(23, 28)
        Me.Button145.TabIndex = 105
        Me.Button145.TabStop = False
        Me.Button145.Text = "<"
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button71.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button71.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button71.Location = New System.Drawing.Point(78, 152)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(23, 28)
        Me.Button71.TabIndex = 104
        Me.Button71.TabStop = False
        Me.Button71.Text = "ç"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Me.Button144.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button144.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button144.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button144.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button144.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button144.Location = New System.Drawing.Point(168, 84)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(23, 28)
        Me.Button144.TabIndex = 81
        Me.Button144.TabStop = False
        Me.Button144.Text = "Å"
        Me.Button144.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button76.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button76.Font = New System.Drawing.Font("FS Hindi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button76.Location = New System.Drawing.Point(593, 11)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(23, 28)
        Me.Button76.TabIndex = 80
        Me.Button76.TabStop = False
        Me.Button76.Text = "²"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Me.Button143.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button143.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button143.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button143.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button143.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button143.Location = New System.Drawing.Point(168, 118)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(23, 28)
        Me.Button143.TabIndex = 83
        Me.Button143.TabStop = False
        Me.Button143.Text = "B"
        Me.Button143.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button46.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button46.Location = New System.Drawing.Point(674, 84)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(23, 28)
        Me.Button46.TabIndex = 82
        Me.Button46.TabStop = False
        Me.Button46.Text = "t"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Me.Button142.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button142.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button142.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button142.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button142.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button142.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button142.Location = New System.Drawing.Point(557, 84)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(23, 28)
        Me.Button142.TabIndex = 79
        Me.Button142.TabStop = False
        Me.Button142.Text = "?"
        Me.Button142.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Me.Button141.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button141.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button141.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button141.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button141.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button141.Location = New System.Drawing.Point(405, 152)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(23, 28)
        Me.Button141.TabIndex = 75
        Me.Button141.TabStop = False
        Me.Button141.Text = "¸"
        Me.Button141.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button69.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button69.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button69.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button69.Location = New System.Drawing.Point(808, 186)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(23, 28)
        Me.Button69.TabIndex = 78
        Me.Button69.TabStop = False
        Me.Button69.Text = "ó"
        Me.Button69.UseVisualStyleBackColor = False
        Me.Button69.Visible = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button16.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(580, 44)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(23, 28)
        Me.Button16.TabIndex = 77
        Me.Button16.TabStop = False
        Me.Button16.Text = "="
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Me.Button139.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button139.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button139.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button139.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button139.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button139.Location = New System.Drawing.Point(227, 187)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(23, 28)
        Me.Button139.TabIndex = 90
        Me.Button139.TabStop = False
        Me.Button139.Text = "ã"
        Me.Button139.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button68.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button68.Location = New System.Drawing.Point(435, 84)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(23, 28)
        Me.Button68.TabIndex = 89
        Me.Button68.TabStop = False
        Me.Button68.Text = "["
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Me.Button138.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button138.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button138.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button138.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button138.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button138.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button138.Location = New System.Drawing.Point(138, 118)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(23, 28)
        Me.Button138.TabIndex = 92
        Me.Button138.TabStop = False
        Me.Button138.Text = "ë"
        Me.Button138.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button30.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button30.Location = New System.Drawing.Point(198, 45)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(23, 28)
        Me.Button30.TabIndex = 91
        Me.Button30.TabStop = False
        Me.Button30.Text = "¿"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Me.Button137.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button137.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button137.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button137.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button137.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button137.Location = New System.Drawing.Point(739, 11)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(23, 28)
        Me.Button137.TabIndex = 88
        Me.Button137.TabStop = False
        Me.Button137.Text = "k"
        Me.Button137.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button67.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button67.Location = New System.Drawing.Point(12, 12)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(23, 28)
        Me.Button67.TabIndex = 85
        Me.Button67.TabStop = False
        Me.Button67.Text = "¬"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Me.Button136.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button136.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button136.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button136.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button136.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button136.Location = New System.Drawing.Point(775, 11)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(23, 28)
        Me.Button136.TabIndex = 84
        Me.Button136.TabStop = False
        Me.Button136.Text = "B"
        Me.Button136.UseVisualStyleBackColor = False
        Me.Button136.Visible = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button45.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button45.Location = New System.Drawing.Point(732, 118)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(23, 28)
        Me.Button45.TabIndex = 87
        Me.Button45.TabStop = False
        Me.Button45.Text = "U"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Me.Button135.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button135.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button135.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button135.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button135.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button135.Location = New System.Drawing.Point(376, 152)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(23, 28)
        Me.Button135.TabIndex = 86
        Me.Button135.TabStop = False
        Me.Button135.Text = ";"
        Me.Button135.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button66.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button66.Location = New System.Drawing.Point(492, 44)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(23, 28)
        Me.Button66.TabIndex = 111
        Me.Button66.TabStop = False
        Me.Button66.Text = " a"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Me.Button134.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button134.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button134.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button134.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button134.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button134.Location = New System.Drawing.Point(614, 118)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(23, 28)
        Me.Button134.TabIndex = 136
        Me.Button134.TabStop = False
        Me.Button134.Text = "Ì"
        Me.Button134.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button15.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.Location = New System.Drawing.Point(299, 11)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(23, 28)
        Me.Button15.TabIndex = 135
        Me.Button15.TabStop = False
        Me.Button15.Text = "-"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Me.Button133.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button133.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button133.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button133.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button133.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button133.Location = New System.Drawing.Point(781, 12)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(23, 28)
        Me.Button133.TabIndex = 138
        Me.Button133.TabStop = False
        Me.Button133.Text = "î"
        Me.Button133.UseVisualStyleBackColor = False
        Me.Button133.Visible = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button29.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button29.Location = New System.Drawing.Point(286, 44)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(23, 28)
        Me.Button29.TabIndex = 137
        Me.Button29.TabStop = False
        Me.Button29.Text = "ß"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Me.Button132.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button132.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button132.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button132.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button132.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button132.Location = New System.Drawing.Point(78, 84)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(23, 28)
        Me.Button132.TabIndex = 134
        Me.Button132.TabStop = False
        Me.Button132.Text = "b"
        Me.Button132.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button65.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button65.Location = New System.Drawing.Point(328, 11)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(23, 28)
        Me.Button65.TabIndex = 131
        Me.Button65.TabStop = False
        Me.Button65.Text = " ‘"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Me.Button131.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button131.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button131.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button131.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button131.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button131.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button131.Location = New System.Drawing.Point(287, 152)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(23, 28)
        Me.Button131.TabIndex = 130
        Me.Button131.TabStop = False
        Me.Button131.Text = "H"
        Me.Button131.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button44.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button44.Location = New System.Drawing.Point(405, 118)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(23, 28)
        Me.Button44.TabIndex = 133
        Me.Button44.TabStop = False
        Me.Button44.Text = "R"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button8.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(155, 12)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(23, 28)
        Me.Button8.TabIndex = 132
        Me.Button8.TabStop = False
        Me.Button8.Text = "-"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Me.Button129.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button129.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button129.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button129.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button129.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button129.Location = New System.Drawing.Point(198, 187)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(23, 28)
        Me.Button129.TabIndex = 145
        Me.Button129.TabStop = False
        Me.Button129.Text = "â"
        Me.Button129.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button64.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button64.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button64.Location = New System.Drawing.Point(407, 84)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(23, 28)
        Me.Button64.TabIndex = 144
        Me.Button64.TabStop = False
        Me.Button64.Text = "Â"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Me.Button128.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button128.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button128.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button128.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button128.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button128.Location = New System.Drawing.Point(108, 118)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(23, 28)
        Me.Button128.TabIndex = 147
        Me.Button128.TabStop = False
        Me.Button128.Text = "ê"
        Me.Button128.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button28.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button28.Location = New System.Drawing.Point(170, 45)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(23, 28)
        Me.Button28.TabIndex = 146
        Me.Button28.TabStop = False
        Me.Button28.Text = "¾"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Me.Button127.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button127.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button127.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button127.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button127.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button127.Location = New System.Drawing.Point(257, 187)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(293, 28)
        Me.Button127.TabIndex = 143
        Me.Button127.TabStop = False
        Me.Button127.Text = " "
        Me.Button127.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button63.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button63.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button63.Location = New System.Drawing.Point(417, 11)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(23, 28)
        Me.Button63.TabIndex = 140
        Me.Button63.TabStop = False
        Me.Button63.Text = " ª"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Me.Button126.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button126.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button126.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button126.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button126.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button126.Location = New System.Drawing.Point(668, 44)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(80, 27)
        Me.Button126.TabIndex = 139
        Me.Button126.TabStop = False
        Me.Button126.Text = "< Bksp"
        Me.Button126.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button126.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button43.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button43.Location = New System.Drawing.Point(702, 118)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(23, 28)
        Me.Button43.TabIndex = 142
        Me.Button43.TabStop = False
        Me.Button43.Text = "u"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Me.Button125.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button125.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button125.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button125.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button125.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button125.Location = New System.Drawing.Point(18, 187)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(23, 28)
        Me.Button125.TabIndex = 141
        Me.Button125.TabStop = False
        Me.Button125.Text = """"
        Me.Button125.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button62.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button62.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button62.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button62.Location = New System.Drawing.Point(463, 44)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(23, 28)
        Me.Button62.TabIndex = 118
        Me.Button62.TabStop = False
        Me.Button62.Text = "\"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Me.Button124.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button124.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button124.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button124.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button124.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button124.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button124.Location = New System.Drawing.Point(346, 118)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(23, 28)
        Me.Button124.TabIndex = 117
        Me.Button124.TabStop = False
        Me.Button124.Text = "."
        Me.Button124.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button14.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.Location = New System.Drawing.Point(779, 50)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(23, 28)
        Me.Button14.TabIndex = 120
        Me.Button14.TabStop = False
        Me.Button14.Text = " `"
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button14.Visible = False
        '
        'Button123
        '
        Me.Button123.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button123.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button123.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button123.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button123.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button123.Location = New System.Drawing.Point(109, 84)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(23, 28)
        Me.Button123.TabIndex = 119
        Me.Button123.TabStop = False
        Me.Button123.Text = "Ã"
        Me.Button123.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button27.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button27.Location = New System.Drawing.Point(257, 44)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(23, 28)
        Me.Button27.TabIndex = 116
        Me.Button27.TabStop = False
        Me.Button27.Text = "Þ"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Me.Button122.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button122.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button122.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button122.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button122.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button122.Location = New System.Drawing.Point(257, 152)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(23, 28)
        Me.Button122.TabIndex = 113
        Me.Button122.TabStop = False
        Me.Button122.Text = "Ò"
        Me.Button122.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button42.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button42.Location = New System.Drawing.Point(376, 118)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(23, 28)
        Me.Button42.TabIndex = 112
        Me.Button42.TabStop = False
        Me.Button42.Text = "r"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button7.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(126, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(23, 28)
        Me.Button7.TabIndex = 115
        Me.Button7.TabStop = False
        Me.Button7.Text = "^"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button120.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button120.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button120.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button120.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button120.Location = New System.Drawing.Point(168, 187)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(23, 28)
        Me.Button120.TabIndex = 114
        Me.Button120.TabStop = False
        Me.Button120.Text = "á"
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button61.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button61.Location = New System.Drawing.Point(615, 84)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(23, 28)
        Me.Button61.TabIndex = 127
        Me.Button61.TabStop = False
        Me.Button61.Text = "P"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button119.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button119.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button119.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button119.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button119.Location = New System.Drawing.Point(78, 118)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(23, 28)
        Me.Button119.TabIndex = 126
        Me.Button119.TabStop = False
        Me.Button119.Text = "V"
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button26.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button26.Location = New System.Drawing.Point(141, 44)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(23, 28)
        Me.Button26.TabIndex = 129
        Me.Button26.TabStop = False
        Me.Button26.Text = "½"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button118.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button118.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button118.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button118.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button118.Location = New System.Drawing.Point(288, 84)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(23, 28)
        Me.Button118.TabIndex = 128
        Me.Button118.TabStop = False
        Me.Button118.Text = "Ê"
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button60.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button60.Location = New System.Drawing.Point(533, 11)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(23, 28)
        Me.Button60.TabIndex = 125
        Me.Button60.TabStop = False
        Me.Button60.Text = "©"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button117.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button117.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button117.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button117.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button117.Location = New System.Drawing.Point(644, 84)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(23, 28)
        Me.Button117.TabIndex = 122
        Me.Button117.TabStop = False
        Me.Button117.Text = "N"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button41.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button41.Location = New System.Drawing.Point(585, 152)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(23, 28)
        Me.Button41.TabIndex = 121
        Me.Button41.TabStop = False
        Me.Button41.Text = "È"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button116.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button116.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button116.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button116.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button116.Location = New System.Drawing.Point(731, 152)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(23, 28)
        Me.Button116.TabIndex = 124
        Me.Button116.TabStop = False
        Me.Button116.Text = "Ô"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button59.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button59.Location = New System.Drawing.Point(433, 44)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(23, 28)
        Me.Button59.TabIndex = 123
        Me.Button59.TabStop = False
        Me.Button59.Text = "]"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button115.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button115.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button115.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button115.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button115.Location = New System.Drawing.Point(496, 152)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(23, 28)
        Me.Button115.TabIndex = 74
        Me.Button115.TabStop = False
        Me.Button115.Text = "#"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button13.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.Location = New System.Drawing.Point(240, 12)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(23, 28)
        Me.Button13.TabIndex = 25
        Me.Button13.TabStop = False
        Me.Button13.Text = " +"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button114.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button114.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button114.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button114.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button114.Location = New System.Drawing.Point(18, 84)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(23, 28)
        Me.Button114.TabIndex = 24
        Me.Button114.TabStop = False
        Me.Button114.Text = "v"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button25.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button25.Location = New System.Drawing.Point(639, 44)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(23, 28)
        Me.Button25.TabIndex = 27
        Me.Button25.TabStop = False
        Me.Button25.Text = "Û"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button113.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button113.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button113.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button113.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button113.Location = New System.Drawing.Point(465, 118)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(23, 28)
        Me.Button113.TabIndex = 26
        Me.Button113.TabStop = False
        Me.Button113.Text = "F"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button40.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.Location = New System.Drawing.Point(346, 152)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(23, 28)
        Me.Button40.TabIndex = 23
        Me.Button40.TabStop = False
        Me.Button40.Text = "E"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button112.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button112.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button112.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button112.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button112.Location = New System.Drawing.Point(710, 11)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(23, 28)
        Me.Button112.TabIndex = 20
        Me.Button112.TabStop = False
        Me.Button112.Text = " w"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button6.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(97, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(23, 28)
        Me.Button6.TabIndex = 19
        Me.Button6.TabStop = False
        Me.Button6.Text = "%"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button111.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button111.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button111.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button111.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button111.Location = New System.Drawing.Point(138, 187)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(23, 28)
        Me.Button111.TabIndex = 22
        Me.Button111.TabStop = False
        Me.Button111.Text = "à"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button58.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button58.Location = New System.Drawing.Point(586, 84)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(23, 28)
        Me.Button58.TabIndex = 21
        Me.Button58.TabStop = False
        Me.Button58.Text = "p"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button110.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button110.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button110.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button110.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button110.Location = New System.Drawing.Point(227, 152)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(23, 28)
        Me.Button110.TabIndex = 34
        Me.Button110.TabStop = False
        Me.Button110.Text = "C"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button24.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button24.Location = New System.Drawing.Point(113, 44)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(23, 28)
        Me.Button24.TabIndex = 33
        Me.Button24.TabStop = False
        Me.Button24.Text = "¼"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button109.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button109.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button109.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button109.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button109.Location = New System.Drawing.Point(228, 84)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(23, 28)
        Me.Button109.TabIndex = 36
        Me.Button109.TabStop = False
        Me.Button109.Text = ","
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button57.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button57.Location = New System.Drawing.Point(504, 11)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(23, 28)
        Me.Button57.TabIndex = 35
        Me.Button57.TabStop = False
        Me.Button57.Text = "¨"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button108.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button108.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button108.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button108.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button108.Location = New System.Drawing.Point(644, 186)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(23, 28)
        Me.Button108.TabIndex = 32
        Me.Button108.TabStop = False
        Me.Button108.Text = "Ü"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button39.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button39.Location = New System.Drawing.Point(556, 152)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(23, 28)
        Me.Button39.TabIndex = 29
        Me.Button39.TabStop = False
        Me.Button39.Text = "Y"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button107.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button107.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button107.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button107.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button107.Location = New System.Drawing.Point(702, 152)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(23, 28)
        Me.Button107.TabIndex = 28
        Me.Button107.TabStop = False
        Me.Button107.Text = "’"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button56.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button56.Location = New System.Drawing.Point(403, 44)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(23, 28)
        Me.Button56.TabIndex = 31
        Me.Button56.TabStop = False
        Me.Button56.Text = " z"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button106.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button106.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button106.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button106.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button106.Location = New System.Drawing.Point(317, 118)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(23, 28)
        Me.Button106.TabIndex = 30
        Me.Button106.TabStop = False
        Me.Button106.Text = "Æ"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button12.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(733, 186)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(23, 28)
        Me.Button12.TabIndex = 7
        Me.Button12.TabStop = False
        Me.Button12.Text = "_"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button105.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button105.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button105.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button105.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button105.Location = New System.Drawing.Point(48, 84)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(23, 28)
        Me.Button105.TabIndex = 6
        Me.Button105.TabStop = False
        Me.Button105.Text = "Á"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button23.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button23.Location = New System.Drawing.Point(610, 44)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(23, 28)
        Me.Button23.TabIndex = 9
        Me.Button23.TabStop = False
        Me.Button23.Text = "Ù"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button104.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button104.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button104.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button104.Location = New System.Drawing.Point(435, 118)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(23, 28)
        Me.Button104.TabIndex = 8
        Me.Button104.TabStop = False
        Me.Button104.Text = "É"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button38.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button38.Location = New System.Drawing.Point(317, 152)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(23, 28)
        Me.Button38.TabIndex = 5
        Me.Button38.TabStop = False
        Me.Button38.Text = "e"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button103.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button103.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button103.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button103.Location = New System.Drawing.Point(681, 11)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(23, 28)
        Me.Button103.TabIndex = 2
        Me.Button103.TabStop = False
        Me.Button103.Text = " q"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button5.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(68, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(23, 28)
        Me.Button5.TabIndex = 1
        Me.Button5.TabStop = False
        Me.Button5.Text = "$"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button102.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button102.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button102.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button102.Location = New System.Drawing.Point(108, 187)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(23, 28)
        Me.Button102.TabIndex = 4
        Me.Button102.TabStop = False
        Me.Button102.Text = "g"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button55.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button55.Location = New System.Drawing.Point(644, 152)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(23, 28)
        Me.Button55.TabIndex = 3
        Me.Button55.TabStop = False
        Me.Button55.Text = "O"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button101.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button101.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button101.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button101.Location = New System.Drawing.Point(198, 152)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(23, 28)
        Me.Button101.TabIndex = 16
        Me.Button101.TabStop = False
        Me.Button101.Text = "c"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button22.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button22.Location = New System.Drawing.Point(84, 44)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(23, 28)
        Me.Button22.TabIndex = 15
        Me.Button22.TabStop = False
        Me.Button22.Text = "»"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button100.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button100.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button100.Location = New System.Drawing.Point(259, 84)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(23, 28)
        Me.Button100.TabIndex = 18
        Me.Button100.TabStop = False
        Me.Button100.Text = ",s"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button54.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button54.Location = New System.Drawing.Point(387, 11)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(23, 28)
        Me.Button54.TabIndex = 17
        Me.Button54.TabStop = False
        Me.Button54.Text = "¥"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button99.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button99.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button99.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button99.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button99.Location = New System.Drawing.Point(615, 186)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(23, 28)
        Me.Button99.TabIndex = 14
        Me.Button99.TabStop = False
        Me.Button99.Text = "J"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button37.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button37.Location = New System.Drawing.Point(527, 152)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(23, 28)
        Me.Button37.TabIndex = 11
        Me.Button37.TabStop = False
        Me.Button37.Text = "y"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button98.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button98.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button98.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button98.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button98.Location = New System.Drawing.Point(673, 152)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(23, 28)
        Me.Button98.TabIndex = 10
        Me.Button98.TabStop = False
        Me.Button98.Text = "Ó"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button53.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button53.Location = New System.Drawing.Point(373, 44)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(23, 28)
        Me.Button53.TabIndex = 13
        Me.Button53.TabStop = False
        Me.Button53.Text = " Z"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button97.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button97.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button97.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button97.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button97.Location = New System.Drawing.Point(465, 152)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(23, 28)
        Me.Button97.TabIndex = 12
        Me.Button97.TabStop = False
        Me.Button97.Text = ":"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button11.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(703, 186)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(23, 28)
        Me.Button11.TabIndex = 37
        Me.Button11.TabStop = False
        Me.Button11.Text = ")"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button96.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button96.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button96.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button96.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button96.Location = New System.Drawing.Point(18, 118)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(23, 28)
        Me.Button96.TabIndex = 62
        Me.Button96.TabStop = False
        Me.Button96.Text = "Ö"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button21.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button21.Location = New System.Drawing.Point(198, 84)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(23, 28)
        Me.Button21.TabIndex = 61
        Me.Button21.TabStop = False
        Me.Button21.Text = "Ç"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button95.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button95.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button95.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button95.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button95.Location = New System.Drawing.Point(585, 118)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(23, 28)
        Me.Button95.TabIndex = 64
        Me.Button95.TabStop = False
        Me.Button95.Text = "æ"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button36.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button36.Location = New System.Drawing.Point(168, 152)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(23, 28)
        Me.Button36.TabIndex = 63
        Me.Button36.TabStop = False
        Me.Button36.Text = "Ý"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button94.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button94.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button94.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button94.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button94.Location = New System.Drawing.Point(563, 11)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(23, 28)
        Me.Button94.TabIndex = 60
        Me.Button94.TabStop = False
        Me.Button94.Text = "h"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button93.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button93.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button93.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button93.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button93.Location = New System.Drawing.Point(257, 118)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(23, 28)
        Me.Button93.TabIndex = 57
        Me.Button93.TabStop = False
        Me.Button93.Text = "ï"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button52.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button52.Location = New System.Drawing.Point(614, 152)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(23, 28)
        Me.Button52.TabIndex = 56
        Me.Button52.TabStop = False
        Me.Button52.Text = "o"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button92.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button92.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button92.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button92.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button92.Location = New System.Drawing.Point(496, 84)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(23, 28)
        Me.Button92.TabIndex = 59
        Me.Button92.TabStop = False
        Me.Button92.Text = "X"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button20.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button20.Location = New System.Drawing.Point(779, 50)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(23, 28)
        Me.Button20.TabIndex = 58
        Me.Button20.TabStop = False
        Me.Button20.Text = "¹"
        Me.Button20.UseVisualStyleBackColor = False
        Me.Button20.Visible = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button91.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button91.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button91.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button91.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button91.Location = New System.Drawing.Point(139, 84)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(23, 28)
        Me.Button91.TabIndex = 71
        Me.Button91.TabStop = False
        Me.Button91.Text = "m"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button51.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button51.Location = New System.Drawing.Point(446, 11)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(23, 28)
        Me.Button51.TabIndex = 70
        Me.Button51.TabStop = False
        Me.Button51.Text = "£"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button90.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button90.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button90.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button90.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button90.Location = New System.Drawing.Point(673, 118)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(23, 28)
        Me.Button90.TabIndex = 73
        Me.Button90.TabStop = False
        Me.Button90.Text = "|"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button35.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button35.Location = New System.Drawing.Point(703, 84)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(23, 28)
        Me.Button35.TabIndex = 72
        Me.Button35.TabStop = False
        Me.Button35.Text = "T"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button89.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button89.Location = New System.Drawing.Point(79, 187)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(23, 28)
        Me.Button89.TabIndex = 69
        Me.Button89.TabStop = False
        Me.Button89.Text = "L"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button50.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button50.Location = New System.Drawing.Point(344, 44)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(23, 28)
        Me.Button50.TabIndex = 66
        Me.Button50.TabStop = False
        Me.Button50.Text = " W"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button88.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button88.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button88.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button88.Location = New System.Drawing.Point(435, 152)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(23, 28)
        Me.Button88.TabIndex = 65
        Me.Button88.TabStop = False
        Me.Button88.Text = "j"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button10.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(212, 12)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(23, 28)
        Me.Button10.TabIndex = 68
        Me.Button10.TabStop = False
        Me.Button10.Text = "("
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button87.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button87.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button87.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button87.Location = New System.Drawing.Point(732, 84)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(23, 28)
        Me.Button87.TabIndex = 67
        Me.Button87.TabStop = False
        Me.Button87.Text = ">"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button19.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(227, 45)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(23, 28)
        Me.Button19.TabIndex = 44
        Me.Button19.TabStop = False
        Me.Button19.Text = "À"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button86.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button86.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button86.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button86.Location = New System.Drawing.Point(556, 118)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(23, 28)
        Me.Button86.TabIndex = 43
        Me.Button86.TabStop = False
        Me.Button86.Text = "å"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button34.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button34.Location = New System.Drawing.Point(138, 152)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(23, 28)
        Me.Button34.TabIndex = 46
        Me.Button34.TabStop = False
        Me.Button34.Text = "¶"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button85.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button85.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button85.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button85.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button85.Location = New System.Drawing.Point(228, 118)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(23, 28)
        Me.Button85.TabIndex = 45
        Me.Button85.TabStop = False
        Me.Button85.Text = "ì"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button3.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(315, 44)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 28)
        Me.Button3.TabIndex = 42
        Me.Button3.TabStop = False
        Me.Button3.Text = "@"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button84.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button84.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button84.Location = New System.Drawing.Point(466, 84)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(23, 28)
        Me.Button84.TabIndex = 39
        Me.Button84.TabStop = False
        Me.Button84.Text = "x"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button18.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button18.Location = New System.Drawing.Point(55, 44)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(23, 28)
        Me.Button18.TabIndex = 38
        Me.Button18.TabStop = False
        Me.Button18.Text = "·"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button83.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button83.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button83.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button83.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button83.Location = New System.Drawing.Point(674, 186)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(23, 28)
        Me.Button83.TabIndex = 41
        Me.Button83.TabStop = False
        Me.Button83.Text = "K"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button49.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button49.Location = New System.Drawing.Point(357, 11)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(23, 28)
        Me.Button49.TabIndex = 40
        Me.Button49.TabStop = False
        Me.Button49.Text = " ¡"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button82.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button82.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button82.Location = New System.Drawing.Point(48, 187)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(23, 28)
        Me.Button82.TabIndex = 53
        Me.Button82.TabStop = False
        Me.Button82.Text = "l"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button33.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button33.Location = New System.Drawing.Point(108, 152)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(23, 28)
        Me.Button33.TabIndex = 52
        Me.Button33.TabStop = False
        Me.Button33.Text = "Q"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button81.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button81.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button81.Location = New System.Drawing.Point(198, 118)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(22, 28)
        Me.Button81.TabIndex = 55
        Me.Button81.TabStop = False
        Me.Button81.Text = "M"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button9.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(183, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 28)
        Me.Button9.TabIndex = 54
        Me.Button9.TabStop = False
        Me.Button9.Text = "*"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button80.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button80.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button80.Location = New System.Drawing.Point(527, 118)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(23, 28)
        Me.Button80.TabIndex = 51
        Me.Button80.TabStop = False
        Me.Button80.Text = "}"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button17.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button17.Location = New System.Drawing.Point(48, 118)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(23, 28)
        Me.Button17.TabIndex = 48
        Me.Button17.TabStop = False
        Me.Button17.Text = "´"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button79.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button79.Location = New System.Drawing.Point(496, 118)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(23, 28)
        Me.Button79.TabIndex = 47
        Me.Button79.TabStop = False
        Me.Button79.Text = "n"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button2.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(27, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(23, 28)
        Me.Button2.TabIndex = 50
        Me.Button2.TabStop = False
        Me.Button2.Text = "!"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.SlateBlue
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumSlateBlue
        Me.Button1.Font = New System.Drawing.Font("FS Hindi", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(269, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(23, 28)
        Me.Button1.TabIndex = 49
        Me.Button1.TabStop = False
        Me.Button1.Text = " ~"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'HinKyBrd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(773, 227)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(127, 458)
        Me.MaximizeBox = False
        Me.Name = "HinKyBrd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Key Board"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
