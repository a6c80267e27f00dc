Partial Class Quiz
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Quiz))
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Btn_Envoyer = New System.Windows.Forms.Button()
        Me.Sauvegarder = New System.Windows.Forms.Button()
        Me.TB_Titre = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PB_Q1 = New System.Windows.Forms.PictureBox()
        Me.RBQ1_4 = New System.Windows.Forms.RadioButton()
        Me.RBQ1_3 = New System.Windows.Forms.RadioButton()
        Me.RBQ1_2 = New System.Windows.Forms.RadioButton()
        Me.RBQ1_1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TB_Q1R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q1R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q1R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q1R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q1 = New System.Windows.Forms.TextBox()
        Me.Tab_Q_1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PB_Q2 = New System.Windows.Forms.PictureBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.TB_Q2R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q2R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q2R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q2R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q2 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PB_Q3 = New System.Windows.Forms.PictureBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.TB_Q3R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q3R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q3R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q3R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q3 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PB_Q4 = New System.Windows.Forms.PictureBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.TB_Q4R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q4R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q4R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q4R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q4 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PB_Q5 = New System.Windows.Forms.PictureBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.TB_Q5R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q5R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q5R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q5R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q5 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PB_Q6 = New System.Windows.Forms.PictureBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.TB_Q6R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q6R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q6R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q6R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q6 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PB_Q7 = New System.Windows.Forms.PictureBox()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.TB_Q7R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q7R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q7R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q7R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q7 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PB_Q8 = New System.Windows.Forms.PictureBox()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.TB_Q8R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q8R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q8R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q8R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q8 = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PB_Q9 = New System.Windows.Forms.PictureBox()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.TB_Q9R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q9R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q9R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q9R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q9 = New System.Windows.Forms.TextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PB_Q10 = New System.Windows.Forms.PictureBox()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.TB_Q10R4 = New System.Windows.Forms.TextBox()
        Me.TB_Q10R3 = New System.Windows.Forms.TextBox()
        Me.TB_Q10R2 = New System.Windows.Forms.TextBox()
        Me.TB_Q10R1 = New System.Windows.Forms.TextBox()
        Me.TB_Q10 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.btn_html = New System.Windows.Forms.Button()
        Me.btn_load = New System.Windows.Forms.Button()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.NUD_classe = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CB_mat = New System.Windows.Forms.ComboBox()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.TB_NOM = New System.Windows.Forms.TextBox()
        Me.TB_ETAB = New System.Windows.Forms.TextBox()
        Me.TB_VILLE = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PB_Q1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Q_1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PB_Q2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PB_Q3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PB_Q4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PB_Q5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PB_Q6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PB_Q7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PB_Q8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.PB_Q9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.PB_Q10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_classe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "quiz files|*.quiz"
        '
        'Btn_Envoyer
        '
        Me.Btn_Envoyer.BackColor = System.Drawing.Color.Silver
        Me.Btn_Envoyer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Envoyer.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Envoyer.ForeColor = System.Drawing.Color.GhostWhite
        Me.Btn_Envoyer.Location = New System.Drawing.Point(528, 227)
        Me.Btn_Envoyer.Name = "Btn_Envoyer"
        Me.Btn_Envoyer.Size = New System.Drawing.Size(111, 38)
        Me.Btn_Envoyer.TabIndex = 93
        Me.Btn_Envoyer.Text = "Envoyer"
        Me.Btn_Envoyer.UseVisualStyleBackColor = False
        '
        'Sauvegarder
        '
        Me.Sauvegarder.BackColor = System.Drawing.Color.Silver
        Me.Sauvegarder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sauvegarder.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sauvegarder.ForeColor = System.Drawing.Color.GhostWhite
        Me.Sauvegarder.Location = New System.Drawing.Point(528, 183)
        Me.Sauvegarder.Name = "Sauvegarder"
        Me.Sauvegarder.Size = New System.Drawing.Size(111, 38)
        Me.Sauvegarder.TabIndex = 92
        Me.Sauvegarder.Text = "Enregistrer"
        Me.Sauvegarder.UseVisualStyleBackColor = False
        '
        'TB_Titre
        '
        Me.TB_Titre.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Titre.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Titre.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Titre.Location = New System.Drawing.Point(122, 145)
        Me.TB_Titre.Name = "TB_Titre"
        Me.TB_Titre.Size = New System.Drawing.Size(393, 22)
        Me.TB_Titre.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label21.Location = New System.Drawing.Point(60, 145)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 21)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Titre :"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(652, 253)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Question 1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.Panel1.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.PB_Q1)
        Me.Panel1.Controls.Add(Me.RBQ1_4)
        Me.Panel1.Controls.Add(Me.RBQ1_3)
        Me.Panel1.Controls.Add(Me.RBQ1_2)
        Me.Panel1.Controls.Add(Me.RBQ1_1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.TB_Q1R4)
        Me.Panel1.Controls.Add(Me.TB_Q1R3)
        Me.Panel1.Controls.Add(Me.TB_Q1R2)
        Me.Panel1.Controls.Add(Me.TB_Q1R1)
        Me.Panel1.Controls.Add(Me.TB_Q1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 241)
        Me.Panel1.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label25.Location = New System.Drawing.Point(353, 208)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 21)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Image :"
        '
        'PB_Q1
        '
        Me.PB_Q1.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q1.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q1.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q1.Name = "PB_Q1"
        Me.PB_Q1.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q1.TabIndex = 20
        Me.PB_Q1.TabStop = False
        '
        'RBQ1_4
        '
        Me.RBQ1_4.AutoSize = True
        Me.RBQ1_4.BackColor = System.Drawing.Color.Transparent
        Me.RBQ1_4.Location = New System.Drawing.Point(20, 188)
        Me.RBQ1_4.Name = "RBQ1_4"
        Me.RBQ1_4.Size = New System.Drawing.Size(14, 13)
        Me.RBQ1_4.TabIndex = 17
        Me.RBQ1_4.UseVisualStyleBackColor = False
        '
        'RBQ1_3
        '
        Me.RBQ1_3.AutoSize = True
        Me.RBQ1_3.BackColor = System.Drawing.Color.Transparent
        Me.RBQ1_3.Location = New System.Drawing.Point(20, 159)
        Me.RBQ1_3.Name = "RBQ1_3"
        Me.RBQ1_3.Size = New System.Drawing.Size(14, 13)
        Me.RBQ1_3.TabIndex = 16
        Me.RBQ1_3.UseVisualStyleBackColor = False
        '
        'RBQ1_2
        '
        Me.RBQ1_2.AutoSize = True
        Me.RBQ1_2.BackColor = System.Drawing.Color.Transparent
        Me.RBQ1_2.Location = New System.Drawing.Point(20, 130)
        Me.RBQ1_2.Name = "RBQ1_2"
        Me.RBQ1_2.Size = New System.Drawing.Size(14, 13)
        Me.RBQ1_2.TabIndex = 15
        Me.RBQ1_2.UseVisualStyleBackColor = False
        '
        'RBQ1_1
        '
        Me.RBQ1_1.AutoSize = True
        Me.RBQ1_1.BackColor = System.Drawing.Color.Transparent
        Me.RBQ1_1.Checked = True
        Me.RBQ1_1.Location = New System.Drawing.Point(20, 101)
        Me.RBQ1_1.Name = "RBQ1_1"
        Me.RBQ1_1.Size = New System.Drawing.Size(14, 13)
        Me.RBQ1_1.TabIndex = 14
        Me.RBQ1_1.TabStop = True
        Me.RBQ1_1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label1.Location = New System.Drawing.Point(20, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 21)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label20.Location = New System.Drawing.Point(20, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 21)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Question 1 ?"
        '
        'TB_Q1R4
        '
        Me.TB_Q1R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q1R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Q1R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q1R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q1R4.Name = "TB_Q1R4"
        Me.TB_Q1R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q1R4.TabIndex = 11
        '
        'TB_Q1R3
        '
        Me.TB_Q1R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q1R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Q1R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q1R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q1R3.Name = "TB_Q1R3"
        Me.TB_Q1R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q1R3.TabIndex = 10
        '
        'TB_Q1R2
        '
        Me.TB_Q1R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q1R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Q1R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q1R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q1R2.Name = "TB_Q1R2"
        Me.TB_Q1R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q1R2.TabIndex = 9
        '
        'TB_Q1R1
        '
        Me.TB_Q1R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q1R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Q1R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q1R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q1R1.Name = "TB_Q1R1"
        Me.TB_Q1R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q1R1.TabIndex = 8
        '
        'TB_Q1
        '
        Me.TB_Q1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Q1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q1.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q1.Name = "TB_Q1"
        Me.TB_Q1.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q1.TabIndex = 7
        '
        'Tab_Q_1
        '
        Me.Tab_Q_1.Controls.Add(Me.TabPage1)
        Me.Tab_Q_1.Controls.Add(Me.TabPage2)
        Me.Tab_Q_1.Controls.Add(Me.TabPage3)
        Me.Tab_Q_1.Controls.Add(Me.TabPage4)
        Me.Tab_Q_1.Controls.Add(Me.TabPage5)
        Me.Tab_Q_1.Controls.Add(Me.TabPage6)
        Me.Tab_Q_1.Controls.Add(Me.TabPage7)
        Me.Tab_Q_1.Controls.Add(Me.TabPage8)
        Me.Tab_Q_1.Controls.Add(Me.TabPage9)
        Me.Tab_Q_1.Controls.Add(Me.TabPage10)
        Me.Tab_Q_1.Location = New System.Drawing.Point(-2, 280)
        Me.Tab_Q_1.Name = "Tab_Q_1"
        Me.Tab_Q_1.SelectedIndex = 0
        Me.Tab_Q_1.Size = New System.Drawing.Size(660, 279)
        Me.Tab_Q_1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(652, 253)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Question 2"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.PB_Q2)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Controls.Add(Me.RadioButton4)
        Me.Panel2.Controls.Add(Me.TB_Q2R4)
        Me.Panel2.Controls.Add(Me.TB_Q2R3)
        Me.Panel2.Controls.Add(Me.TB_Q2R2)
        Me.Panel2.Controls.Add(Me.TB_Q2R1)
        Me.Panel2.Controls.Add(Me.TB_Q2)
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 241)
        Me.Panel2.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label26.Location = New System.Drawing.Point(353, 208)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 21)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Image :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label3.Location = New System.Drawing.Point(20, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(303, 21)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label4.Location = New System.Drawing.Point(20, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 21)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Question 2 ?"
        '
        'PB_Q2
        '
        Me.PB_Q2.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q2.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q2.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q2.Name = "PB_Q2"
        Me.PB_Q2.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q2.TabIndex = 19
        Me.PB_Q2.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 17
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 16
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 15
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 14
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'TB_Q2R4
        '
        Me.TB_Q2R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q2R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q2R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q2R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q2R4.Name = "TB_Q2R4"
        Me.TB_Q2R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q2R4.TabIndex = 16
        '
        'TB_Q2R3
        '
        Me.TB_Q2R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q2R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q2R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q2R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q2R3.Name = "TB_Q2R3"
        Me.TB_Q2R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q2R3.TabIndex = 15
        '
        'TB_Q2R2
        '
        Me.TB_Q2R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q2R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q2R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q2R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q2R2.Name = "TB_Q2R2"
        Me.TB_Q2R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q2R2.TabIndex = 14
        '
        'TB_Q2R1
        '
        Me.TB_Q2R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q2R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q2R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q2R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q2R1.Name = "TB_Q2R1"
        Me.TB_Q2R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q2R1.TabIndex = 13
        '
        'TB_Q2
        '
        Me.TB_Q2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q2.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q2.Name = "TB_Q2"
        Me.TB_Q2.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q2.TabIndex = 12
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(652, 253)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Question 3"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.PB_Q3)
        Me.Panel6.Controls.Add(Me.RadioButton5)
        Me.Panel6.Controls.Add(Me.RadioButton6)
        Me.Panel6.Controls.Add(Me.RadioButton7)
        Me.Panel6.Controls.Add(Me.RadioButton8)
        Me.Panel6.Controls.Add(Me.TB_Q3R4)
        Me.Panel6.Controls.Add(Me.TB_Q3R3)
        Me.Panel6.Controls.Add(Me.TB_Q3R2)
        Me.Panel6.Controls.Add(Me.TB_Q3R1)
        Me.Panel6.Controls.Add(Me.TB_Q3)
        Me.Panel6.Location = New System.Drawing.Point(6, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(640, 241)
        Me.Panel6.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label27.Location = New System.Drawing.Point(353, 208)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 21)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Image :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label19.Location = New System.Drawing.Point(20, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(303, 21)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label22.Location = New System.Drawing.Point(20, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 21)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Question 3 ?"
        '
        'PB_Q3
        '
        Me.PB_Q3.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q3.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q3.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q3.Name = "PB_Q3"
        Me.PB_Q3.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q3.TabIndex = 18
        Me.PB_Q3.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 17
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton6.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 16
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton7.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 15
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton8.TabIndex = 14
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'TB_Q3R4
        '
        Me.TB_Q3R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q3R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q3R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q3R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q3R4.Name = "TB_Q3R4"
        Me.TB_Q3R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q3R4.TabIndex = 21
        '
        'TB_Q3R3
        '
        Me.TB_Q3R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q3R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q3R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q3R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q3R3.Name = "TB_Q3R3"
        Me.TB_Q3R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q3R3.TabIndex = 20
        '
        'TB_Q3R2
        '
        Me.TB_Q3R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q3R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q3R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q3R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q3R2.Name = "TB_Q3R2"
        Me.TB_Q3R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q3R2.TabIndex = 19
        '
        'TB_Q3R1
        '
        Me.TB_Q3R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q3R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q3R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q3R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q3R1.Name = "TB_Q3R1"
        Me.TB_Q3R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q3R1.TabIndex = 18
        '
        'TB_Q3
        '
        Me.TB_Q3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q3.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q3.Name = "TB_Q3"
        Me.TB_Q3.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q3.TabIndex = 17
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.Panel7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(652, 253)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Question 4"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.PB_Q4)
        Me.Panel7.Controls.Add(Me.RadioButton9)
        Me.Panel7.Controls.Add(Me.RadioButton10)
        Me.Panel7.Controls.Add(Me.RadioButton11)
        Me.Panel7.Controls.Add(Me.RadioButton12)
        Me.Panel7.Controls.Add(Me.TB_Q4R4)
        Me.Panel7.Controls.Add(Me.TB_Q4R3)
        Me.Panel7.Controls.Add(Me.TB_Q4R2)
        Me.Panel7.Controls.Add(Me.TB_Q4R1)
        Me.Panel7.Controls.Add(Me.TB_Q4)
        Me.Panel7.Location = New System.Drawing.Point(6, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(640, 241)
        Me.Panel7.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label28.Location = New System.Drawing.Point(353, 208)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 21)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "Image :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label17.Location = New System.Drawing.Point(20, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(303, 21)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label18.Location = New System.Drawing.Point(20, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(108, 21)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Question 4 ?"
        '
        'PB_Q4
        '
        Me.PB_Q4.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q4.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q4.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q4.Name = "PB_Q4"
        Me.PB_Q4.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q4.TabIndex = 18
        Me.PB_Q4.TabStop = False
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton9.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton9.TabIndex = 17
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton10.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 16
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton11.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton11.TabIndex = 15
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton12.Checked = True
        Me.RadioButton12.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 14
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'TB_Q4R4
        '
        Me.TB_Q4R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q4R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q4R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q4R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q4R4.Name = "TB_Q4R4"
        Me.TB_Q4R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q4R4.TabIndex = 26
        '
        'TB_Q4R3
        '
        Me.TB_Q4R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q4R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q4R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q4R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q4R3.Name = "TB_Q4R3"
        Me.TB_Q4R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q4R3.TabIndex = 25
        '
        'TB_Q4R2
        '
        Me.TB_Q4R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q4R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q4R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q4R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q4R2.Name = "TB_Q4R2"
        Me.TB_Q4R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q4R2.TabIndex = 24
        '
        'TB_Q4R1
        '
        Me.TB_Q4R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q4R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q4R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q4R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q4R1.Name = "TB_Q4R1"
        Me.TB_Q4R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q4R1.TabIndex = 23
        '
        'TB_Q4
        '
        Me.TB_Q4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q4.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q4.Name = "TB_Q4"
        Me.TB_Q4.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q4.TabIndex = 22
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.Panel8)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(652, 253)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Question 5"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.PB_Q5)
        Me.Panel8.Controls.Add(Me.RadioButton13)
        Me.Panel8.Controls.Add(Me.RadioButton14)
        Me.Panel8.Controls.Add(Me.RadioButton15)
        Me.Panel8.Controls.Add(Me.RadioButton16)
        Me.Panel8.Controls.Add(Me.TB_Q5R4)
        Me.Panel8.Controls.Add(Me.TB_Q5R3)
        Me.Panel8.Controls.Add(Me.TB_Q5R2)
        Me.Panel8.Controls.Add(Me.TB_Q5R1)
        Me.Panel8.Controls.Add(Me.TB_Q5)
        Me.Panel8.Location = New System.Drawing.Point(6, 6)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(640, 241)
        Me.Panel8.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label29.Location = New System.Drawing.Point(353, 208)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 21)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "Image :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label15.Location = New System.Drawing.Point(20, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(303, 21)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label16.Location = New System.Drawing.Point(20, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 21)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Question 5 ?"
        '
        'PB_Q5
        '
        Me.PB_Q5.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q5.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q5.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q5.Name = "PB_Q5"
        Me.PB_Q5.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q5.TabIndex = 18
        Me.PB_Q5.TabStop = False
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton13.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 17
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton14.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 16
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton15.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton15.TabIndex = 15
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton16.Checked = True
        Me.RadioButton16.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton16.TabIndex = 14
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'TB_Q5R4
        '
        Me.TB_Q5R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q5R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q5R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q5R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q5R4.Name = "TB_Q5R4"
        Me.TB_Q5R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q5R4.TabIndex = 31
        '
        'TB_Q5R3
        '
        Me.TB_Q5R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q5R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q5R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q5R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q5R3.Name = "TB_Q5R3"
        Me.TB_Q5R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q5R3.TabIndex = 30
        '
        'TB_Q5R2
        '
        Me.TB_Q5R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q5R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q5R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q5R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q5R2.Name = "TB_Q5R2"
        Me.TB_Q5R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q5R2.TabIndex = 29
        '
        'TB_Q5R1
        '
        Me.TB_Q5R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q5R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q5R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q5R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q5R1.Name = "TB_Q5R1"
        Me.TB_Q5R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q5R1.TabIndex = 28
        '
        'TB_Q5
        '
        Me.TB_Q5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q5.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q5.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q5.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q5.Name = "TB_Q5"
        Me.TB_Q5.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q5.TabIndex = 27
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.Panel9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(652, 253)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Question 6"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Controls.Add(Me.PB_Q6)
        Me.Panel9.Controls.Add(Me.RadioButton17)
        Me.Panel9.Controls.Add(Me.RadioButton18)
        Me.Panel9.Controls.Add(Me.RadioButton19)
        Me.Panel9.Controls.Add(Me.RadioButton20)
        Me.Panel9.Controls.Add(Me.TB_Q6R4)
        Me.Panel9.Controls.Add(Me.TB_Q6R3)
        Me.Panel9.Controls.Add(Me.TB_Q6R2)
        Me.Panel9.Controls.Add(Me.TB_Q6R1)
        Me.Panel9.Controls.Add(Me.TB_Q6)
        Me.Panel9.Location = New System.Drawing.Point(6, 6)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(640, 241)
        Me.Panel9.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label30.Location = New System.Drawing.Point(353, 208)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 21)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "Image :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label13.Location = New System.Drawing.Point(20, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(303, 21)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label14.Location = New System.Drawing.Point(20, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 21)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Question 6 ?"
        '
        'PB_Q6
        '
        Me.PB_Q6.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q6.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q6.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q6.Name = "PB_Q6"
        Me.PB_Q6.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q6.TabIndex = 18
        Me.PB_Q6.TabStop = False
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton17.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton17.TabIndex = 17
        Me.RadioButton17.UseVisualStyleBackColor = False
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton18.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton18.TabIndex = 16
        Me.RadioButton18.UseVisualStyleBackColor = False
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton19.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton19.TabIndex = 15
        Me.RadioButton19.UseVisualStyleBackColor = False
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton20.Checked = True
        Me.RadioButton20.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton20.TabIndex = 14
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = False
        '
        'TB_Q6R4
        '
        Me.TB_Q6R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q6R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q6R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q6R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q6R4.Name = "TB_Q6R4"
        Me.TB_Q6R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q6R4.TabIndex = 36
        '
        'TB_Q6R3
        '
        Me.TB_Q6R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q6R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q6R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q6R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q6R3.Name = "TB_Q6R3"
        Me.TB_Q6R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q6R3.TabIndex = 35
        '
        'TB_Q6R2
        '
        Me.TB_Q6R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q6R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q6R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q6R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q6R2.Name = "TB_Q6R2"
        Me.TB_Q6R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q6R2.TabIndex = 34
        '
        'TB_Q6R1
        '
        Me.TB_Q6R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q6R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q6R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q6R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q6R1.Name = "TB_Q6R1"
        Me.TB_Q6R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q6R1.TabIndex = 33
        '
        'TB_Q6
        '
        Me.TB_Q6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q6.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q6.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q6.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q6.Name = "TB_Q6"
        Me.TB_Q6.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q6.TabIndex = 32
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.Panel10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(652, 253)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Question 7"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel10.Controls.Add(Me.Label31)
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Controls.Add(Me.Label12)
        Me.Panel10.Controls.Add(Me.PB_Q7)
        Me.Panel10.Controls.Add(Me.RadioButton21)
        Me.Panel10.Controls.Add(Me.RadioButton22)
        Me.Panel10.Controls.Add(Me.RadioButton23)
        Me.Panel10.Controls.Add(Me.RadioButton24)
        Me.Panel10.Controls.Add(Me.TB_Q7R4)
        Me.Panel10.Controls.Add(Me.TB_Q7R3)
        Me.Panel10.Controls.Add(Me.TB_Q7R2)
        Me.Panel10.Controls.Add(Me.TB_Q7R1)
        Me.Panel10.Controls.Add(Me.TB_Q7)
        Me.Panel10.Location = New System.Drawing.Point(6, 6)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(640, 241)
        Me.Panel10.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label31.Location = New System.Drawing.Point(353, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 21)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "Image :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label11.Location = New System.Drawing.Point(20, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(303, 21)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label12.Location = New System.Drawing.Point(20, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 21)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Question 7 ?"
        '
        'PB_Q7
        '
        Me.PB_Q7.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q7.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q7.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q7.Name = "PB_Q7"
        Me.PB_Q7.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q7.TabIndex = 18
        Me.PB_Q7.TabStop = False
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton21.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton21.TabIndex = 17
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton22.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton22.TabIndex = 16
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton23.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton23.TabIndex = 15
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton24.Checked = True
        Me.RadioButton24.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton24.TabIndex = 14
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = False
        '
        'TB_Q7R4
        '
        Me.TB_Q7R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q7R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q7R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q7R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q7R4.Name = "TB_Q7R4"
        Me.TB_Q7R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q7R4.TabIndex = 41
        '
        'TB_Q7R3
        '
        Me.TB_Q7R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q7R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q7R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q7R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q7R3.Name = "TB_Q7R3"
        Me.TB_Q7R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q7R3.TabIndex = 40
        '
        'TB_Q7R2
        '
        Me.TB_Q7R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q7R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q7R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q7R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q7R2.Name = "TB_Q7R2"
        Me.TB_Q7R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q7R2.TabIndex = 39
        '
        'TB_Q7R1
        '
        Me.TB_Q7R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q7R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q7R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q7R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q7R1.Name = "TB_Q7R1"
        Me.TB_Q7R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q7R1.TabIndex = 38
        '
        'TB_Q7
        '
        Me.TB_Q7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q7.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q7.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q7.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q7.Name = "TB_Q7"
        Me.TB_Q7.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q7.TabIndex = 37
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.Panel11)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(652, 253)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Question 8"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Silver
        Me.Panel11.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel11.Controls.Add(Me.Label32)
        Me.Panel11.Controls.Add(Me.Label9)
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Controls.Add(Me.PB_Q8)
        Me.Panel11.Controls.Add(Me.RadioButton25)
        Me.Panel11.Controls.Add(Me.RadioButton26)
        Me.Panel11.Controls.Add(Me.RadioButton27)
        Me.Panel11.Controls.Add(Me.RadioButton28)
        Me.Panel11.Controls.Add(Me.TB_Q8R4)
        Me.Panel11.Controls.Add(Me.TB_Q8R3)
        Me.Panel11.Controls.Add(Me.TB_Q8R2)
        Me.Panel11.Controls.Add(Me.TB_Q8R1)
        Me.Panel11.Controls.Add(Me.TB_Q8)
        Me.Panel11.Location = New System.Drawing.Point(6, 6)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(640, 241)
        Me.Panel11.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label32.Location = New System.Drawing.Point(353, 208)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 21)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "Image :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label9.Location = New System.Drawing.Point(20, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(303, 21)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label10.Location = New System.Drawing.Point(20, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 21)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Question 8 ?"
        '
        'PB_Q8
        '
        Me.PB_Q8.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q8.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q8.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q8.Name = "PB_Q8"
        Me.PB_Q8.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q8.TabIndex = 18
        Me.PB_Q8.TabStop = False
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton25.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton25.TabIndex = 17
        Me.RadioButton25.UseVisualStyleBackColor = False
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton26.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton26.TabIndex = 16
        Me.RadioButton26.UseVisualStyleBackColor = False
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton27.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton27.TabIndex = 15
        Me.RadioButton27.UseVisualStyleBackColor = False
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton28.Checked = True
        Me.RadioButton28.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton28.TabIndex = 14
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.UseVisualStyleBackColor = False
        '
        'TB_Q8R4
        '
        Me.TB_Q8R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q8R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q8R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q8R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q8R4.Name = "TB_Q8R4"
        Me.TB_Q8R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q8R4.TabIndex = 46
        '
        'TB_Q8R3
        '
        Me.TB_Q8R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q8R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q8R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q8R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q8R3.Name = "TB_Q8R3"
        Me.TB_Q8R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q8R3.TabIndex = 45
        '
        'TB_Q8R2
        '
        Me.TB_Q8R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q8R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q8R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q8R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q8R2.Name = "TB_Q8R2"
        Me.TB_Q8R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q8R2.TabIndex = 44
        '
        'TB_Q8R1
        '
        Me.TB_Q8R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q8R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q8R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q8R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q8R1.Name = "TB_Q8R1"
        Me.TB_Q8R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q8R1.TabIndex = 43
        '
        'TB_Q8
        '
        Me.TB_Q8.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q8.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q8.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q8.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q8.Name = "TB_Q8"
        Me.TB_Q8.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q8.TabIndex = 42
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.Controls.Add(Me.Panel12)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(652, 253)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Question 9"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel12.Controls.Add(Me.Label33)
        Me.Panel12.Controls.Add(Me.Label7)
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Controls.Add(Me.PB_Q9)
        Me.Panel12.Controls.Add(Me.RadioButton29)
        Me.Panel12.Controls.Add(Me.RadioButton30)
        Me.Panel12.Controls.Add(Me.RadioButton31)
        Me.Panel12.Controls.Add(Me.RadioButton32)
        Me.Panel12.Controls.Add(Me.TB_Q9R4)
        Me.Panel12.Controls.Add(Me.TB_Q9R3)
        Me.Panel12.Controls.Add(Me.TB_Q9R2)
        Me.Panel12.Controls.Add(Me.TB_Q9R1)
        Me.Panel12.Controls.Add(Me.TB_Q9)
        Me.Panel12.Location = New System.Drawing.Point(6, 6)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(640, 241)
        Me.Panel12.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label33.Location = New System.Drawing.Point(353, 208)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 21)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "Image :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label7.Location = New System.Drawing.Point(20, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(303, 21)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label8.Location = New System.Drawing.Point(20, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 21)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Question 9 ?"
        '
        'PB_Q9
        '
        Me.PB_Q9.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q9.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q9.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q9.Name = "PB_Q9"
        Me.PB_Q9.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q9.TabIndex = 18
        Me.PB_Q9.TabStop = False
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton29.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton29.TabIndex = 17
        Me.RadioButton29.UseVisualStyleBackColor = False
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton30.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton30.TabIndex = 16
        Me.RadioButton30.UseVisualStyleBackColor = False
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton31.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton31.TabIndex = 15
        Me.RadioButton31.UseVisualStyleBackColor = False
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton32.Checked = True
        Me.RadioButton32.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton32.TabIndex = 14
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.UseVisualStyleBackColor = False
        '
        'TB_Q9R4
        '
        Me.TB_Q9R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q9R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q9R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q9R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q9R4.Name = "TB_Q9R4"
        Me.TB_Q9R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q9R4.TabIndex = 51
        '
        'TB_Q9R3
        '
        Me.TB_Q9R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q9R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q9R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q9R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q9R3.Name = "TB_Q9R3"
        Me.TB_Q9R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q9R3.TabIndex = 50
        '
        'TB_Q9R2
        '
        Me.TB_Q9R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q9R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q9R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q9R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q9R2.Name = "TB_Q9R2"
        Me.TB_Q9R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q9R2.TabIndex = 49
        '
        'TB_Q9R1
        '
        Me.TB_Q9R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q9R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q9R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q9R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q9R1.Name = "TB_Q9R1"
        Me.TB_Q9R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q9R1.TabIndex = 48
        '
        'TB_Q9
        '
        Me.TB_Q9.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q9.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q9.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q9.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q9.Name = "TB_Q9"
        Me.TB_Q9.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q9.TabIndex = 47
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Black
        Me.TabPage10.Controls.Add(Me.Panel13)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(652, 253)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Question 10"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.BackgroundImage = My.Resources.Resources.planète_terre1
        Me.Panel13.Controls.Add(Me.Label34)
        Me.Panel13.Controls.Add(Me.Label5)
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Controls.Add(Me.PB_Q10)
        Me.Panel13.Controls.Add(Me.RadioButton33)
        Me.Panel13.Controls.Add(Me.RadioButton34)
        Me.Panel13.Controls.Add(Me.RadioButton35)
        Me.Panel13.Controls.Add(Me.RadioButton36)
        Me.Panel13.Controls.Add(Me.TB_Q10R4)
        Me.Panel13.Controls.Add(Me.TB_Q10R3)
        Me.Panel13.Controls.Add(Me.TB_Q10R2)
        Me.Panel13.Controls.Add(Me.TB_Q10R1)
        Me.Panel13.Controls.Add(Me.TB_Q10)
        Me.Panel13.Location = New System.Drawing.Point(6, 6)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(640, 241)
        Me.Panel13.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label34.Location = New System.Drawing.Point(353, 208)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 21)
        Me.Label34.TabIndex = 25
        Me.Label34.Text = "Image :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label5.Location = New System.Drawing.Point(20, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(303, 21)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Réponses : (cocher la bonne réponse)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label6.Location = New System.Drawing.Point(20, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 21)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Question 10 ?"
        '
        'PB_Q10
        '
        Me.PB_Q10.BackColor = System.Drawing.Color.Transparent
        Me.PB_Q10.BackgroundImage = My.Resources.Resources.logorenlatia
        Me.PB_Q10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB_Q10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_Q10.Location = New System.Drawing.Point(429, 76)
        Me.PB_Q10.Name = "PB_Q10"
        Me.PB_Q10.Size = New System.Drawing.Size(200, 153)
        Me.PB_Q10.TabIndex = 18
        Me.PB_Q10.TabStop = False
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton33.Location = New System.Drawing.Point(20, 188)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton33.TabIndex = 17
        Me.RadioButton33.UseVisualStyleBackColor = False
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton34.Location = New System.Drawing.Point(20, 159)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton34.TabIndex = 16
        Me.RadioButton34.UseVisualStyleBackColor = False
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton35.Location = New System.Drawing.Point(20, 130)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton35.TabIndex = 15
        Me.RadioButton35.UseVisualStyleBackColor = False
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton36.Checked = True
        Me.RadioButton36.Location = New System.Drawing.Point(20, 101)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton36.TabIndex = 14
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.UseVisualStyleBackColor = False
        '
        'TB_Q10R4
        '
        Me.TB_Q10R4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q10R4.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q10R4.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q10R4.Location = New System.Drawing.Point(46, 185)
        Me.TB_Q10R4.Name = "TB_Q10R4"
        Me.TB_Q10R4.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q10R4.TabIndex = 56
        '
        'TB_Q10R3
        '
        Me.TB_Q10R3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q10R3.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q10R3.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q10R3.Location = New System.Drawing.Point(46, 156)
        Me.TB_Q10R3.Name = "TB_Q10R3"
        Me.TB_Q10R3.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q10R3.TabIndex = 55
        '
        'TB_Q10R2
        '
        Me.TB_Q10R2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q10R2.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q10R2.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q10R2.Location = New System.Drawing.Point(46, 127)
        Me.TB_Q10R2.Name = "TB_Q10R2"
        Me.TB_Q10R2.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q10R2.TabIndex = 54
        '
        'TB_Q10R1
        '
        Me.TB_Q10R1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q10R1.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q10R1.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q10R1.Location = New System.Drawing.Point(46, 98)
        Me.TB_Q10R1.Name = "TB_Q10R1"
        Me.TB_Q10R1.Size = New System.Drawing.Size(369, 21)
        Me.TB_Q10R1.TabIndex = 53
        '
        'TB_Q10
        '
        Me.TB_Q10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_Q10.Font = New System.Drawing.Font("Berlin Sans FB", 9.0!)
        Me.TB_Q10.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_Q10.Location = New System.Drawing.Point(46, 33)
        Me.TB_Q10.Name = "TB_Q10"
        Me.TB_Q10.Size = New System.Drawing.Size(583, 21)
        Me.TB_Q10.TabIndex = 52
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "quiz files|*.quiz"
        '
        'btn_html
        '
        Me.btn_html.BackColor = System.Drawing.Color.Silver
        Me.btn_html.Enabled = False
        Me.btn_html.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_html.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_html.ForeColor = System.Drawing.Color.GhostWhite
        Me.btn_html.Location = New System.Drawing.Point(528, 95)
        Me.btn_html.Name = "btn_html"
        Me.btn_html.Size = New System.Drawing.Size(111, 38)
        Me.btn_html.TabIndex = 90
        Me.btn_html.Text = "HTML"
        Me.btn_html.UseVisualStyleBackColor = False
        Me.btn_html.Visible = False
        '
        'btn_load
        '
        Me.btn_load.BackColor = System.Drawing.Color.Silver
        Me.btn_load.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_load.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_load.ForeColor = System.Drawing.Color.GhostWhite
        Me.btn_load.Location = New System.Drawing.Point(528, 139)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(111, 38)
        Me.btn_load.TabIndex = 91
        Me.btn_load.Text = "Ouvrir"
        Me.btn_load.UseVisualStyleBackColor = False
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "*.html|*.html"
        '
        'NUD_classe
        '
        Me.NUD_classe.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NUD_classe.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_classe.ForeColor = System.Drawing.Color.GhostWhite
        Me.NUD_classe.Location = New System.Drawing.Point(319, 112)
        Me.NUD_classe.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NUD_classe.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD_classe.Name = "NUD_classe"
        Me.NUD_classe.Size = New System.Drawing.Size(35, 22)
        Me.NUD_classe.TabIndex = 2
        Me.NUD_classe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_classe.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label23.Location = New System.Drawing.Point(35, 113)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(81, 21)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "Matière :"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label24.Location = New System.Drawing.Point(246, 113)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 21)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "Classe :"
        '
        'CB_mat
        '
        Me.CB_mat.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.CB_mat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_mat.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_mat.ForeColor = System.Drawing.Color.GhostWhite
        Me.CB_mat.FormattingEnabled = True
        Me.CB_mat.Items.AddRange(New Object() {"Histoire", "Géographie", "Education civique", "Arts"})
        Me.CB_mat.Location = New System.Drawing.Point(122, 111)
        Me.CB_mat.Name = "CB_mat"
        Me.CB_mat.Size = New System.Drawing.Size(112, 23)
        Me.CB_mat.TabIndex = 1
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        Me.OpenFileDialog2.Filter = "*.jpg;*png;*bmp;*gif;*tif|*.jpg;*png;*bmp;*gif;*tif"
        '
        'TB_NOM
        '
        Me.TB_NOM.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_NOM.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NOM.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_NOM.Location = New System.Drawing.Point(122, 178)
        Me.TB_NOM.Name = "TB_NOM"
        Me.TB_NOM.Size = New System.Drawing.Size(393, 22)
        Me.TB_NOM.TabIndex = 4
        Me.TB_NOM.Text = "tel qu'il apparaîtra sur le site..."
        '
        'TB_ETAB
        '
        Me.TB_ETAB.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_ETAB.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_ETAB.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_ETAB.Location = New System.Drawing.Point(122, 210)
        Me.TB_ETAB.Name = "TB_ETAB"
        Me.TB_ETAB.Size = New System.Drawing.Size(393, 22)
        Me.TB_ETAB.TabIndex = 5
        '
        'TB_VILLE
        '
        Me.TB_VILLE.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TB_VILLE.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_VILLE.ForeColor = System.Drawing.Color.GhostWhite
        Me.TB_VILLE.Location = New System.Drawing.Point(122, 243)
        Me.TB_VILLE.Name = "TB_VILLE"
        Me.TB_VILLE.Size = New System.Drawing.Size(393, 22)
        Me.TB_VILLE.TabIndex = 6
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label35.Location = New System.Drawing.Point(56, 177)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 21)
        Me.Label35.TabIndex = 35
        Me.Label35.Text = "Nom :"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label36.Location = New System.Drawing.Point(39, 209)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 21)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "Collège :"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Berlin Sans FB", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.GhostWhite
        Me.Label37.Location = New System.Drawing.Point(16, 242)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 21)
        Me.Label37.TabIndex = 37
        Me.Label37.Text = "Ville, Pays :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Berlin Sans FB", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(443, 60)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Le Faiseur de Quiz"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.logoentete
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(128, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(382, 37)
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(522, 9)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(119, 15)
        Me.LinkLabel1.TabIndex = 40
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "renlatiaenhistoiregeo"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("Berlin Sans FB", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(540, 28)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(99, 15)
        Me.LinkLabel2.TabIndex = 41
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Les Quiz Existants"
        '
        'Quiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(655, 558)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TB_VILLE)
        Me.Controls.Add(Me.TB_ETAB)
        Me.Controls.Add(Me.TB_NOM)
        Me.Controls.Add(Me.CB_mat)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.NUD_classe)
        Me.Controls.Add(Me.btn_load)
        Me.Controls.Add(Me.btn_html)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TB_Titre)
        Me.Controls.Add(Me.Sauvegarder)
        Me.Controls.Add(Me.Btn_Envoyer)
        Me.Controls.Add(Me.Tab_Q_1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Quiz"
        Me.Text = "Faiseur de Quiz - 20/20 en Histoire-géo - Alvario Nordara"
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PB_Q1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Q_1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PB_Q2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PB_Q3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PB_Q4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PB_Q5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PB_Q6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PB_Q7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PB_Q8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PB_Q9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PB_Q10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_classe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
