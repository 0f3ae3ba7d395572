Namespace Football_Game
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Label1 = New Label()
        Label2 = New Label()
        ListControle = New ComboBox()
        ButtonValid = New Button()
        ListCentre = New ComboBox()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        Label7 = New Label()
        Label8 = New Label()
        Label9 = New Label()
        Label10 = New Label()
        Label11 = New Label()
        ListCoupFranc = New ComboBox()
        ListDribble = New ComboBox()
        ListFinition = New ComboBox()
        ListTête = New ComboBox()
        ListMarquage = New ComboBox()
        ListMauvaisPied = New ComboBox()
        ListPasse = New ComboBox()
        ListPenalty = New ComboBox()
        ListTacle = New ComboBox()
        Label12 = New Label()
        ListTirLointain = New ComboBox()
        Label13 = New Label()
        Label14 = New Label()
        Label15 = New Label()
        Label16 = New Label()
        LabelPlacement = New Label()
        LabelSangFroid = New Label()
        LabelVision = New Label()
        LabelDetente = New Label()
        LabelEndurance = New Label()
        Label22 = New Label()
        ListPlacement = New ComboBox()
        ListSangFroid = New ComboBox()
        ListVision = New ComboBox()
        ListAcceleration = New ComboBox()
        ListDetente = New ComboBox()
        ListEndurance = New ComboBox()
        ListEquilibre = New ComboBox()
        LabelAppel = New TextBox()
        ListAppel = New ComboBox()
        LabelAcceleration = New TextBox()
        LabelEquilibre = New TextBox()
        Label23 = New Label()
        Amateur = New RadioButton()
        Professionnel = New RadioButton()
        International = New RadioButton()
        Label24 = New Label()
        ButtonLancerDé = New Button()
        ResultDé = New TextBox()
        LabelTitreActions = New Label()
        CheckBoxCoupFranc = New CheckBox()
        CheckBoxDribble = New CheckBox()
        CheckBoxFinition = New CheckBox()
        CheckBoxTete = New CheckBox()
        CheckBoxMarquage = New CheckBox()
        CheckBoxMauvaisPied = New CheckBox()
        CheckBoxPasse = New CheckBox()
        CheckBoxPenalty = New CheckBox()
        CheckBoxTacle = New CheckBox()
        CheckBoxTirLointain = New CheckBox()
        CheckBoxAppel = New CheckBox()
        CheckBoxPlacement = New CheckBox()
        CheckBoxSangFroid = New CheckBox()
        CheckBoxVision = New CheckBox()
        CheckBoxAcceleration = New CheckBox()
        CheckBoxDetente = New CheckBox()
        CheckBoxEndurance = New CheckBox()
        CheckBoxEquilibre = New CheckBox()
        CheckBoxControle = New CheckBox()
        CheckBoxCentre = New CheckBox()
        LabelEtape1Total = New Label()
        LabelEtape1 = New Label()
        LabelEtape2 = New Label()
        NumericEtape2 = New NumericUpDown()
        LabelEtape3 = New Label()
        ResultDéActions = New TextBox()
        ButtonDéActions = New Button()
        LabelDoubleDé = New Label()
        ResultDéDoubleActions1 = New TextBox()
        ButtonDéDoubleActions = New Button()
        ResultDéDoubleActions2 = New TextBox()
        LabelVerdictDoubleDé = New Label()
        VerdictDoubleDé = New TextBox()
        ResultActions = New TextBox()
        LabelResultActions = New Label()
        ButtonValidActions = New Button()
        LabelMalus = New Label()
        CheckBoxMalusMental = New CheckBox()
        CheckBoxMalusPhysique = New CheckBox()
        TextBoxEtape1 = New TextBox()
        ContextMenuStrip1 = New ContextMenuStrip(components)
        MenuStrip1 = New MenuStrip()
        FichierToolStripMenuItem = New ToolStripMenuItem()
        NouvellePartieToolStripMenuItem = New ToolStripMenuItem()
        QuitterToolStripMenuItem = New ToolStripMenuItem()
        ButtonNewAction = New Button()
        ButtonMalusMoinsUn = New Button()
        ButtonFois2 = New Button()
        ButtonResetEtape1 = New Button()
        Verdict = New TextBox()
        LabelVerdict = New Label()
        LabelNotAdverse = New Label()
        ButtonBonus = New Button()
        LabelPassage121 = New Label()
        CheckBoxPassage121 = New CheckBox()
        CType(NumericEtape2, ComponentModel.ISupportInitialize).BeginInit()
        MenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(31, 113)
        Label1.Name = "Label1"
        Label1.Size = New Size(42, 15)
        Label1.TabIndex = 0
        Label1.Text = "Centre"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(31, 153)
        Label2.Name = "Label2"
        Label2.Size = New Size(89, 15)
        Label2.TabIndex = 2
        Label2.Text = "Contrôle ballon"
        ' 
        ' ListControle
        ' 
        ListControle.DropDownStyle = ComboBoxStyle.DropDownList
        ListControle.FormattingEnabled = True
        ListControle.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListControle.Location = New Point(138, 150)
        ListControle.Name = "ListControle"
        ListControle.Size = New Size(121, 23)
        ListControle.TabIndex = 3
        ' 
        ' ButtonValid
        ' 
        ButtonValid.Location = New Point(427, 571)
        ButtonValid.Name = "ButtonValid"
        ButtonValid.Size = New Size(75, 23)
        ButtonValid.TabIndex = 4
        ButtonValid.Text = "Valider"
        ButtonValid.UseVisualStyleBackColor = True
        ' 
        ' ListCentre
        ' 
        ListCentre.DropDownStyle = ComboBoxStyle.DropDownList
        ListCentre.ForeColor = SystemColors.WindowText
        ListCentre.FormattingEnabled = True
        ListCentre.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListCentre.Location = New Point(138, 110)
        ListCentre.Name = "ListCentre"
        ListCentre.Size = New Size(121, 23)
        ListCentre.TabIndex = 5
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(31, 196)
        Label3.Name = "Label3"
        Label3.Size = New Size(68, 15)
        Label3.TabIndex = 6
        Label3.Text = "Coup-franc"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(31, 235)
        Label4.Name = "Label4"
        Label4.Size = New Size(45, 15)
        Label4.TabIndex = 7
        Label4.Text = "Dribble"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(31, 278)
        Label5.Name = "Label5"
        Label5.Size = New Size(47, 15)
        Label5.TabIndex = 8
        Label5.Text = "Finition"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(31, 319)
        Label6.Name = "Label6"
        Label6.Size = New Size(63, 15)
        Label6.TabIndex = 9
        Label6.Text = "Jeu de tête"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(31, 361)
        Label7.Name = "Label7"
        Label7.Size = New Size(61, 15)
        Label7.TabIndex = 10
        Label7.Text = "Marquage"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(31, 403)
        Label8.Name = "Label8"
        Label8.Size = New Size(77, 15)
        Label8.TabIndex = 11
        Label8.Text = "Mauvais pied"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(31, 445)
        Label9.Name = "Label9"
        Label9.Size = New Size(36, 15)
        Label9.TabIndex = 12
        Label9.Text = "Passe"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New Point(31, 490)
        Label10.Name = "Label10"
        Label10.Size = New Size(46, 15)
        Label10.TabIndex = 13
        Label10.Text = "Penalty"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(31, 533)
        Label11.Name = "Label11"
        Label11.Size = New Size(34, 15)
        Label11.TabIndex = 14
        Label11.Text = "Tacle"
        ' 
        ' ListCoupFranc
        ' 
        ListCoupFranc.DropDownStyle = ComboBoxStyle.DropDownList
        ListCoupFranc.FormattingEnabled = True
        ListCoupFranc.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListCoupFranc.Location = New Point(138, 193)
        ListCoupFranc.Name = "ListCoupFranc"
        ListCoupFranc.Size = New Size(121, 23)
        ListCoupFranc.TabIndex = 15
        ' 
        ' ListDribble
        ' 
        ListDribble.DropDownStyle = ComboBoxStyle.DropDownList
        ListDribble.FormattingEnabled = True
        ListDribble.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListDribble.Location = New Point(138, 232)
        ListDribble.Name = "ListDribble"
        ListDribble.Size = New Size(121, 23)
        ListDribble.TabIndex = 16
        ' 
        ' ListFinition
        ' 
        ListFinition.DropDownStyle = ComboBoxStyle.DropDownList
        ListFinition.FormattingEnabled = True
        ListFinition.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListFinition.Location = New Point(138, 275)
        ListFinition.Name = "ListFinition"
        ListFinition.Size = New Size(121, 23)
        ListFinition.TabIndex = 17
        ' 
        ' ListTête
        ' 
        ListTête.DropDownStyle = ComboBoxStyle.DropDownList
        ListTête.FormattingEnabled = True
        ListTête.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListTête.Location = New Point(138, 316)
        ListTête.Name = "ListTête"
        ListTête.Size = New Size(121, 23)
        ListTête.TabIndex = 18
        ' 
        ' ListMarquage
        ' 
        ListMarquage.DropDownStyle = ComboBoxStyle.DropDownList
        ListMarquage.FormattingEnabled = True
        ListMarquage.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListMarquage.Location = New Point(138, 358)
        ListMarquage.Name = "ListMarquage"
        ListMarquage.Size = New Size(121, 23)
        ListMarquage.TabIndex = 19
        ' 
        ' ListMauvaisPied
        ' 
        ListMauvaisPied.DropDownStyle = ComboBoxStyle.DropDownList
        ListMauvaisPied.FormattingEnabled = True
        ListMauvaisPied.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListMauvaisPied.Location = New Point(138, 400)
        ListMauvaisPied.Name = "ListMauvaisPied"
        ListMauvaisPied.Size = New Size(121, 23)
        ListMauvaisPied.TabIndex = 20
        ' 
        ' ListPasse
        ' 
        ListPasse.DropDownStyle = ComboBoxStyle.DropDownList
        ListPasse.FormattingEnabled = True
        ListPasse.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListPasse.Location = New Point(138, 442)
        ListPasse.Name = "ListPasse"
        ListPasse.Size = New Size(121, 23)
        ListPasse.TabIndex = 21
        ' 
        ' ListPenalty
        ' 
        ListPenalty.DropDownStyle = ComboBoxStyle.DropDownList
        ListPenalty.FormattingEnabled = True
        ListPenalty.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListPenalty.Location = New Point(138, 487)
        ListPenalty.Name = "ListPenalty"
        ListPenalty.Size = New Size(121, 23)
        ListPenalty.TabIndex = 22
        ' 
        ' ListTacle
        ' 
        ListTacle.DropDownStyle = ComboBoxStyle.DropDownList
        ListTacle.FormattingEnabled = True
        ListTacle.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListTacle.Location = New Point(138, 530)
        ListTacle.Name = "ListTacle"
        ListTacle.Size = New Size(121, 23)
        ListTacle.TabIndex = 23
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(31, 571)
        Label12.Name = "Label12"
        Label12.Size = New Size(60, 15)
        Label12.TabIndex = 24
        Label12.Text = "Tir de loin"
        ' 
        ' ListTirLointain
        ' 
        ListTirLointain.DropDownStyle = ComboBoxStyle.DropDownList
        ListTirLointain.FormattingEnabled = True
        ListTirLointain.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListTirLointain.Location = New Point(138, 568)
        ListTirLointain.Name = "ListTirLointain"
        ListTirLointain.Size = New Size(121, 23)
        ListTirLointain.TabIndex = 25
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label13.Location = New Point(93, 63)
        Label13.Name = "Label13"
        Label13.Size = New Size(102, 25)
        Label13.TabIndex = 26
        Label13.Text = "Technique"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label14.Location = New Point(399, 311)
        Label14.Name = "Label14"
        Label14.Size = New Size(92, 25)
        Label14.TabIndex = 27
        Label14.Text = "Physique"
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label15.Location = New Point(408, 63)
        Label15.Name = "Label15"
        Label15.Size = New Size(74, 25)
        Label15.TabIndex = 28
        Label15.Text = "Mental"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Location = New Point(294, 97)
        Label16.Name = "Label16"
        Label16.Size = New Size(0, 15)
        Label16.TabIndex = 29
        ' 
        ' LabelPlacement
        ' 
        LabelPlacement.AutoSize = True
        LabelPlacement.Location = New Point(313, 153)
        LabelPlacement.Name = "LabelPlacement"
        LabelPlacement.Size = New Size(63, 15)
        LabelPlacement.TabIndex = 30
        LabelPlacement.Text = "Placement"
        ' 
        ' LabelSangFroid
        ' 
        LabelSangFroid.AutoSize = True
        LabelSangFroid.Location = New Point(313, 196)
        LabelSangFroid.Name = "LabelSangFroid"
        LabelSangFroid.Size = New Size(63, 15)
        LabelSangFroid.TabIndex = 31
        LabelSangFroid.Text = "Sang-froid"
        ' 
        ' LabelVision
        ' 
        LabelVision.AutoSize = True
        LabelVision.Location = New Point(313, 235)
        LabelVision.Name = "LabelVision"
        LabelVision.Size = New Size(74, 15)
        LabelVision.TabIndex = 32
        LabelVision.Text = "Vision de jeu"
        ' 
        ' LabelDetente
        ' 
        LabelDetente.AutoSize = True
        LabelDetente.Location = New Point(313, 403)
        LabelDetente.Name = "LabelDetente"
        LabelDetente.Size = New Size(95, 15)
        LabelDetente.TabIndex = 33
        LabelDetente.Text = "Détente verticale"
        ' 
        ' LabelEndurance
        ' 
        LabelEndurance.AutoSize = True
        LabelEndurance.Location = New Point(313, 445)
        LabelEndurance.Name = "LabelEndurance"
        LabelEndurance.Size = New Size(63, 15)
        LabelEndurance.TabIndex = 34
        LabelEndurance.Text = "Endurance"
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.Location = New Point(-58, 545)
        Label22.Name = "Label22"
        Label22.Size = New Size(42, 15)
        Label22.TabIndex = 35
        Label22.Text = "Centre"
        ' 
        ' ListPlacement
        ' 
        ListPlacement.DropDownStyle = ComboBoxStyle.DropDownList
        ListPlacement.FormattingEnabled = True
        ListPlacement.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListPlacement.Location = New Point(450, 150)
        ListPlacement.Name = "ListPlacement"
        ListPlacement.Size = New Size(121, 23)
        ListPlacement.TabIndex = 39
        ' 
        ' ListSangFroid
        ' 
        ListSangFroid.DropDownStyle = ComboBoxStyle.DropDownList
        ListSangFroid.FormattingEnabled = True
        ListSangFroid.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListSangFroid.Location = New Point(450, 193)
        ListSangFroid.Name = "ListSangFroid"
        ListSangFroid.Size = New Size(121, 23)
        ListSangFroid.TabIndex = 40
        ' 
        ' ListVision
        ' 
        ListVision.DropDownStyle = ComboBoxStyle.DropDownList
        ListVision.FormattingEnabled = True
        ListVision.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListVision.Location = New Point(450, 232)
        ListVision.Name = "ListVision"
        ListVision.Size = New Size(121, 23)
        ListVision.TabIndex = 41
        ' 
        ' ListAcceleration
        ' 
        ListAcceleration.DropDownStyle = ComboBoxStyle.DropDownList
        ListAcceleration.ForeColor = SystemColors.WindowText
        ListAcceleration.FormattingEnabled = True
        ListAcceleration.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListAcceleration.Location = New Point(450, 358)
        ListAcceleration.Name = "ListAcceleration"
        ListAcceleration.Size = New Size(121, 23)
        ListAcceleration.TabIndex = 42
        ' 
        ' ListDetente
        ' 
        ListDetente.DropDownStyle = ComboBoxStyle.DropDownList
        ListDetente.FormattingEnabled = True
        ListDetente.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListDetente.Location = New Point(450, 400)
        ListDetente.Name = "ListDetente"
        ListDetente.Size = New Size(121, 23)
        ListDetente.TabIndex = 43
        ' 
        ' ListEndurance
        ' 
        ListEndurance.DropDownStyle = ComboBoxStyle.DropDownList
        ListEndurance.FormattingEnabled = True
        ListEndurance.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListEndurance.Location = New Point(450, 442)
        ListEndurance.Name = "ListEndurance"
        ListEndurance.Size = New Size(121, 23)
        ListEndurance.TabIndex = 44
        ' 
        ' ListEquilibre
        ' 
        ListEquilibre.DropDownStyle = ComboBoxStyle.DropDownList
        ListEquilibre.FormattingEnabled = True
        ListEquilibre.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListEquilibre.Location = New Point(450, 487)
        ListEquilibre.Name = "ListEquilibre"
        ListEquilibre.Size = New Size(121, 23)
        ListEquilibre.TabIndex = 45
        ' 
        ' LabelAppel
        ' 
        LabelAppel.BackColor = SystemColors.Control
        LabelAppel.BorderStyle = BorderStyle.None
        LabelAppel.Location = New Point(313, 110)
        LabelAppel.Multiline = True
        LabelAppel.Name = "LabelAppel"
        LabelAppel.Size = New Size(142, 34)
        LabelAppel.TabIndex = 46
        LabelAppel.Text = "Appel de balle /" & vbCrLf & "Timing déplacement "
        ' 
        ' ListAppel
        ' 
        ListAppel.DropDownStyle = ComboBoxStyle.DropDownList
        ListAppel.FormattingEnabled = True
        ListAppel.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        ListAppel.Location = New Point(450, 110)
        ListAppel.Name = "ListAppel"
        ListAppel.Size = New Size(121, 23)
        ListAppel.TabIndex = 47
        ' 
        ' LabelAcceleration
        ' 
        LabelAcceleration.BackColor = SystemColors.Control
        LabelAcceleration.BorderStyle = BorderStyle.None
        LabelAcceleration.Location = New Point(313, 358)
        LabelAcceleration.Multiline = True
        LabelAcceleration.Name = "LabelAcceleration"
        LabelAcceleration.Size = New Size(131, 34)
        LabelAcceleration.TabIndex = 48
        LabelAcceleration.Text = "Accélération /" & vbCrLf & "Vitesse"
        ' 
        ' LabelEquilibre
        ' 
        LabelEquilibre.BackColor = SystemColors.Control
        LabelEquilibre.BorderStyle = BorderStyle.None
        LabelEquilibre.Location = New Point(313, 487)
        LabelEquilibre.Multiline = True
        LabelEquilibre.Name = "LabelEquilibre"
        LabelEquilibre.Size = New Size(131, 34)
        LabelEquilibre.TabIndex = 49
        LabelEquilibre.Text = "Équilibre /" & vbCrLf & "Puissance"
        ' 
        ' Label23
        ' 
        Label23.AutoSize = True
        Label23.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label23.Location = New Point(31, 36)
        Label23.Name = "Label23"
        Label23.Size = New Size(76, 15)
        Label23.TabIndex = 50
        Label23.Text = "Mode du jeu"
        ' 
        ' Amateur
        ' 
        Amateur.AutoSize = True
        Amateur.Location = New Point(124, 34)
        Amateur.Name = "Amateur"
        Amateur.Size = New Size(125, 19)
        Amateur.TabIndex = 51
        Amateur.TabStop = True
        Amateur.Text = "Amateur (140 max)"
        Amateur.UseVisualStyleBackColor = True
        ' 
        ' Professionnel
        ' 
        Professionnel.AutoSize = True
        Professionnel.Location = New Point(255, 32)
        Professionnel.Name = "Professionnel"
        Professionnel.Size = New Size(150, 19)
        Professionnel.TabIndex = 52
        Professionnel.TabStop = True
        Professionnel.Text = "Professionnel (110 max)"
        Professionnel.UseVisualStyleBackColor = True
        ' 
        ' International
        ' 
        International.AutoSize = True
        International.Location = New Point(411, 32)
        International.Name = "International"
        International.Size = New Size(140, 19)
        International.TabIndex = 53
        International.TabStop = True
        International.Text = "International (90 max)"
        International.UseVisualStyleBackColor = True
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label24.Location = New Point(830, 47)
        Label24.Name = "Label24"
        Label24.Size = New Size(110, 25)
        Label24.TabIndex = 54
        Label24.Text = "Dé Général"
        ' 
        ' ButtonLancerDé
        ' 
        ButtonLancerDé.Location = New Point(754, 89)
        ButtonLancerDé.Name = "ButtonLancerDé"
        ButtonLancerDé.Size = New Size(111, 23)
        ButtonLancerDé.TabIndex = 55
        ButtonLancerDé.Text = "Lancer le dé"
        ButtonLancerDé.UseVisualStyleBackColor = True
        ' 
        ' ResultDé
        ' 
        ResultDé.Location = New Point(932, 89)
        ResultDé.Name = "ResultDé"
        ResultDé.Size = New Size(100, 23)
        ResultDé.TabIndex = 57
        ' 
        ' LabelTitreActions
        ' 
        LabelTitreActions.AutoSize = True
        LabelTitreActions.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelTitreActions.Location = New Point(854, 161)
        LabelTitreActions.Name = "LabelTitreActions"
        LabelTitreActions.Size = New Size(78, 25)
        LabelTitreActions.TabIndex = 58
        LabelTitreActions.Text = "Actions"
        LabelTitreActions.Visible = False
        ' 
        ' CheckBoxCoupFranc
        ' 
        CheckBoxCoupFranc.AutoSize = True
        CheckBoxCoupFranc.Location = New Point(883, 238)
        CheckBoxCoupFranc.Name = "CheckBoxCoupFranc"
        CheckBoxCoupFranc.Size = New Size(87, 19)
        CheckBoxCoupFranc.TabIndex = 61
        CheckBoxCoupFranc.Text = "Coup-franc"
        CheckBoxCoupFranc.UseVisualStyleBackColor = True
        CheckBoxCoupFranc.Visible = False
        ' 
        ' CheckBoxDribble
        ' 
        CheckBoxDribble.AutoSize = True
        CheckBoxDribble.Location = New Point(1026, 238)
        CheckBoxDribble.Name = "CheckBoxDribble"
        CheckBoxDribble.Size = New Size(64, 19)
        CheckBoxDribble.TabIndex = 62
        CheckBoxDribble.Text = "Dribble"
        CheckBoxDribble.UseVisualStyleBackColor = True
        CheckBoxDribble.Visible = False
        ' 
        ' CheckBoxFinition
        ' 
        CheckBoxFinition.AutoSize = True
        CheckBoxFinition.Location = New Point(1122, 238)
        CheckBoxFinition.Name = "CheckBoxFinition"
        CheckBoxFinition.Size = New Size(66, 19)
        CheckBoxFinition.TabIndex = 63
        CheckBoxFinition.Text = "Finition"
        CheckBoxFinition.UseVisualStyleBackColor = True
        CheckBoxFinition.Visible = False
        ' 
        ' CheckBoxTete
        ' 
        CheckBoxTete.AutoSize = True
        CheckBoxTete.Location = New Point(679, 263)
        CheckBoxTete.Name = "CheckBoxTete"
        CheckBoxTete.Size = New Size(82, 19)
        CheckBoxTete.TabIndex = 64
        CheckBoxTete.Text = "Jeu de tête"
        CheckBoxTete.UseVisualStyleBackColor = True
        CheckBoxTete.Visible = False
        ' 
        ' CheckBoxMarquage
        ' 
        CheckBoxMarquage.AutoSize = True
        CheckBoxMarquage.Location = New Point(769, 263)
        CheckBoxMarquage.Name = "CheckBoxMarquage"
        CheckBoxMarquage.Size = New Size(80, 19)
        CheckBoxMarquage.TabIndex = 65
        CheckBoxMarquage.Text = "Marquage"
        CheckBoxMarquage.UseVisualStyleBackColor = True
        CheckBoxMarquage.Visible = False
        ' 
        ' CheckBoxMauvaisPied
        ' 
        CheckBoxMauvaisPied.AutoSize = True
        CheckBoxMauvaisPied.Location = New Point(883, 263)
        CheckBoxMauvaisPied.Name = "CheckBoxMauvaisPied"
        CheckBoxMauvaisPied.Size = New Size(96, 19)
        CheckBoxMauvaisPied.TabIndex = 66
        CheckBoxMauvaisPied.Text = "Mauvais pied"
        CheckBoxMauvaisPied.UseVisualStyleBackColor = True
        CheckBoxMauvaisPied.Visible = False
        ' 
        ' CheckBoxPasse
        ' 
        CheckBoxPasse.AutoSize = True
        CheckBoxPasse.Location = New Point(1025, 263)
        CheckBoxPasse.Name = "CheckBoxPasse"
        CheckBoxPasse.Size = New Size(55, 19)
        CheckBoxPasse.TabIndex = 67
        CheckBoxPasse.Text = "Passe"
        CheckBoxPasse.UseVisualStyleBackColor = True
        CheckBoxPasse.Visible = False
        ' 
        ' CheckBoxPenalty
        ' 
        CheckBoxPenalty.AutoSize = True
        CheckBoxPenalty.Location = New Point(1122, 263)
        CheckBoxPenalty.Name = "CheckBoxPenalty"
        CheckBoxPenalty.Size = New Size(65, 19)
        CheckBoxPenalty.TabIndex = 68
        CheckBoxPenalty.Text = "Penalty"
        CheckBoxPenalty.UseVisualStyleBackColor = True
        CheckBoxPenalty.Visible = False
        ' 
        ' CheckBoxTacle
        ' 
        CheckBoxTacle.AutoSize = True
        CheckBoxTacle.Location = New Point(679, 288)
        CheckBoxTacle.Name = "CheckBoxTacle"
        CheckBoxTacle.Size = New Size(53, 19)
        CheckBoxTacle.TabIndex = 69
        CheckBoxTacle.Text = "Tacle"
        CheckBoxTacle.UseVisualStyleBackColor = True
        CheckBoxTacle.Visible = False
        ' 
        ' CheckBoxTirLointain
        ' 
        CheckBoxTirLointain.AutoSize = True
        CheckBoxTirLointain.Location = New Point(769, 288)
        CheckBoxTirLointain.Name = "CheckBoxTirLointain"
        CheckBoxTirLointain.Size = New Size(79, 19)
        CheckBoxTirLointain.TabIndex = 70
        CheckBoxTirLointain.Text = "Tir de loin"
        CheckBoxTirLointain.UseVisualStyleBackColor = True
        CheckBoxTirLointain.Visible = False
        ' 
        ' CheckBoxAppel
        ' 
        CheckBoxAppel.AutoSize = True
        CheckBoxAppel.Location = New Point(883, 280)
        CheckBoxAppel.Name = "CheckBoxAppel"
        CheckBoxAppel.Size = New Size(136, 34)
        CheckBoxAppel.TabIndex = 71
        CheckBoxAppel.Text = "Appel de balle /" & vbCrLf & "Timing déplacement"
        CheckBoxAppel.UseVisualStyleBackColor = True
        CheckBoxAppel.Visible = False
        ' 
        ' CheckBoxPlacement
        ' 
        CheckBoxPlacement.AutoSize = True
        CheckBoxPlacement.Location = New Point(1026, 286)
        CheckBoxPlacement.Name = "CheckBoxPlacement"
        CheckBoxPlacement.Size = New Size(82, 19)
        CheckBoxPlacement.TabIndex = 72
        CheckBoxPlacement.Text = "Placement"
        CheckBoxPlacement.UseVisualStyleBackColor = True
        CheckBoxPlacement.Visible = False
        ' 
        ' CheckBoxSangFroid
        ' 
        CheckBoxSangFroid.AutoSize = True
        CheckBoxSangFroid.Location = New Point(1122, 286)
        CheckBoxSangFroid.Name = "CheckBoxSangFroid"
        CheckBoxSangFroid.Size = New Size(82, 19)
        CheckBoxSangFroid.TabIndex = 73
        CheckBoxSangFroid.Text = "Sang-froid"
        CheckBoxSangFroid.UseVisualStyleBackColor = True
        CheckBoxSangFroid.Visible = False
        ' 
        ' CheckBoxVision
        ' 
        CheckBoxVision.AutoSize = True
        CheckBoxVision.Location = New Point(679, 314)
        CheckBoxVision.Name = "CheckBoxVision"
        CheckBoxVision.Size = New Size(58, 34)
        CheckBoxVision.TabIndex = 74
        CheckBoxVision.Text = "Vision" & vbCrLf & "de jeu"
        CheckBoxVision.UseVisualStyleBackColor = True
        CheckBoxVision.Visible = False
        ' 
        ' CheckBoxAcceleration
        ' 
        CheckBoxAcceleration.AutoSize = True
        CheckBoxAcceleration.Location = New Point(769, 314)
        CheckBoxAcceleration.Name = "CheckBoxAcceleration"
        CheckBoxAcceleration.Size = New Size(100, 34)
        CheckBoxAcceleration.TabIndex = 75
        CheckBoxAcceleration.Text = "Accélération /" & vbCrLf & "Vitesse" & vbCrLf
        CheckBoxAcceleration.UseVisualStyleBackColor = True
        CheckBoxAcceleration.Visible = False
        ' 
        ' CheckBoxDetente
        ' 
        CheckBoxDetente.AutoSize = True
        CheckBoxDetente.Location = New Point(883, 320)
        CheckBoxDetente.Name = "CheckBoxDetente"
        CheckBoxDetente.Size = New Size(114, 19)
        CheckBoxDetente.TabIndex = 76
        CheckBoxDetente.Text = "Détente verticale"
        CheckBoxDetente.UseVisualStyleBackColor = True
        CheckBoxDetente.Visible = False
        ' 
        ' CheckBoxEndurance
        ' 
        CheckBoxEndurance.AutoSize = True
        CheckBoxEndurance.Location = New Point(1025, 320)
        CheckBoxEndurance.Name = "CheckBoxEndurance"
        CheckBoxEndurance.Size = New Size(82, 19)
        CheckBoxEndurance.TabIndex = 77
        CheckBoxEndurance.Text = "Endurance"
        CheckBoxEndurance.UseVisualStyleBackColor = True
        CheckBoxEndurance.Visible = False
        ' 
        ' CheckBoxEquilibre
        ' 
        CheckBoxEquilibre.AutoSize = True
        CheckBoxEquilibre.Location = New Point(1122, 314)
        CheckBoxEquilibre.Name = "CheckBoxEquilibre"
        CheckBoxEquilibre.Size = New Size(80, 34)
        CheckBoxEquilibre.TabIndex = 78
        CheckBoxEquilibre.Text = "Équilibre /" & vbCrLf & "Puissance"
        CheckBoxEquilibre.UseVisualStyleBackColor = True
        CheckBoxEquilibre.Visible = False
        ' 
        ' CheckBoxControle
        ' 
        CheckBoxControle.AutoSize = True
        CheckBoxControle.Location = New Point(769, 238)
        CheckBoxControle.Name = "CheckBoxControle"
        CheckBoxControle.Size = New Size(108, 19)
        CheckBoxControle.TabIndex = 79
        CheckBoxControle.Text = "Contrôle ballon"
        CheckBoxControle.UseVisualStyleBackColor = True
        CheckBoxControle.Visible = False
        ' 
        ' CheckBoxCentre
        ' 
        CheckBoxCentre.AutoSize = True
        CheckBoxCentre.Location = New Point(679, 238)
        CheckBoxCentre.Name = "CheckBoxCentre"
        CheckBoxCentre.Size = New Size(61, 19)
        CheckBoxCentre.TabIndex = 80
        CheckBoxCentre.Text = "Centre"
        CheckBoxCentre.UseVisualStyleBackColor = True
        CheckBoxCentre.Visible = False
        ' 
        ' LabelEtape1Total
        ' 
        LabelEtape1Total.AutoSize = True
        LabelEtape1Total.Location = New Point(744, 354)
        LabelEtape1Total.Name = "LabelEtape1Total"
        LabelEtape1Total.Size = New Size(33, 15)
        LabelEtape1Total.TabIndex = 82
        LabelEtape1Total.Text = "Total"
        LabelEtape1Total.Visible = False
        ' 
        ' LabelEtape1
        ' 
        LabelEtape1.AutoSize = True
        LabelEtape1.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelEtape1.Location = New Point(679, 205)
        LabelEtape1.Name = "LabelEtape1"
        LabelEtape1.Size = New Size(437, 15)
        LabelEtape1.TabIndex = 83
        LabelEtape1.Text = "Étape 1 : Sélectionnez les qualités mentionnées dans le livre pour cette action"
        LabelEtape1.Visible = False
        ' 
        ' LabelEtape2
        ' 
        LabelEtape2.AutoSize = True
        LabelEtape2.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelEtape2.Location = New Point(679, 390)
        LabelEtape2.Name = "LabelEtape2"
        LabelEtape2.Size = New Size(291, 15)
        LabelEtape2.TabIndex = 84
        LabelEtape2.Text = "Étape 2 : Valeur de l'adversaire sur l'action en cours"
        LabelEtape2.Visible = False
        ' 
        ' NumericEtape2
        ' 
        NumericEtape2.Location = New Point(996, 388)
        NumericEtape2.Name = "NumericEtape2"
        NumericEtape2.Size = New Size(120, 23)
        NumericEtape2.TabIndex = 85
        NumericEtape2.Visible = False
        ' 
        ' LabelEtape3
        ' 
        LabelEtape3.AutoSize = True
        LabelEtape3.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelEtape3.Location = New Point(679, 462)
        LabelEtape3.Name = "LabelEtape3"
        LabelEtape3.Size = New Size(179, 15)
        LabelEtape3.TabIndex = 86
        LabelEtape3.Text = "Étape 3 : Lancez le dé depuis ici"
        LabelEtape3.Visible = False
        ' 
        ' ResultDéActions
        ' 
        ResultDéActions.Location = New Point(1000, 457)
        ResultDéActions.Name = "ResultDéActions"
        ResultDéActions.Size = New Size(100, 23)
        ResultDéActions.TabIndex = 88
        ResultDéActions.Visible = False
        ' 
        ' ButtonDéActions
        ' 
        ButtonDéActions.Location = New Point(883, 458)
        ButtonDéActions.Name = "ButtonDéActions"
        ButtonDéActions.Size = New Size(111, 23)
        ButtonDéActions.TabIndex = 87
        ButtonDéActions.Text = "Lancer le dé"
        ButtonDéActions.UseVisualStyleBackColor = True
        ButtonDéActions.Visible = False
        ' 
        ' LabelDoubleDé
        ' 
        LabelDoubleDé.AutoSize = True
        LabelDoubleDé.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelDoubleDé.ForeColor = Color.Red
        LabelDoubleDé.Location = New Point(679, 491)
        LabelDoubleDé.Name = "LabelDoubleDé"
        LabelDoubleDé.Size = New Size(389, 15)
        LabelDoubleDé.TabIndex = 89
        LabelDoubleDé.Text = "Si vous devez obtenir un double Dé, faites le depuis ce bouton plutôt"
        LabelDoubleDé.Visible = False
        ' 
        ' ResultDéDoubleActions1
        ' 
        ResultDéDoubleActions1.Location = New Point(1191, 486)
        ResultDéDoubleActions1.Name = "ResultDéDoubleActions1"
        ResultDéDoubleActions1.Size = New Size(100, 23)
        ResultDéDoubleActions1.TabIndex = 91
        ResultDéDoubleActions1.Visible = False
        ' 
        ' ButtonDéDoubleActions
        ' 
        ButtonDéDoubleActions.Location = New Point(1074, 487)
        ButtonDéDoubleActions.Name = "ButtonDéDoubleActions"
        ButtonDéDoubleActions.Size = New Size(111, 23)
        ButtonDéDoubleActions.TabIndex = 90
        ButtonDéDoubleActions.Text = "Lancer double dé"
        ButtonDéDoubleActions.UseVisualStyleBackColor = True
        ButtonDéDoubleActions.Visible = False
        ' 
        ' ResultDéDoubleActions2
        ' 
        ResultDéDoubleActions2.Location = New Point(1297, 486)
        ResultDéDoubleActions2.Name = "ResultDéDoubleActions2"
        ResultDéDoubleActions2.Size = New Size(100, 23)
        ResultDéDoubleActions2.TabIndex = 92
        ResultDéDoubleActions2.Visible = False
        ' 
        ' LabelVerdictDoubleDé
        ' 
        LabelVerdictDoubleDé.AutoSize = True
        LabelVerdictDoubleDé.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelVerdictDoubleDé.Location = New Point(1144, 518)
        LabelVerdictDoubleDé.Name = "LabelVerdictDoubleDé"
        LabelVerdictDoubleDé.Size = New Size(53, 15)
        LabelVerdictDoubleDé.TabIndex = 93
        LabelVerdictDoubleDé.Text = "Verdict :"
        LabelVerdictDoubleDé.Visible = False
        ' 
        ' VerdictDoubleDé
        ' 
        VerdictDoubleDé.ForeColor = SystemColors.WindowText
        VerdictDoubleDé.Location = New Point(1209, 515)
        VerdictDoubleDé.Name = "VerdictDoubleDé"
        VerdictDoubleDé.Size = New Size(188, 23)
        VerdictDoubleDé.TabIndex = 94
        VerdictDoubleDé.Visible = False
        ' 
        ' ResultActions
        ' 
        ResultActions.Location = New Point(1283, 386)
        ResultActions.Name = "ResultActions"
        ResultActions.Size = New Size(100, 23)
        ResultActions.TabIndex = 96
        ResultActions.Visible = False
        ' 
        ' LabelResultActions
        ' 
        LabelResultActions.AutoSize = True
        LabelResultActions.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelResultActions.Location = New Point(1218, 390)
        LabelResultActions.Name = "LabelResultActions"
        LabelResultActions.Size = New Size(59, 15)
        LabelResultActions.TabIndex = 95
        LabelResultActions.Text = "Résultat :"
        LabelResultActions.Visible = False
        ' 
        ' ButtonValidActions
        ' 
        ButtonValidActions.Location = New Point(1127, 386)
        ButtonValidActions.Name = "ButtonValidActions"
        ButtonValidActions.Size = New Size(75, 23)
        ButtonValidActions.TabIndex = 97
        ButtonValidActions.Text = "Valider"
        ButtonValidActions.UseVisualStyleBackColor = True
        ButtonValidActions.Visible = False
        ' 
        ' LabelMalus
        ' 
        LabelMalus.AutoSize = True
        LabelMalus.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelMalus.ForeColor = Color.Red
        LabelMalus.Location = New Point(679, 597)
        LabelMalus.Name = "LabelMalus"
        LabelMalus.Size = New Size(607, 15)
        LabelMalus.TabIndex = 98
        LabelMalus.Text = "Malus : (À cocher quand le livre parle de retrait de points pour les caractéristiques mentales et/ou physiques)"
        LabelMalus.Visible = False
        ' 
        ' CheckBoxMalusMental
        ' 
        CheckBoxMalusMental.AutoSize = True
        CheckBoxMalusMental.Location = New Point(679, 615)
        CheckBoxMalusMental.Name = "CheckBoxMalusMental"
        CheckBoxMalusMental.Size = New Size(161, 19)
        CheckBoxMalusMental.TabIndex = 99
        CheckBoxMalusMental.Text = "Caractéristiques mentales"
        CheckBoxMalusMental.UseVisualStyleBackColor = True
        CheckBoxMalusMental.Visible = False
        ' 
        ' CheckBoxMalusPhysique
        ' 
        CheckBoxMalusPhysique.AutoSize = True
        CheckBoxMalusPhysique.Location = New Point(679, 640)
        CheckBoxMalusPhysique.Name = "CheckBoxMalusPhysique"
        CheckBoxMalusPhysique.Size = New Size(292, 19)
        CheckBoxMalusPhysique.TabIndex = 100
        CheckBoxMalusPhysique.Text = "Caractéristiques physiques (sauf pour l'endurance)"
        CheckBoxMalusPhysique.UseVisualStyleBackColor = True
        CheckBoxMalusPhysique.Visible = False
        ' 
        ' TextBoxEtape1
        ' 
        TextBoxEtape1.Location = New Point(783, 350)
        TextBoxEtape1.Name = "TextBoxEtape1"
        TextBoxEtape1.Size = New Size(100, 23)
        TextBoxEtape1.TabIndex = 101
        TextBoxEtape1.Visible = False
        ' 
        ' ContextMenuStrip1
        ' 
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New Size(61, 4)
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {FichierToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(1447, 24)
        MenuStrip1.TabIndex = 102
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' FichierToolStripMenuItem
        ' 
        FichierToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {NouvellePartieToolStripMenuItem, QuitterToolStripMenuItem})
        FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        FichierToolStripMenuItem.Size = New Size(54, 20)
        FichierToolStripMenuItem.Text = "Fichier"
        ' 
        ' NouvellePartieToolStripMenuItem
        ' 
        NouvellePartieToolStripMenuItem.Name = "NouvellePartieToolStripMenuItem"
        NouvellePartieToolStripMenuItem.Size = New Size(154, 22)
        NouvellePartieToolStripMenuItem.Text = "Nouvelle partie"
        ' 
        ' QuitterToolStripMenuItem
        ' 
        QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        QuitterToolStripMenuItem.Size = New Size(154, 22)
        QuitterToolStripMenuItem.Text = "Quitter"
        ' 
        ' ButtonNewAction
        ' 
        ButtonNewAction.Location = New Point(679, 546)
        ButtonNewAction.Name = "ButtonNewAction"
        ButtonNewAction.Size = New Size(161, 23)
        ButtonNewAction.TabIndex = 103
        ButtonNewAction.Text = "Nouvelle/Suite action"
        ButtonNewAction.UseVisualStyleBackColor = True
        ButtonNewAction.Visible = False
        ' 
        ' ButtonMalusMoinsUn
        ' 
        ButtonMalusMoinsUn.Location = New Point(980, 350)
        ButtonMalusMoinsUn.Name = "ButtonMalusMoinsUn"
        ButtonMalusMoinsUn.Size = New Size(75, 23)
        ButtonMalusMoinsUn.TabIndex = 104
        ButtonMalusMoinsUn.Text = "Malus -1"
        ButtonMalusMoinsUn.UseVisualStyleBackColor = True
        ButtonMalusMoinsUn.Visible = False
        ' 
        ' ButtonFois2
        ' 
        ButtonFois2.Location = New Point(1061, 349)
        ButtonFois2.Name = "ButtonFois2"
        ButtonFois2.Size = New Size(106, 23)
        ButtonFois2.TabIndex = 105
        ButtonFois2.Text = "Multiplier par 2"
        ButtonFois2.UseVisualStyleBackColor = True
        ButtonFois2.Visible = False
        ' 
        ' ButtonResetEtape1
        ' 
        ButtonResetEtape1.Location = New Point(1173, 349)
        ButtonResetEtape1.Name = "ButtonResetEtape1"
        ButtonResetEtape1.Size = New Size(75, 23)
        ButtonResetEtape1.TabIndex = 106
        ButtonResetEtape1.Text = "Reset"
        ButtonResetEtape1.UseVisualStyleBackColor = True
        ButtonResetEtape1.Visible = False
        ' 
        ' Verdict
        ' 
        Verdict.ForeColor = SystemColors.WindowText
        Verdict.Location = New Point(1209, 457)
        Verdict.Name = "Verdict"
        Verdict.Size = New Size(188, 23)
        Verdict.TabIndex = 107
        Verdict.Visible = False
        ' 
        ' LabelVerdict
        ' 
        LabelVerdict.AutoSize = True
        LabelVerdict.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelVerdict.Location = New Point(1144, 460)
        LabelVerdict.Name = "LabelVerdict"
        LabelVerdict.Size = New Size(53, 15)
        LabelVerdict.TabIndex = 108
        LabelVerdict.Text = "Verdict :"
        LabelVerdict.Visible = False
        ' 
        ' LabelNotAdverse
        ' 
        LabelNotAdverse.AutoSize = True
        LabelNotAdverse.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LabelNotAdverse.ForeColor = Color.Red
        LabelNotAdverse.Location = New Point(679, 414)
        LabelNotAdverse.Name = "LabelNotAdverse"
        LabelNotAdverse.Size = New Size(605, 15)
        LabelNotAdverse.TabIndex = 109
        LabelNotAdverse.Text = "Si l'action n'implique pas un duel avec un adversaire, laissez la valeur à 0, et a" & "ppuyez directement sur Valider"
        LabelNotAdverse.Visible = False
        ' 
        ' ButtonBonus
        ' 
        ButtonBonus.Location = New Point(895, 350)
        ButtonBonus.Name = "ButtonBonus"
        ButtonBonus.Size = New Size(75, 23)
        ButtonBonus.TabIndex = 110
        ButtonBonus.Text = "Bonus +1"
        ButtonBonus.UseVisualStyleBackColor = True
        ButtonBonus.Visible = False
        ' 
        ' LabelPassage121
        ' 
        LabelPassage121.AutoSize = True
        LabelPassage121.Location = New Point(711, 662)
        LabelPassage121.Name = "LabelPassage121"
        LabelPassage121.Size = New Size(457, 15)
        LabelPassage121.TabIndex = 112
        LabelPassage121.Text = "Avez-vous accélérez au passage 121 (65ème minute du match) ? Si oui, cochez la ca" & "se"
        LabelPassage121.Visible = False
        ' 
        ' CheckBoxPassage121
        ' 
        CheckBoxPassage121.AutoSize = True
        CheckBoxPassage121.Location = New Point(1174, 663)
        CheckBoxPassage121.Name = "CheckBoxPassage121"
        CheckBoxPassage121.Size = New Size(15, 14)
        CheckBoxPassage121.TabIndex = 114
        CheckBoxPassage121.UseVisualStyleBackColor = True
        CheckBoxPassage121.Visible = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1447, 705)
        Controls.Add(CheckBoxPassage121)
        Controls.Add(LabelPassage121)
        Controls.Add(ButtonBonus)
        Controls.Add(LabelNotAdverse)
        Controls.Add(LabelVerdict)
        Controls.Add(Verdict)
        Controls.Add(ButtonResetEtape1)
        Controls.Add(ButtonFois2)
        Controls.Add(ButtonMalusMoinsUn)
        Controls.Add(ButtonNewAction)
        Controls.Add(MenuStrip1)
        Controls.Add(TextBoxEtape1)
        Controls.Add(CheckBoxMalusPhysique)
        Controls.Add(CheckBoxMalusMental)
        Controls.Add(LabelMalus)
        Controls.Add(ButtonValidActions)
        Controls.Add(ResultActions)
        Controls.Add(LabelResultActions)
        Controls.Add(VerdictDoubleDé)
        Controls.Add(LabelVerdictDoubleDé)
        Controls.Add(ResultDéDoubleActions2)
        Controls.Add(ResultDéDoubleActions1)
        Controls.Add(ButtonDéDoubleActions)
        Controls.Add(LabelDoubleDé)
        Controls.Add(ResultDéActions)
        Controls.Add(ButtonDéActions)
        Controls.Add(LabelEtape3)
        Controls.Add(NumericEtape2)
        Controls.Add(LabelEtape2)
        Controls.Add(LabelEtape1)
        Controls.Add(LabelEtape1Total)
        Controls.Add(CheckBoxCentre)
        Controls.Add(CheckBoxControle)
        Controls.Add(CheckBoxEquilibre)
        Controls.Add(CheckBoxEndurance)
        Controls.Add(CheckBoxDetente)
        Controls.Add(CheckBoxAcceleration)
        Controls.Add(CheckBoxVision)
        Controls.Add(CheckBoxSangFroid)
        Controls.Add(CheckBoxPlacement)
        Controls.Add(CheckBoxAppel)
        Controls.Add(CheckBoxTirLointain)
        Controls.Add(CheckBoxTacle)
        Controls.Add(CheckBoxPenalty)
        Controls.Add(CheckBoxPasse)
        Controls.Add(CheckBoxMauvaisPied)
        Controls.Add(CheckBoxMarquage)
        Controls.Add(CheckBoxTete)
        Controls.Add(CheckBoxFinition)
        Controls.Add(CheckBoxDribble)
        Controls.Add(CheckBoxCoupFranc)
        Controls.Add(LabelTitreActions)
        Controls.Add(ResultDé)
        Controls.Add(ButtonLancerDé)
        Controls.Add(Label24)
        Controls.Add(International)
        Controls.Add(Professionnel)
        Controls.Add(Amateur)
        Controls.Add(Label23)
        Controls.Add(LabelEquilibre)
        Controls.Add(LabelAcceleration)
        Controls.Add(ListAppel)
        Controls.Add(LabelAppel)
        Controls.Add(ListEquilibre)
        Controls.Add(ListEndurance)
        Controls.Add(ListDetente)
        Controls.Add(ListAcceleration)
        Controls.Add(ListVision)
        Controls.Add(ListSangFroid)
        Controls.Add(ListPlacement)
        Controls.Add(Label22)
        Controls.Add(LabelEndurance)
        Controls.Add(LabelDetente)
        Controls.Add(LabelVision)
        Controls.Add(LabelSangFroid)
        Controls.Add(LabelPlacement)
        Controls.Add(Label16)
        Controls.Add(Label15)
        Controls.Add(Label14)
        Controls.Add(Label13)
        Controls.Add(ListTirLointain)
        Controls.Add(Label12)
        Controls.Add(ListTacle)
        Controls.Add(ListPenalty)
        Controls.Add(ListPasse)
        Controls.Add(ListMauvaisPied)
        Controls.Add(ListMarquage)
        Controls.Add(ListTête)
        Controls.Add(ListFinition)
        Controls.Add(ListDribble)
        Controls.Add(ListCoupFranc)
        Controls.Add(Label11)
        Controls.Add(Label10)
        Controls.Add(Label9)
        Controls.Add(Label8)
        Controls.Add(Label7)
        Controls.Add(Label6)
        Controls.Add(Label5)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(ListCentre)
        Controls.Add(ButtonValid)
        Controls.Add(ListControle)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ForeColor = SystemColors.WindowText
        MainMenuStrip = MenuStrip1
        Name = "Form1"
        Text = "Êtes-vous un grand footballeur ?"
        CType(NumericEtape2, ComponentModel.ISupportInitialize).EndInit()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
End Namespace
