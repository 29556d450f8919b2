Partial Class Mdi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mdi))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimingOfEventsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YesOrNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YourDietyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemedyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FavorableMonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FavourableWeekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FavouToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FavorableNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FavorableColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelationshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuccessOrFailureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HindiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuestionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.q1 = New System.Windows.Forms.ToolStripMenuItem
        Me.q2 = New System.Windows.Forms.ToolStripMenuItem
        Me.q3 = New System.Windows.Forms.ToolStripMenuItem
        Me.q4 = New System.Windows.Forms.ToolStripMenuItem
        Me.q5 = New System.Windows.Forms.ToolStripMenuItem
        Me.q6 = New System.Windows.Forms.ToolStripMenuItem
        Me.q7 = New System.Windows.Forms.ToolStripMenuItem
        Me.q8 = New System.Windows.Forms.ToolStripMenuItem
        Me.q9 = New System.Windows.Forms.ToolStripMenuItem
        Me.q10 = New System.Windows.Forms.ToolStripMenuItem
        Me.q11 = New System.Windows.Forms.ToolStripMenuItem
        Me.q12 = New System.Windows.Forms.ToolStripMenuItem
        Me.QuestionsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.y1 = New System.Windows.Forms.ToolStripMenuItem
        Me.y2 = New System.Windows.Forms.ToolStripMenuItem
        Me.y3 = New System.Windows.Forms.ToolStripMenuItem
        Me.y4 = New System.Windows.Forms.ToolStripMenuItem
        Me.y5 = New System.Windows.Forms.ToolStripMenuItem
        Me.y6 = New System.Windows.Forms.ToolStripMenuItem
        Me.y7 = New System.Windows.Forms.ToolStripMenuItem
        Me.y8 = New System.Windows.Forms.ToolStripMenuItem
        Me.y9 = New System.Windows.Forms.ToolStripMenuItem
        Me.y10 = New System.Windows.Forms.ToolStripMenuItem
        Me.y11 = New System.Windows.Forms.ToolStripMenuItem
        Me.y12 = New System.Windows.Forms.ToolStripMenuItem
        Me.y13 = New System.Windows.Forms.ToolStripMenuItem
        Me.RelationWithToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.QsnMenuTool = New System.Windows.Forms.ToolStripMenuItem
        Me.QOtr = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtd = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Nme = New System.Windows.Forms.Label
        Me.Mbl = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Eng = New System.Windows.Forms.RadioButton
        Me.Hin = New System.Windows.Forms.RadioButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.QuestionsToolStripMenuItem, Me.QuestionsToolStripMenuItem2, Me.RelationWithToolStripMenuItem, Me.QsnMenuTool, Me.AboutUsToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(632, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.PrintToolStripMenuItem, Me.CarToolStripMenuItem, Me.TimingOfEventsToolStripMenuItem, Me.YesOrNoToolStripMenuItem, Me.YourDietyToolStripMenuItem, Me.RemedyToolStripMenuItem, Me.FavorableMonthToolStripMenuItem, Me.FavourableWeekToolStripMenuItem, Me.FavouToolStripMenuItem, Me.FavorableNumberToolStripMenuItem, Me.FavorableColorsToolStripMenuItem, Me.RelationshipToolStripMenuItem, Me.SuccessOrFailureToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'CarToolStripMenuItem
        '
        Me.CarToolStripMenuItem.Name = "CarToolStripMenuItem"
        Me.CarToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CarToolStripMenuItem.Text = "Know Your Future"
        '
        'TimingOfEventsToolStripMenuItem
        '
        Me.TimingOfEventsToolStripMenuItem.Name = "TimingOfEventsToolStripMenuItem"
        Me.TimingOfEventsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.TimingOfEventsToolStripMenuItem.Text = "Timing Of Events"
        Me.TimingOfEventsToolStripMenuItem.Visible = False
        '
        'YesOrNoToolStripMenuItem
        '
        Me.YesOrNoToolStripMenuItem.Name = "YesOrNoToolStripMenuItem"
        Me.YesOrNoToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.YesOrNoToolStripMenuItem.Text = "Yes Or No"
        '
        'YourDietyToolStripMenuItem
        '
        Me.YourDietyToolStripMenuItem.Name = "YourDietyToolStripMenuItem"
        Me.YourDietyToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.YourDietyToolStripMenuItem.Text = "Your Diety"
        '
        'RemedyToolStripMenuItem
        '
        Me.RemedyToolStripMenuItem.Name = "RemedyToolStripMenuItem"
        Me.RemedyToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.RemedyToolStripMenuItem.Text = "Remedy"
        '
        'FavorableMonthToolStripMenuItem
        '
        Me.FavorableMonthToolStripMenuItem.Name = "FavorableMonthToolStripMenuItem"
        Me.FavorableMonthToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FavorableMonthToolStripMenuItem.Text = "Favorable Month"
        '
        'FavourableWeekToolStripMenuItem
        '
        Me.FavourableWeekToolStripMenuItem.Name = "FavourableWeekToolStripMenuItem"
        Me.FavourableWeekToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FavourableWeekToolStripMenuItem.Text = "Favorable Week"
        '
        'FavouToolStripMenuItem
        '
        Me.FavouToolStripMenuItem.Name = "FavouToolStripMenuItem"
        Me.FavouToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FavouToolStripMenuItem.Text = "Favorable Day"
        '
        'FavorableNumberToolStripMenuItem
        '
        Me.FavorableNumberToolStripMenuItem.Name = "FavorableNumberToolStripMenuItem"
        Me.FavorableNumberToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FavorableNumberToolStripMenuItem.Text = "Favorable Number"
        '
        'FavorableColorsToolStripMenuItem
        '
        Me.FavorableColorsToolStripMenuItem.Name = "FavorableColorsToolStripMenuItem"
        Me.FavorableColorsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.FavorableColorsToolStripMenuItem.Text = "Favorable Colors"
        '
        'RelationshipToolStripMenuItem
        '
        Me.RelationshipToolStripMenuItem.Name = "RelationshipToolStripMenuItem"
        Me.RelationshipToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.RelationshipToolStripMenuItem.Text = "Relationship"
        '
        'SuccessOrFailureToolStripMenuItem
        '
        Me.SuccessOrFailureToolStripMenuItem.Name = "SuccessOrFailureToolStripMenuItem"
        Me.SuccessOrFailureToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SuccessOrFailureToolStripMenuItem.Text = "Success Or Failure"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.HindiToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.LanguageToolStripMenuItem.Text = "Language"
        Me.LanguageToolStripMenuItem.Visible = False
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Checked = True
        Me.EnglishToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'HindiToolStripMenuItem
        '
        Me.HindiToolStripMenuItem.Name = "HindiToolStripMenuItem"
        Me.HindiToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.HindiToolStripMenuItem.Text = "Hindi"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'QuestionsToolStripMenuItem
        '
        Me.QuestionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.q1, Me.q2, Me.q3, Me.q4, Me.q5, Me.q6, Me.q7, Me.q8, Me.q9, Me.q10, Me.q11, Me.q12})
        Me.QuestionsToolStripMenuItem.Name = "QuestionsToolStripMenuItem"
        Me.QuestionsToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.QuestionsToolStripMenuItem.Text = "Questions"
        Me.QuestionsToolStripMenuItem.Visible = False
        '
        'q1
        '
        Me.q1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(628, 22)
        Me.q1.Text = "Will I ever be able to become a rich, fortunate and successful person?"
        '
        'q2
        '
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(628, 22)
        Me.q2.Text = "Will I be able to succeed in my mission (specify the mission)?"
        '
        'q3
        '
        Me.q3.Name = "q3"
        Me.q3.Size = New System.Drawing.Size(628, 22)
        Me.q3.Text = "Will it be possible for me to settle abroad?"
        '
        'q4
        '
        Me.q4.Name = "q4"
        Me.q4.Size = New System.Drawing.Size(628, 22)
        Me.q4.Text = "Will I be able to recover my lost (specify the lost thing or person)?"
        '
        'q5
        '
        Me.q5.Name = "q5"
        Me.q5.Size = New System.Drawing.Size(628, 22)
        Me.q5.Text = "Can I get any information about important events that are yet to happen but will " & _
            "considerably affect my life?"
        '
        'q6
        '
        Me.q6.Name = "q6"
        Me.q6.Size = New System.Drawing.Size(628, 22)
        Me.q6.Text = "Will I be able to live a long and healthy life?"
        '
        'q7
        '
        Me.q7.Name = "q7"
        Me.q7.Size = New System.Drawing.Size(628, 22)
        Me.q7.Text = "What are the circumstances that surround my friends and close relatives?"
        '
        'q8
        '
        Me.q8.Name = "q8"
        Me.q8.Size = New System.Drawing.Size(628, 22)
        Me.q8.Text = "What should be my expectations towards my friends? Or do I need to worry about be" & _
            "ing harmed by my enemies?"
        '
        'q9
        '
        Me.q9.Name = "q9"
        Me.q9.Size = New System.Drawing.Size(628, 22)
        Me.q9.Text = "Will I lead a happy life or a troubled and unfortunate one?"
        '
        'q10
        '
        Me.q10.Name = "q10"
        Me.q10.Size = New System.Drawing.Size(628, 22)
        Me.q10.Text = "How will my love or marital relationship be, if there is any?"
        '
        'q11
        '
        Me.q11.Name = "q11"
        Me.q11.Size = New System.Drawing.Size(628, 22)
        Me.q11.Text = "How will my married life be? (Only for men)"
        '
        'q12
        '
        Me.q12.Name = "q12"
        Me.q12.Size = New System.Drawing.Size(628, 22)
        Me.q12.Text = "What will my married life be like? (Only for women)"
        '
        'QuestionsToolStripMenuItem2
        '
        Me.QuestionsToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.y1, Me.y2, Me.y3, Me.y4, Me.y5, Me.y6, Me.y7, Me.y8, Me.y9, Me.y10, Me.y11, Me.y12, Me.y13})
        Me.QuestionsToolStripMenuItem2.Name = "QuestionsToolStripMenuItem2"
        Me.QuestionsToolStripMenuItem2.Size = New System.Drawing.Size(67, 20)
        Me.QuestionsToolStripMenuItem2.Text = "Questions"
        Me.QuestionsToolStripMenuItem2.Visible = False
        '
        'y1
        '
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(328, 22)
        Me.y1.Text = "Whether the rumour hard is true or false?"
        Me.y1.Visible = False
        '
        'y2
        '
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(328, 22)
        Me.y2.Text = "Will Mr. Ramesh Cheat me in the business or not?"
        Me.y2.Visible = False
        '
        'y3
        '
        Me.y3.Name = "y3"
        Me.y3.Size = New System.Drawing.Size(328, 22)
        Me.y3.Text = "Is there any plot against me in the politics or not?"
        Me.y3.Visible = False
        '
        'y4
        '
        Me.y4.Name = "y4"
        Me.y4.Size = New System.Drawing.Size(328, 22)
        Me.y4.Text = "Is that person whom I suspect is thief or innocent?"
        Me.y4.Visible = False
        '
        'y5
        '
        Me.y5.Name = "y5"
        Me.y5.Size = New System.Drawing.Size(328, 22)
        Me.y5.Text = "What he is saying is correct or wrong?"
        Me.y5.Visible = False
        '
        'y6
        '
        Me.y6.Name = "y6"
        Me.y6.Size = New System.Drawing.Size(328, 22)
        Me.y6.Text = "Is there any treasure here or nothing?"
        Me.y6.Visible = False
        '
        'y7
        '
        Me.y7.Name = "y7"
        Me.y7.Size = New System.Drawing.Size(328, 22)
        Me.y7.Text = "Will there be rain or no rain?"
        Me.y7.Visible = False
        '
        'y8
        '
        Me.y8.Name = "y8"
        Me.y8.Size = New System.Drawing.Size(328, 22)
        Me.y8.Text = "Can I get word fame or not?"
        Me.y8.Visible = False
        '
        'y9
        '
        Me.y9.Name = "y9"
        Me.y9.Size = New System.Drawing.Size(328, 22)
        Me.y9.Text = "Can I do this work or do not?"
        Me.y9.Visible = False
        '
        'y10
        '
        Me.y10.Name = "y10"
        Me.y10.Size = New System.Drawing.Size(328, 22)
        Me.y10.Text = "Doctor Diagnosis is correct or false?"
        Me.y10.Visible = False
        '
        'y11
        '
        Me.y11.Name = "y11"
        Me.y11.Size = New System.Drawing.Size(328, 22)
        Me.y11.Text = "Is he alive or dead?"
        Me.y11.Visible = False
        '
        'y12
        '
        Me.y12.Name = "y12"
        Me.y12.Size = New System.Drawing.Size(328, 22)
        Me.y12.Text = "Will BJP form the government or not?"
        Me.y12.Visible = False
        '
        'y13
        '
        Me.y13.Name = "y13"
        Me.y13.Size = New System.Drawing.Size(328, 22)
        Me.y13.Text = "Question With Answer As Yes Or No"
        '
        'RelationWithToolStripMenuItem
        '
        Me.RelationWithToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1})
        Me.RelationWithToolStripMenuItem.Name = "RelationWithToolStripMenuItem"
        Me.RelationWithToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.RelationWithToolStripMenuItem.Text = "Relation With"
        Me.RelationWithToolStripMenuItem.Visible = False
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.DropDownHeight = 300
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.IntegralHeight = False
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(163, 21)
        '
        'QsnMenuTool
        '
        Me.QsnMenuTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QOtr})
        Me.QsnMenuTool.Name = "QsnMenuTool"
        Me.QsnMenuTool.Size = New System.Drawing.Size(67, 20)
        Me.QsnMenuTool.Text = "Questions"
        Me.QsnMenuTool.Visible = False
        '
        'QOtr
        '
        Me.QOtr.Name = "QOtr"
        Me.QOtr.Size = New System.Drawing.Size(246, 22)
        Me.QOtr.Text = "Question About Success && Failure"
        '
        'AboutUsToolStripMenuItem
        '
        Me.AboutUsToolStripMenuItem.Name = "AboutUsToolStripMenuItem"
        Me.AboutUsToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.AboutUsToolStripMenuItem.Text = "About Us"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(527, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(542, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'txtd
        '
        Me.txtd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtd.Location = New System.Drawing.Point(513, -3)
        Me.txtd.Name = "txtd"
        Me.txtd.Size = New System.Drawing.Size(82, 20)
        Me.txtd.TabIndex = 11
        Me.txtd.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(527, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(527, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(542, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Label5"
        Me.Label5.Visible = False
        '
        'Nme
        '
        Me.Nme.AutoSize = True
        Me.Nme.Location = New System.Drawing.Point(510, 0)
        Me.Nme.Name = "Nme"
        Me.Nme.Size = New System.Drawing.Size(39, 13)
        Me.Nme.TabIndex = 19
        Me.Nme.Text = "Label6"
        Me.Nme.Visible = False
        '
        'Mbl
        '
        Me.Mbl.AutoSize = True
        Me.Mbl.Location = New System.Drawing.Point(527, 1)
        Me.Mbl.Name = "Mbl"
        Me.Mbl.Size = New System.Drawing.Size(39, 13)
        Me.Mbl.TabIndex = 20
        Me.Mbl.Text = "Label7"
        Me.Mbl.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(474, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(474, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Label7"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(510, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Label8"
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(601, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "0"
        Me.Label9.Visible = False
        '
        'Eng
        '
        Me.Eng.AutoSize = True
        Me.Eng.Checked = True
        Me.Eng.Location = New System.Drawing.Point(545, 397)
        Me.Eng.Name = "Eng"
        Me.Eng.Size = New System.Drawing.Size(44, 17)
        Me.Eng.TabIndex = 30
        Me.Eng.TabStop = True
        Me.Eng.Text = "Eng"
        Me.Eng.UseVisualStyleBackColor = True
        Me.Eng.Visible = False
        '
        'Hin
        '
        Me.Hin.AutoSize = True
        Me.Hin.Location = New System.Drawing.Point(548, 420)
        Me.Hin.Name = "Hin"
        Me.Hin.Size = New System.Drawing.Size(41, 17)
        Me.Hin.TabIndex = 31
        Me.Hin.Text = "Hin"
        Me.Hin.UseVisualStyleBackColor = True
        Me.Hin.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(504, -3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Label10"
        Me.Label10.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(504, -3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Label11"
        Me.Label11.Visible = False
        '
        'Mdi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = My.Resources.Resources.lY
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Hin)
        Me.Controls.Add(Me.Eng)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Mbl)
        Me.Controls.Add(Me.Nme)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Mdi"
        Me.Text = "MIBENIA-3 Card Master ( Future Through 52 Playing Cards )"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
