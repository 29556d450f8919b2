' The deck screen that Know Your Future, Yes Or No, Relationship and Success Or Failure share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReadingScreen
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
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Sign = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PPisces = New System.Windows.Forms.PictureBox()
        Me.PTaurus = New System.Windows.Forms.PictureBox()
        Me.PAries = New System.Windows.Forms.PictureBox()
        Me.PGemini = New System.Windows.Forms.PictureBox()
        Me.PCancer = New System.Windows.Forms.PictureBox()
        Me.PLeo = New System.Windows.Forms.PictureBox()
        Me.PVirgo = New System.Windows.Forms.PictureBox()
        Me.PLibra = New System.Windows.Forms.PictureBox()
        Me.PScorpio = New System.Windows.Forms.PictureBox()
        Me.PSagittarius = New System.Windows.Forms.PictureBox()
        Me.PCapricorn = New System.Windows.Forms.PictureBox()
        Me.PAquarius = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Mbl = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.P52 = New System.Windows.Forms.PictureBox()
        Me.P51 = New System.Windows.Forms.PictureBox()
        Me.P50 = New System.Windows.Forms.PictureBox()
        Me.P49 = New System.Windows.Forms.PictureBox()
        Me.P48 = New System.Windows.Forms.PictureBox()
        Me.P47 = New System.Windows.Forms.PictureBox()
        Me.P46 = New System.Windows.Forms.PictureBox()
        Me.P45 = New System.Windows.Forms.PictureBox()
        Me.P44 = New System.Windows.Forms.PictureBox()
        Me.P43 = New System.Windows.Forms.PictureBox()
        Me.P42 = New System.Windows.Forms.PictureBox()
        Me.P41 = New System.Windows.Forms.PictureBox()
        Me.P40 = New System.Windows.Forms.PictureBox()
        Me.P39 = New System.Windows.Forms.PictureBox()
        Me.P38 = New System.Windows.Forms.PictureBox()
        Me.P37 = New System.Windows.Forms.PictureBox()
        Me.P36 = New System.Windows.Forms.PictureBox()
        Me.P35 = New System.Windows.Forms.PictureBox()
        Me.P34 = New System.Windows.Forms.PictureBox()
        Me.P33 = New System.Windows.Forms.PictureBox()
        Me.P32 = New System.Windows.Forms.PictureBox()
        Me.P31 = New System.Windows.Forms.PictureBox()
        Me.P30 = New System.Windows.Forms.PictureBox()
        Me.P29 = New System.Windows.Forms.PictureBox()
        Me.P28 = New System.Windows.Forms.PictureBox()
        Me.P27 = New System.Windows.Forms.PictureBox()
        Me.P26 = New System.Windows.Forms.PictureBox()
        Me.P25 = New System.Windows.Forms.PictureBox()
        Me.P24 = New System.Windows.Forms.PictureBox()
        Me.P23 = New System.Windows.Forms.PictureBox()
        Me.P22 = New System.Windows.Forms.PictureBox()
        Me.P21 = New System.Windows.Forms.PictureBox()
        Me.P20 = New System.Windows.Forms.PictureBox()
        Me.P19 = New System.Windows.Forms.PictureBox()
        Me.P18 = New System.Windows.Forms.PictureBox()
        Me.P17 = New System.Windows.Forms.PictureBox()
        Me.P16 = New System.Windows.Forms.PictureBox()
        Me.P15 = New System.Windows.Forms.PictureBox()
        Me.P14 = New System.Windows.Forms.PictureBox()
        Me.P13 = New System.Windows.Forms.PictureBox()
        Me.P1 = New System.Windows.Forms.PictureBox()
        Me.P2 = New System.Windows.Forms.PictureBox()
        Me.P3 = New System.Windows.Forms.PictureBox()
        Me.P4 = New System.Windows.Forms.PictureBox()
        Me.P5 = New System.Windows.Forms.PictureBox()
        Me.P6 = New System.Windows.Forms.PictureBox()
        Me.P7 = New System.Windows.Forms.PictureBox()
        Me.P8 = New System.Windows.Forms.PictureBox()
        Me.P9 = New System.Windows.Forms.PictureBox()
        Me.P10 = New System.Windows.Forms.PictureBox()
        Me.P11 = New System.Windows.Forms.PictureBox()
        Me.P12 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Qsn = New System.Windows.Forms.Label()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PPisces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTaurus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PGemini, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCancer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLeo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PVirgo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLibra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PScorpio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSagittarius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCapricorn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAquarius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.P52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button1.Location = New System.Drawing.Point(771, 569)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(17, 10)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Shuffle The Cards"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(59, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "0 Time"
        Me.Label1.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ProgressBar1.Location = New System.Drawing.Point(751, 560)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(17, 10)
        Me.ProgressBar1.TabIndex = 3
        Me.ProgressBar1.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(771, 560)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(17, 10)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Show Card"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Sign
        '
        Me.Sign.AutoSize = True
        Me.Sign.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Sign.Location = New System.Drawing.Point(59, 9)
        Me.Sign.Name = "Sign"
        Me.Sign.Size = New System.Drawing.Size(64, 13)
        Me.Sign.TabIndex = 7
        Me.Sign.Text = "Zodiac Sign"
        Me.Sign.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel1.Controls.Add(Me.PPisces)
        Me.Panel1.Controls.Add(Me.PTaurus)
        Me.Panel1.Controls.Add(Me.PAries)
        Me.Panel1.Controls.Add(Me.PGemini)
        Me.Panel1.Controls.Add(Me.PCancer)
        Me.Panel1.Controls.Add(Me.PLeo)
        Me.Panel1.Controls.Add(Me.PVirgo)
        Me.Panel1.Controls.Add(Me.PLibra)
        Me.Panel1.Controls.Add(Me.PScorpio)
        Me.Panel1.Controls.Add(Me.PSagittarius)
        Me.Panel1.Controls.Add(Me.PCapricorn)
        Me.Panel1.Controls.Add(Me.PAquarius)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(124, 219)
        Me.Panel1.TabIndex = 19
        '
        'PPisces
        '
        Me.PPisces.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PPisces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PPisces.Image = My.Resources.Resources._12__Pices
        Me.PPisces.Location = New System.Drawing.Point(0, 0)
        Me.PPisces.Name = "PPisces"
        Me.PPisces.Size = New System.Drawing.Size(124, 219)
        Me.PPisces.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PPisces.TabIndex = 18
        Me.PPisces.TabStop = False
        '
        'PTaurus
        '
        Me.PTaurus.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PTaurus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PTaurus.Image = My.Resources.Resources._02__Taurus
        Me.PTaurus.Location = New System.Drawing.Point(0, 0)
        Me.PTaurus.Name = "PTaurus"
        Me.PTaurus.Size = New System.Drawing.Size(124, 219)
        Me.PTaurus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PTaurus.TabIndex = 8
        Me.PTaurus.TabStop = False
        '
        'PAries
        '
        Me.PAries.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PAries.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PAries.Image = My.Resources.Resources._01__Aries
        Me.PAries.Location = New System.Drawing.Point(0, 0)
        Me.PAries.Name = "PAries"
        Me.PAries.Size = New System.Drawing.Size(124, 219)
        Me.PAries.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PAries.TabIndex = 6
        Me.PAries.TabStop = False
        '
        'PGemini
        '
        Me.PGemini.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PGemini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PGemini.Image = My.Resources.Resources._03__Gemini
        Me.PGemini.Location = New System.Drawing.Point(0, 0)
        Me.PGemini.Name = "PGemini"
        Me.PGemini.Size = New System.Drawing.Size(124, 219)
        Me.PGemini.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PGemini.TabIndex = 9
        Me.PGemini.TabStop = False
        '
        'PCancer
        '
        Me.PCancer.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PCancer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCancer.Image = My.Resources.Resources._04_Cancer
        Me.PCancer.Location = New System.Drawing.Point(0, 0)
        Me.PCancer.Name = "PCancer"
        Me.PCancer.Size = New System.Drawing.Size(124, 219)
        Me.PCancer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PCancer.TabIndex = 10
        Me.PCancer.TabStop = False
        '
        'PLeo
        '
        Me.PLeo.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PLeo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PLeo.Image = My.Resources.Resources._05__Leo1
        Me.PLeo.Location = New System.Drawing.Point(0, 0)
        Me.PLeo.Name = "PLeo"
        Me.PLeo.Size = New System.Drawing.Size(124, 219)
        Me.PLeo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PLeo.TabIndex = 11
        Me.PLeo.TabStop = False
        '
        'PVirgo
        '
        Me.PVirgo.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PVirgo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PVirgo.Image = My.Resources.Resources._06__Virgo
        Me.PVirgo.Location = New System.Drawing.Point(0, 0)
        Me.PVirgo.Name = "PVirgo"
        Me.PVirgo.Size = New System.Drawing.Size(124, 219)
        Me.PVirgo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PVirgo.TabIndex = 12
        Me.PVirgo.TabStop = False
        '
        'PLibra
        '
        Me.PLibra.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PLibra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PLibra.Image = My.Resources.Resources._07__Libra
        Me.PLibra.Location = New System.Drawing.Point(0, 0)
        Me.PLibra.Name = "PLibra"
        Me.PLibra.Size = New System.Drawing.Size(124, 219)
        Me.PLibra.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PLibra.TabIndex = 13
        Me.PLibra.TabStop = False
        '
        'PScorpio
        '
        Me.PScorpio.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PScorpio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PScorpio.Image = My.Resources.Resources._08__Scorpio
        Me.PScorpio.Location = New System.Drawing.Point(0, 0)
        Me.PScorpio.Name = "PScorpio"
        Me.PScorpio.Size = New System.Drawing.Size(124, 219)
        Me.PScorpio.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PScorpio.TabIndex = 14
        Me.PScorpio.TabStop = False
        '
        'PSagittarius
        '
        Me.PSagittarius.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PSagittarius.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PSagittarius.Image = My.Resources.Resources._09__Sagitar
        Me.PSagittarius.Location = New System.Drawing.Point(0, 0)
        Me.PSagittarius.Name = "PSagittarius"
        Me.PSagittarius.Size = New System.Drawing.Size(124, 219)
        Me.PSagittarius.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PSagittarius.TabIndex = 15
        Me.PSagittarius.TabStop = False
        '
        'PCapricorn
        '
        Me.PCapricorn.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PCapricorn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCapricorn.Image = My.Resources.Resources._10__Capricon
        Me.PCapricorn.Location = New System.Drawing.Point(0, 0)
        Me.PCapricorn.Name = "PCapricorn"
        Me.PCapricorn.Size = New System.Drawing.Size(124, 219)
        Me.PCapricorn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PCapricorn.TabIndex = 16
        Me.PCapricorn.TabStop = False
        '
        'PAquarius
        '
        Me.PAquarius.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PAquarius.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PAquarius.Image = My.Resources.Resources._11__Aquarius
        Me.PAquarius.Location = New System.Drawing.Point(0, 0)
        Me.PAquarius.Name = "PAquarius"
        Me.PAquarius.Size = New System.Drawing.Size(124, 219)
        Me.PAquarius.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PAquarius.TabIndex = 17
        Me.PAquarius.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(605, 14)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(26, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(567, 462)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'Mbl
        '
        Me.Mbl.AutoSize = True
        Me.Mbl.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Mbl.Location = New System.Drawing.Point(59, 9)
        Me.Mbl.Name = "Mbl"
        Me.Mbl.Size = New System.Drawing.Size(52, 13)
        Me.Mbl.TabIndex = 27
        Me.Mbl.Text = "MobileNo"
        Me.Mbl.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 45)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Click On The Deck To Shuffle"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer1.Size = New System.Drawing.Size(804, 578)
        Me.SplitContainer1.SplitterDistance = 153
        Me.SplitContainer1.TabIndex = 29
        Me.SplitContainer1.TabStop = False
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.SplitContainer6)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer3.Size = New System.Drawing.Size(153, 578)
        Me.SplitContainer3.SplitterDistance = 45
        Me.SplitContainer3.TabIndex = 0
        Me.SplitContainer3.TabStop = False
        '
        'SplitContainer6
        '
        Me.SplitContainer6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.IsSplitterFixed = True
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer6.Panel2.Controls.Add(Me.Sign)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Mbl)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer6.Size = New System.Drawing.Size(153, 45)
        Me.SplitContainer6.SplitterDistance = 25
        Me.SplitContainer6.TabIndex = 0
        Me.SplitContainer6.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 45)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Shuffling...."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.IsSplitterFixed = True
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer5.Size = New System.Drawing.Size(153, 529)
        Me.SplitContainer5.SplitterDistance = 25
        Me.SplitContainer5.TabIndex = 0
        Me.SplitContainer5.TabStop = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(32)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer7)
        Me.SplitContainer2.Size = New System.Drawing.Size(124, 529)
        Me.SplitContainer2.SplitterDistance = 219
        Me.SplitContainer2.TabIndex = 0
        Me.SplitContainer2.TabStop = False
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.IsSplitterFixed = True
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.SplitContainer10)
        Me.SplitContainer7.Size = New System.Drawing.Size(124, 306)
        Me.SplitContainer7.SplitterDistance = 218
        Me.SplitContainer7.TabIndex = 5
        Me.SplitContainer7.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Panel2.Controls.Add(Me.P52)
        Me.Panel2.Controls.Add(Me.P51)
        Me.Panel2.Controls.Add(Me.P50)
        Me.Panel2.Controls.Add(Me.P49)
        Me.Panel2.Controls.Add(Me.P48)
        Me.Panel2.Controls.Add(Me.P47)
        Me.Panel2.Controls.Add(Me.P46)
        Me.Panel2.Controls.Add(Me.P45)
        Me.Panel2.Controls.Add(Me.P44)
        Me.Panel2.Controls.Add(Me.P43)
        Me.Panel2.Controls.Add(Me.P42)
        Me.Panel2.Controls.Add(Me.P41)
        Me.Panel2.Controls.Add(Me.P40)
        Me.Panel2.Controls.Add(Me.P39)
        Me.Panel2.Controls.Add(Me.P38)
        Me.Panel2.Controls.Add(Me.P37)
        Me.Panel2.Controls.Add(Me.P36)
        Me.Panel2.Controls.Add(Me.P35)
        Me.Panel2.Controls.Add(Me.P34)
        Me.Panel2.Controls.Add(Me.P33)
        Me.Panel2.Controls.Add(Me.P32)
        Me.Panel2.Controls.Add(Me.P31)
        Me.Panel2.Controls.Add(Me.P30)
        Me.Panel2.Controls.Add(Me.P29)
        Me.Panel2.Controls.Add(Me.P28)
        Me.Panel2.Controls.Add(Me.P27)
        Me.Panel2.Controls.Add(Me.P26)
        Me.Panel2.Controls.Add(Me.P25)
        Me.Panel2.Controls.Add(Me.P24)
        Me.Panel2.Controls.Add(Me.P23)
        Me.Panel2.Controls.Add(Me.P22)
        Me.Panel2.Controls.Add(Me.P21)
        Me.Panel2.Controls.Add(Me.P20)
        Me.Panel2.Controls.Add(Me.P19)
        Me.Panel2.Controls.Add(Me.P18)
        Me.Panel2.Controls.Add(Me.P17)
        Me.Panel2.Controls.Add(Me.P16)
        Me.Panel2.Controls.Add(Me.P15)
        Me.Panel2.Controls.Add(Me.P14)
        Me.Panel2.Controls.Add(Me.P13)
        Me.Panel2.Controls.Add(Me.P1)
        Me.Panel2.Controls.Add(Me.P2)
        Me.Panel2.Controls.Add(Me.P3)
        Me.Panel2.Controls.Add(Me.P4)
        Me.Panel2.Controls.Add(Me.P5)
        Me.Panel2.Controls.Add(Me.P6)
        Me.Panel2.Controls.Add(Me.P7)
        Me.Panel2.Controls.Add(Me.P8)
        Me.Panel2.Controls.Add(Me.P9)
        Me.Panel2.Controls.Add(Me.P10)
        Me.Panel2.Controls.Add(Me.P11)
        Me.Panel2.Controls.Add(Me.P12)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(124, 218)
        Me.Panel2.TabIndex = 26
        Me.Panel2.Visible = False
        '
        'P52
        '
        Me.P52.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P52.Image = My.Resources.Resources.C10
        Me.P52.Location = New System.Drawing.Point(0, 0)
        Me.P52.Name = "P52"
        Me.P52.Size = New System.Drawing.Size(124, 218)
        Me.P52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P52.TabIndex = 58
        Me.P52.TabStop = False
        '
        'P51
        '
        Me.P51.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P51.Image = My.Resources.Resources.C9
        Me.P51.Location = New System.Drawing.Point(0, 0)
        Me.P51.Name = "P51"
        Me.P51.Size = New System.Drawing.Size(124, 218)
        Me.P51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P51.TabIndex = 57
        Me.P51.TabStop = False
        '
        'P50
        '
        Me.P50.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P50.Image = My.Resources.Resources.C8
        Me.P50.Location = New System.Drawing.Point(0, 0)
        Me.P50.Name = "P50"
        Me.P50.Size = New System.Drawing.Size(124, 218)
        Me.P50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P50.TabIndex = 56
        Me.P50.TabStop = False
        '
        'P49
        '
        Me.P49.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P49.Image = My.Resources.Resources.C7
        Me.P49.Location = New System.Drawing.Point(0, 0)
        Me.P49.Name = "P49"
        Me.P49.Size = New System.Drawing.Size(124, 218)
        Me.P49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P49.TabIndex = 55
        Me.P49.TabStop = False
        '
        'P48
        '
        Me.P48.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P48.Image = My.Resources.Resources._6c
        Me.P48.Location = New System.Drawing.Point(0, 0)
        Me.P48.Name = "P48"
        Me.P48.Size = New System.Drawing.Size(124, 218)
        Me.P48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P48.TabIndex = 54
        Me.P48.TabStop = False
        '
        'P47
        '
        Me.P47.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P47.Image = My.Resources.Resources.C5
        Me.P47.Location = New System.Drawing.Point(0, 0)
        Me.P47.Name = "P47"
        Me.P47.Size = New System.Drawing.Size(124, 218)
        Me.P47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P47.TabIndex = 53
        Me.P47.TabStop = False
        '
        'P46
        '
        Me.P46.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P46.Image = My.Resources.Resources.C4
        Me.P46.Location = New System.Drawing.Point(0, 0)
        Me.P46.Name = "P46"
        Me.P46.Size = New System.Drawing.Size(124, 218)
        Me.P46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P46.TabIndex = 52
        Me.P46.TabStop = False
        '
        'P45
        '
        Me.P45.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P45.Image = My.Resources.Resources.C3
        Me.P45.Location = New System.Drawing.Point(0, 0)
        Me.P45.Name = "P45"
        Me.P45.Size = New System.Drawing.Size(124, 218)
        Me.P45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P45.TabIndex = 51
        Me.P45.TabStop = False
        '
        'P44
        '
        Me.P44.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P44.Image = My.Resources.Resources.C2
        Me.P44.Location = New System.Drawing.Point(0, 0)
        Me.P44.Name = "P44"
        Me.P44.Size = New System.Drawing.Size(124, 218)
        Me.P44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P44.TabIndex = 50
        Me.P44.TabStop = False
        '
        'P43
        '
        Me.P43.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P43.Image = My.Resources.Resources.C1
        Me.P43.Location = New System.Drawing.Point(0, 0)
        Me.P43.Name = "P43"
        Me.P43.Size = New System.Drawing.Size(124, 218)
        Me.P43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P43.TabIndex = 49
        Me.P43.TabStop = False
        '
        'P42
        '
        Me.P42.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P42.Image = My.Resources.Resources.C12
        Me.P42.Location = New System.Drawing.Point(0, 0)
        Me.P42.Name = "P42"
        Me.P42.Size = New System.Drawing.Size(124, 218)
        Me.P42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P42.TabIndex = 48
        Me.P42.TabStop = False
        '
        'P41
        '
        Me.P41.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P41.Image = My.Resources.Resources.C13
        Me.P41.Location = New System.Drawing.Point(0, 0)
        Me.P41.Name = "P41"
        Me.P41.Size = New System.Drawing.Size(124, 218)
        Me.P41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P41.TabIndex = 47
        Me.P41.TabStop = False
        '
        'P40
        '
        Me.P40.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P40.Image = My.Resources.Resources.C11
        Me.P40.Location = New System.Drawing.Point(0, 0)
        Me.P40.Name = "P40"
        Me.P40.Size = New System.Drawing.Size(124, 218)
        Me.P40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P40.TabIndex = 46
        Me.P40.TabStop = False
        '
        'P39
        '
        Me.P39.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P39.Image = My.Resources.Resources.S10
        Me.P39.Location = New System.Drawing.Point(0, 0)
        Me.P39.Name = "P39"
        Me.P39.Size = New System.Drawing.Size(124, 218)
        Me.P39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P39.TabIndex = 45
        Me.P39.TabStop = False
        '
        'P38
        '
        Me.P38.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P38.Image = My.Resources.Resources.S9
        Me.P38.Location = New System.Drawing.Point(0, 0)
        Me.P38.Name = "P38"
        Me.P38.Size = New System.Drawing.Size(124, 218)
        Me.P38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P38.TabIndex = 44
        Me.P38.TabStop = False
        '
        'P37
        '
        Me.P37.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P37.Image = My.Resources.Resources.S8
        Me.P37.Location = New System.Drawing.Point(0, 0)
        Me.P37.Name = "P37"
        Me.P37.Size = New System.Drawing.Size(124, 218)
        Me.P37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P37.TabIndex = 43
        Me.P37.TabStop = False
        '
        'P36
        '
        Me.P36.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P36.Image = My.Resources.Resources.S7
        Me.P36.Location = New System.Drawing.Point(0, 0)
        Me.P36.Name = "P36"
        Me.P36.Size = New System.Drawing.Size(124, 218)
        Me.P36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P36.TabIndex = 42
        Me.P36.TabStop = False
        '
        'P35
        '
        Me.P35.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P35.Image = My.Resources.Resources.S6
        Me.P35.Location = New System.Drawing.Point(0, 0)
        Me.P35.Name = "P35"
        Me.P35.Size = New System.Drawing.Size(124, 218)
        Me.P35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P35.TabIndex = 41
        Me.P35.TabStop = False
        '
        'P34
        '
        Me.P34.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P34.Image = My.Resources.Resources.S5
        Me.P34.Location = New System.Drawing.Point(0, 0)
        Me.P34.Name = "P34"
        Me.P34.Size = New System.Drawing.Size(124, 218)
        Me.P34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P34.TabIndex = 40
        Me.P34.TabStop = False
        '
        'P33
        '
        Me.P33.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P33.Image = My.Resources.Resources.S4
        Me.P33.Location = New System.Drawing.Point(0, 0)
        Me.P33.Name = "P33"
        Me.P33.Size = New System.Drawing.Size(124, 218)
        Me.P33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P33.TabIndex = 39
        Me.P33.TabStop = False
        '
        'P32
        '
        Me.P32.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P32.Image = My.Resources.Resources.S3
        Me.P32.Location = New System.Drawing.Point(0, 0)
        Me.P32.Name = "P32"
        Me.P32.Size = New System.Drawing.Size(124, 218)
        Me.P32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P32.TabIndex = 38
        Me.P32.TabStop = False
        '
        'P31
        '
        Me.P31.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P31.Image = My.Resources.Resources.S2
        Me.P31.Location = New System.Drawing.Point(0, 0)
        Me.P31.Name = "P31"
        Me.P31.Size = New System.Drawing.Size(124, 218)
        Me.P31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P31.TabIndex = 37
        Me.P31.TabStop = False
        '
        'P30
        '
        Me.P30.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P30.Image = My.Resources.Resources.S1
        Me.P30.Location = New System.Drawing.Point(0, 0)
        Me.P30.Name = "P30"
        Me.P30.Size = New System.Drawing.Size(124, 218)
        Me.P30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P30.TabIndex = 36
        Me.P30.TabStop = False
        '
        'P29
        '
        Me.P29.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P29.Image = My.Resources.Resources.S12
        Me.P29.Location = New System.Drawing.Point(0, 0)
        Me.P29.Name = "P29"
        Me.P29.Size = New System.Drawing.Size(124, 218)
        Me.P29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P29.TabIndex = 35
        Me.P29.TabStop = False
        '
        'P28
        '
        Me.P28.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P28.Image = My.Resources.Resources.S13
        Me.P28.Location = New System.Drawing.Point(0, 0)
        Me.P28.Name = "P28"
        Me.P28.Size = New System.Drawing.Size(124, 218)
        Me.P28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P28.TabIndex = 34
        Me.P28.TabStop = False
        '
        'P27
        '
        Me.P27.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P27.Image = My.Resources.Resources.S11
        Me.P27.Location = New System.Drawing.Point(0, 0)
        Me.P27.Name = "P27"
        Me.P27.Size = New System.Drawing.Size(124, 218)
        Me.P27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P27.TabIndex = 33
        Me.P27.TabStop = False
        '
        'P26
        '
        Me.P26.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P26.Image = My.Resources.Resources.D10
        Me.P26.Location = New System.Drawing.Point(0, 0)
        Me.P26.Name = "P26"
        Me.P26.Size = New System.Drawing.Size(124, 218)
        Me.P26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P26.TabIndex = 32
        Me.P26.TabStop = False
        '
        'P25
        '
        Me.P25.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P25.Image = My.Resources.Resources.D9
        Me.P25.Location = New System.Drawing.Point(0, 0)
        Me.P25.Name = "P25"
        Me.P25.Size = New System.Drawing.Size(124, 218)
        Me.P25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P25.TabIndex = 31
        Me.P25.TabStop = False
        '
        'P24
        '
        Me.P24.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P24.Image = My.Resources.Resources.D8
        Me.P24.Location = New System.Drawing.Point(0, 0)
        Me.P24.Name = "P24"
        Me.P24.Size = New System.Drawing.Size(124, 218)
        Me.P24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P24.TabIndex = 30
        Me.P24.TabStop = False
        '
        'P23
        '
        Me.P23.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P23.Image = My.Resources.Resources.D7
        Me.P23.Location = New System.Drawing.Point(0, 0)
        Me.P23.Name = "P23"
        Me.P23.Size = New System.Drawing.Size(124, 218)
        Me.P23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P23.TabIndex = 29
        Me.P23.TabStop = False
        '
        'P22
        '
        Me.P22.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P22.Image = My.Resources.Resources.D6
        Me.P22.Location = New System.Drawing.Point(0, 0)
        Me.P22.Name = "P22"
        Me.P22.Size = New System.Drawing.Size(124, 218)
        Me.P22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P22.TabIndex = 28
        Me.P22.TabStop = False
        '
        'P21
        '
        Me.P21.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P21.Image = My.Resources.Resources.D5
        Me.P21.Location = New System.Drawing.Point(0, 0)
        Me.P21.Name = "P21"
        Me.P21.Size = New System.Drawing.Size(124, 218)
        Me.P21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P21.TabIndex = 27
        Me.P21.TabStop = False
        '
        'P20
        '
        Me.P20.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P20.Image = My.Resources.Resources.D4
        Me.P20.Location = New System.Drawing.Point(0, 0)
        Me.P20.Name = "P20"
        Me.P20.Size = New System.Drawing.Size(124, 218)
        Me.P20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P20.TabIndex = 26
        Me.P20.TabStop = False
        '
        'P19
        '
        Me.P19.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P19.Image = My.Resources.Resources.D3
        Me.P19.Location = New System.Drawing.Point(0, 0)
        Me.P19.Name = "P19"
        Me.P19.Size = New System.Drawing.Size(124, 218)
        Me.P19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P19.TabIndex = 25
        Me.P19.TabStop = False
        '
        'P18
        '
        Me.P18.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P18.Image = My.Resources.Resources.D2
        Me.P18.Location = New System.Drawing.Point(0, 0)
        Me.P18.Name = "P18"
        Me.P18.Size = New System.Drawing.Size(124, 218)
        Me.P18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P18.TabIndex = 24
        Me.P18.TabStop = False
        '
        'P17
        '
        Me.P17.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P17.Image = My.Resources.Resources.D1
        Me.P17.Location = New System.Drawing.Point(0, 0)
        Me.P17.Name = "P17"
        Me.P17.Size = New System.Drawing.Size(124, 218)
        Me.P17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P17.TabIndex = 23
        Me.P17.TabStop = False
        '
        'P16
        '
        Me.P16.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P16.Image = My.Resources.Resources.D12
        Me.P16.Location = New System.Drawing.Point(0, 0)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(124, 218)
        Me.P16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P16.TabIndex = 22
        Me.P16.TabStop = False
        '
        'P15
        '
        Me.P15.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P15.Image = My.Resources.Resources.D13
        Me.P15.Location = New System.Drawing.Point(0, 0)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(124, 218)
        Me.P15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P15.TabIndex = 21
        Me.P15.TabStop = False
        '
        'P14
        '
        Me.P14.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P14.Image = My.Resources.Resources.D11
        Me.P14.Location = New System.Drawing.Point(0, 0)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(124, 218)
        Me.P14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P14.TabIndex = 20
        Me.P14.TabStop = False
        '
        'P13
        '
        Me.P13.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P13.Image = My.Resources.Resources._10
        Me.P13.Location = New System.Drawing.Point(0, 0)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(124, 218)
        Me.P13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P13.TabIndex = 19
        Me.P13.TabStop = False
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P1.Image = My.Resources.Resources._11
        Me.P1.Location = New System.Drawing.Point(0, 0)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(124, 218)
        Me.P1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P1.TabIndex = 18
        Me.P1.TabStop = False
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P2.Image = My.Resources.Resources._13
        Me.P2.Location = New System.Drawing.Point(0, 0)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(124, 218)
        Me.P2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P2.TabIndex = 8
        Me.P2.TabStop = False
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P3.Image = My.Resources.Resources._12
        Me.P3.Location = New System.Drawing.Point(0, 0)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(124, 218)
        Me.P3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P3.TabIndex = 6
        Me.P3.TabStop = False
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P4.Image = My.Resources.Resources._1
        Me.P4.Location = New System.Drawing.Point(0, 0)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(124, 218)
        Me.P4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P4.TabIndex = 9
        Me.P4.TabStop = False
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P5.Image = My.Resources.Resources._2
        Me.P5.Location = New System.Drawing.Point(0, 0)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(124, 218)
        Me.P5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P5.TabIndex = 10
        Me.P5.TabStop = False
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P6.Image = My.Resources.Resources._3
        Me.P6.Location = New System.Drawing.Point(0, 0)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(124, 218)
        Me.P6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P6.TabIndex = 11
        Me.P6.TabStop = False
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P7.Image = My.Resources.Resources._4
        Me.P7.Location = New System.Drawing.Point(0, 0)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(124, 218)
        Me.P7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P7.TabIndex = 12
        Me.P7.TabStop = False
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P8.Image = My.Resources.Resources._5
        Me.P8.Location = New System.Drawing.Point(0, 0)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(124, 218)
        Me.P8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P8.TabIndex = 13
        Me.P8.TabStop = False
        '
        'P9
        '
        Me.P9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P9.Image = My.Resources.Resources._6
        Me.P9.Location = New System.Drawing.Point(0, 0)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(124, 218)
        Me.P9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P9.TabIndex = 14
        Me.P9.TabStop = False
        '
        'P10
        '
        Me.P10.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P10.Image = My.Resources.Resources._7
        Me.P10.Location = New System.Drawing.Point(0, 0)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(124, 218)
        Me.P10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P10.TabIndex = 15
        Me.P10.TabStop = False
        '
        'P11
        '
        Me.P11.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P11.Image = My.Resources.Resources._8
        Me.P11.Location = New System.Drawing.Point(0, 0)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(124, 218)
        Me.P11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P11.TabIndex = 16
        Me.P11.TabStop = False
        '
        'P12
        '
        Me.P12.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.P12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P12.Image = My.Resources.Resources._9
        Me.P12.Location = New System.Drawing.Point(0, 0)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(124, 218)
        Me.P12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P12.TabIndex = 17
        Me.P12.TabStop = False
        '
        'SplitContainer10
        '
        Me.SplitContainer10.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer10.IsSplitterFixed = True
        Me.SplitContainer10.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer10.Name = "SplitContainer10"
        Me.SplitContainer10.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer10.Panel2
        '
        Me.SplitContainer10.Panel2.Controls.Add(Me.LinkLabel1)
        Me.SplitContainer10.Size = New System.Drawing.Size(124, 84)
        Me.SplitContainer10.SplitterDistance = 44
        Me.SplitContainer10.TabIndex = 3
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Green
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Maroon
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(102, 16)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "<< Main Menu"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.SplitContainer9)
        Me.SplitContainer4.Panel1.Controls.Add(Me.ComboBox1)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer8)
        Me.SplitContainer4.Size = New System.Drawing.Size(647, 578)
        Me.SplitContainer4.SplitterDistance = 112
        Me.SplitContainer4.TabIndex = 27
        Me.SplitContainer4.TabStop = False
        '
        'SplitContainer9
        '
        Me.SplitContainer9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.IsSplitterFixed = True
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.Label3)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.Qsn)
        Me.SplitContainer9.Size = New System.Drawing.Size(647, 112)
        Me.SplitContainer9.SplitterDistance = 71
        Me.SplitContainer9.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 112)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Question"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'Qsn
        '
        Me.Qsn.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Qsn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Qsn.Font = New System.Drawing.Font("Nina", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qsn.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Qsn.Location = New System.Drawing.Point(0, 0)
        Me.Qsn.Name = "Qsn"
        Me.Qsn.Size = New System.Drawing.Size(572, 112)
        Me.Qsn.TabIndex = 26
        Me.Qsn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Qsn.Visible = False
        '
        'SplitContainer8
        '
        Me.SplitContainer8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.IsSplitterFixed = True
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.Label7)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.RichTextBox1)
        Me.SplitContainer8.Size = New System.Drawing.Size(647, 462)
        Me.SplitContainer8.SplitterDistance = 76
        Me.SplitContainer8.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 18)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Answer  "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Visible = False
        '
        'ReadingScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ReadingScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        CType(Me.PPisces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTaurus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PGemini, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCancer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLeo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PVirgo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLibra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PScorpio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSagittarius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCapricorn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAquarius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.Panel2.PerformLayout()
        Me.SplitContainer6.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.P52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        Me.SplitContainer10.Panel2.PerformLayout()
        Me.SplitContainer10.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        Me.SplitContainer9.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PAries As System.Windows.Forms.PictureBox
    Friend WithEvents Sign As System.Windows.Forms.Label
    Friend WithEvents PTaurus As System.Windows.Forms.PictureBox
    Friend WithEvents PGemini As System.Windows.Forms.PictureBox
    Friend WithEvents PCancer As System.Windows.Forms.PictureBox
    Friend WithEvents PLeo As System.Windows.Forms.PictureBox
    Friend WithEvents PVirgo As System.Windows.Forms.PictureBox
    Friend WithEvents PLibra As System.Windows.Forms.PictureBox
    Friend WithEvents PScorpio As System.Windows.Forms.PictureBox
    Friend WithEvents PSagittarius As System.Windows.Forms.PictureBox
    Friend WithEvents PCapricorn As System.Windows.Forms.PictureBox
    Friend WithEvents PAquarius As System.Windows.Forms.PictureBox
    Friend WithEvents PPisces As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Mbl As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents P52 As System.Windows.Forms.PictureBox
    Friend WithEvents P51 As System.Windows.Forms.PictureBox
    Friend WithEvents P50 As System.Windows.Forms.PictureBox
    Friend WithEvents P49 As System.Windows.Forms.PictureBox
    Friend WithEvents P48 As System.Windows.Forms.PictureBox
    Friend WithEvents P47 As System.Windows.Forms.PictureBox
    Friend WithEvents P46 As System.Windows.Forms.PictureBox
    Friend WithEvents P45 As System.Windows.Forms.PictureBox
    Friend WithEvents P44 As System.Windows.Forms.PictureBox
    Friend WithEvents P43 As System.Windows.Forms.PictureBox
    Friend WithEvents P42 As System.Windows.Forms.PictureBox
    Friend WithEvents P41 As System.Windows.Forms.PictureBox
    Friend WithEvents P40 As System.Windows.Forms.PictureBox
    Friend WithEvents P39 As System.Windows.Forms.PictureBox
    Friend WithEvents P38 As System.Windows.Forms.PictureBox
    Friend WithEvents P37 As System.Windows.Forms.PictureBox
    Friend WithEvents P36 As System.Windows.Forms.PictureBox
    Friend WithEvents P35 As System.Windows.Forms.PictureBox
    Friend WithEvents P34 As System.Windows.Forms.PictureBox
    Friend WithEvents P33 As System.Windows.Forms.PictureBox
    Friend WithEvents P32 As System.Windows.Forms.PictureBox
    Friend WithEvents P31 As System.Windows.Forms.PictureBox
    Friend WithEvents P30 As System.Windows.Forms.PictureBox
    Friend WithEvents P29 As System.Windows.Forms.PictureBox
    Friend WithEvents P28 As System.Windows.Forms.PictureBox
    Friend WithEvents P27 As System.Windows.Forms.PictureBox
    Friend WithEvents P26 As System.Windows.Forms.PictureBox
    Friend WithEvents P25 As System.Windows.Forms.PictureBox
    Friend WithEvents P24 As System.Windows.Forms.PictureBox
    Friend WithEvents P23 As System.Windows.Forms.PictureBox
    Friend WithEvents P22 As System.Windows.Forms.PictureBox
    Friend WithEvents P21 As System.Windows.Forms.PictureBox
    Friend WithEvents P20 As System.Windows.Forms.PictureBox
    Friend WithEvents P19 As System.Windows.Forms.PictureBox
    Friend WithEvents P18 As System.Windows.Forms.PictureBox
    Friend WithEvents P17 As System.Windows.Forms.PictureBox
    Friend WithEvents P16 As System.Windows.Forms.PictureBox
    Friend WithEvents P15 As System.Windows.Forms.PictureBox
    Friend WithEvents P14 As System.Windows.Forms.PictureBox
    Friend WithEvents P13 As System.Windows.Forms.PictureBox
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents P6 As System.Windows.Forms.PictureBox
    Friend WithEvents P7 As System.Windows.Forms.PictureBox
    Friend WithEvents P8 As System.Windows.Forms.PictureBox
    Friend WithEvents P9 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P11 As System.Windows.Forms.PictureBox
    Friend WithEvents P12 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Qsn As System.Windows.Forms.Label
    Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
