Partial Class Form_refuge
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_refuge))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.logopic = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CharacterType_lbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Value1_pic = New System.Windows.Forms.PictureBox()
        Me.Value2_pic = New System.Windows.Forms.PictureBox()
        Me.Value3_pic = New System.Windows.Forms.PictureBox()
        Me.Value6_pic = New System.Windows.Forms.PictureBox()
        Me.Value5_pic = New System.Windows.Forms.PictureBox()
        Me.Value4_pic = New System.Windows.Forms.PictureBox()
        Me.Value12_pic = New System.Windows.Forms.PictureBox()
        Me.Value11_pic = New System.Windows.Forms.PictureBox()
        Me.Value10_pic = New System.Windows.Forms.PictureBox()
        Me.Value9_pic = New System.Windows.Forms.PictureBox()
        Me.Value8_pic = New System.Windows.Forms.PictureBox()
        Me.Value7_pic = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Values_lbl = New System.Windows.Forms.Label()
        Me.Vathmologia_lbl = New System.Windows.Forms.Label()
        Me.lblinfo_1 = New System.Windows.Forms.Label()
        Me.Timer1_typewriting = New System.Windows.Forms.Timer(Me.components)
        Me.lblinfo_2 = New System.Windows.Forms.Label()
        Me.Timer2_startgame = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3_movingintro = New System.Windows.Forms.Timer(Me.components)
        Me.btn_typewriting_ok = New System.Windows.Forms.Button()
        Me.btn_Start = New System.Windows.Forms.Button()
        Me.Timer4_nextblink = New System.Windows.Forms.Timer(Me.components)
        Me.Value1_que = New System.Windows.Forms.PictureBox()
        Me.Value2_que = New System.Windows.Forms.PictureBox()
        Me.Value3_que = New System.Windows.Forms.PictureBox()
        Me.Value1_lbl = New System.Windows.Forms.Label()
        Me.Value1_helps_lbl = New System.Windows.Forms.Label()
        Me.Value2_helps_lbl = New System.Windows.Forms.Label()
        Me.Value2_lbl = New System.Windows.Forms.Label()
        Me.Value3_helps_lbl = New System.Windows.Forms.Label()
        Me.Value3_lbl = New System.Windows.Forms.Label()
        Me.Value4_helps_lbl = New System.Windows.Forms.Label()
        Me.Value4_lbl = New System.Windows.Forms.Label()
        Me.Value5_helps_lbl = New System.Windows.Forms.Label()
        Me.Value5_lbl = New System.Windows.Forms.Label()
        Me.Value6_helps_lbl = New System.Windows.Forms.Label()
        Me.Value6_lbl = New System.Windows.Forms.Label()
        Me.Value7_helps_lbl = New System.Windows.Forms.Label()
        Me.Value7_lbl = New System.Windows.Forms.Label()
        Me.Value8_helps_lbl = New System.Windows.Forms.Label()
        Me.Value8_lbl = New System.Windows.Forms.Label()
        Me.Value9_helps_lbl = New System.Windows.Forms.Label()
        Me.Value9_lbl = New System.Windows.Forms.Label()
        Me.Value10_helps_lbl = New System.Windows.Forms.Label()
        Me.Value10_lbl = New System.Windows.Forms.Label()
        Me.Value11_helps_lbl = New System.Windows.Forms.Label()
        Me.Value11_lbl = New System.Windows.Forms.Label()
        Me.Value12_helps_lbl = New System.Windows.Forms.Label()
        Me.Value12_lbl = New System.Windows.Forms.Label()
        Me.Value_answer_txt = New System.Windows.Forms.TextBox()
        Me.Values_answer_btn = New System.Windows.Forms.Button()
        Me.False_lbl = New System.Windows.Forms.Label()
        Me.Timer5_falseblink = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Value_current_lbl = New System.Windows.Forms.Label()
        Me.lbl_answer1 = New System.Windows.Forms.Label()
        Me.lbl_answer2 = New System.Windows.Forms.Label()
        Me.lbl_answer3 = New System.Windows.Forms.Label()
        Me.lbl_hint1 = New System.Windows.Forms.Label()
        Me.Timer2_startgame_lbl = New System.Windows.Forms.Label()
        Me.Correct_lbl = New System.Windows.Forms.Label()
        Me.Timer5_falseblink_lbl = New System.Windows.Forms.Label()
        Me.Timer6_correctblink = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6_correctblink_lbl = New System.Windows.Forms.Label()
        Me.Value1_solved_lbl = New System.Windows.Forms.Label()
        Me.Value2_solved_lbl = New System.Windows.Forms.Label()
        Me.Value3_solved_lbl = New System.Windows.Forms.Label()
        Me.Value4_solved_lbl = New System.Windows.Forms.Label()
        Me.Value5_solved_lbl = New System.Windows.Forms.Label()
        Me.Value6_solved_lbl = New System.Windows.Forms.Label()
        Me.Value7_solved_lbl = New System.Windows.Forms.Label()
        Me.Value8_solved_lbl = New System.Windows.Forms.Label()
        Me.Value9_solved_lbl = New System.Windows.Forms.Label()
        Me.Value10_solved_lbl = New System.Windows.Forms.Label()
        Me.Value11_solved_lbl = New System.Windows.Forms.Label()
        Me.Value12_solved_lbl = New System.Windows.Forms.Label()
        Me.VathmologiaPlus_lbl = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logopic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value1_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value2_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value3_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value6_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value5_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value4_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value12_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value11_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value10_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value9_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value8_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value7_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value1_que, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value2_que, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Value3_que, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.erasmus
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(17, 625)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(122, 627)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(854, 30)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.UseCompatibleTextRendering = True
        '
        'logopic
        '
        Me.logopic.BackColor = System.Drawing.Color.Transparent
        Me.logopic.Image = My.Resources.Resources.modernod_logo
        Me.logopic.Location = New System.Drawing.Point(17, 1)
        Me.logopic.Name = "logopic"
        Me.logopic.Size = New System.Drawing.Size(256, 117)
        Me.logopic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.logopic.TabIndex = 4
        Me.logopic.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.refugee
        Me.PictureBox2.Location = New System.Drawing.Point(17, 433)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(99, 156)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'CharacterType_lbl
        '
        Me.CharacterType_lbl.BackColor = System.Drawing.Color.Black
        Me.CharacterType_lbl.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CharacterType_lbl.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CharacterType_lbl.Location = New System.Drawing.Point(-3, 301)
        Me.CharacterType_lbl.Name = "CharacterType_lbl"
        Me.CharacterType_lbl.Size = New System.Drawing.Size(219, 26)
        Me.CharacterType_lbl.TabIndex = 11
        Me.CharacterType_lbl.Text = "Πρόσφυγας"
        Me.CharacterType_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(-3, 337)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 26)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Συνολικοί Πόντοι:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Value1_pic
        '
        Me.Value1_pic.Enabled = False
        Me.Value1_pic.Location = New System.Drawing.Point(287, 415)
        Me.Value1_pic.Name = "Value1_pic"
        Me.Value1_pic.Size = New System.Drawing.Size(92, 89)
        Me.Value1_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value1_pic.TabIndex = 15
        Me.Value1_pic.TabStop = False
        '
        'Value2_pic
        '
        Me.Value2_pic.Enabled = False
        Me.Value2_pic.Location = New System.Drawing.Point(397, 415)
        Me.Value2_pic.Name = "Value2_pic"
        Me.Value2_pic.Size = New System.Drawing.Size(92, 89)
        Me.Value2_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value2_pic.TabIndex = 16
        Me.Value2_pic.TabStop = False
        '
        'Value3_pic
        '
        Me.Value3_pic.Enabled = False
        Me.Value3_pic.Location = New System.Drawing.Point(508, 415)
        Me.Value3_pic.Name = "Value3_pic"
        Me.Value3_pic.Size = New System.Drawing.Size(92, 89)
        Me.Value3_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value3_pic.TabIndex = 17
        Me.Value3_pic.TabStop = False
        '
        'Value6_pic
        '
        Me.Value6_pic.Enabled = False
        Me.Value6_pic.Location = New System.Drawing.Point(845, 415)
        Me.Value6_pic.Name = "Value6_pic"
        Me.Value6_pic.Size = New System.Drawing.Size(97, 89)
        Me.Value6_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value6_pic.TabIndex = 20
        Me.Value6_pic.TabStop = False
        '
        'Value5_pic
        '
        Me.Value5_pic.Enabled = False
        Me.Value5_pic.Location = New System.Drawing.Point(732, 415)
        Me.Value5_pic.Name = "Value5_pic"
        Me.Value5_pic.Size = New System.Drawing.Size(96, 89)
        Me.Value5_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value5_pic.TabIndex = 19
        Me.Value5_pic.TabStop = False
        '
        'Value4_pic
        '
        Me.Value4_pic.Enabled = False
        Me.Value4_pic.Location = New System.Drawing.Point(618, 415)
        Me.Value4_pic.Name = "Value4_pic"
        Me.Value4_pic.Size = New System.Drawing.Size(96, 89)
        Me.Value4_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value4_pic.TabIndex = 18
        Me.Value4_pic.TabStop = False
        '
        'Value12_pic
        '
        Me.Value12_pic.Enabled = False
        Me.Value12_pic.Location = New System.Drawing.Point(845, 519)
        Me.Value12_pic.Name = "Value12_pic"
        Me.Value12_pic.Size = New System.Drawing.Size(97, 89)
        Me.Value12_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value12_pic.TabIndex = 26
        Me.Value12_pic.TabStop = False
        '
        'Value11_pic
        '
        Me.Value11_pic.Enabled = False
        Me.Value11_pic.Location = New System.Drawing.Point(732, 519)
        Me.Value11_pic.Name = "Value11_pic"
        Me.Value11_pic.Size = New System.Drawing.Size(96, 89)
        Me.Value11_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value11_pic.TabIndex = 25
        Me.Value11_pic.TabStop = False
        '
        'Value10_pic
        '
        Me.Value10_pic.Enabled = False
        Me.Value10_pic.Location = New System.Drawing.Point(618, 519)
        Me.Value10_pic.Name = "Value10_pic"
        Me.Value10_pic.Size = New System.Drawing.Size(96, 89)
        Me.Value10_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value10_pic.TabIndex = 24
        Me.Value10_pic.TabStop = False
        '
        'Value9_pic
        '
        Me.Value9_pic.Enabled = False
        Me.Value9_pic.Location = New System.Drawing.Point(508, 519)
        Me.Value9_pic.Name = "Value9_pic"
        Me.Value9_pic.Size = New System.Drawing.Size(92, 89)
        Me.Value9_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value9_pic.TabIndex = 23
        Me.Value9_pic.TabStop = False
        '
        'Value8_pic
        '
        Me.Value8_pic.Enabled = False
        Me.Value8_pic.Location = New System.Drawing.Point(397, 519)
        Me.Value8_pic.Name = "Value8_pic"
        Me.Value8_pic.Size = New System.Drawing.Size(92, 89)
        Me.Value8_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value8_pic.TabIndex = 22
        Me.Value8_pic.TabStop = False
        '
        'Value7_pic
        '
        Me.Value7_pic.Enabled = False
        Me.Value7_pic.Location = New System.Drawing.Point(287, 519)
        Me.Value7_pic.Name = "Value7_pic"
        Me.Value7_pic.Size = New System.Drawing.Size(92, 89)
        Me.Value7_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Value7_pic.TabIndex = 21
        Me.Value7_pic.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.PeachPuff
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.background_suitcase
        Me.PictureBox3.Image = My.Resources.Resources.suitcase
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(141, 466)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(121, 90)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.background_suitcase
        Me.PictureBox4.Location = New System.Drawing.Point(-3, 390)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1000, 227)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 27
        Me.PictureBox4.TabStop = False
        '
        'Values_lbl
        '
        Me.Values_lbl.BackColor = System.Drawing.SystemColors.WindowText
        Me.Values_lbl.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Values_lbl.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Values_lbl.Location = New System.Drawing.Point(52, 377)
        Me.Values_lbl.Name = "Values_lbl"
        Me.Values_lbl.Size = New System.Drawing.Size(945, 26)
        Me.Values_lbl.TabIndex = 28
        Me.Values_lbl.Text = "Αξίες"
        '
        'Vathmologia_lbl
        '
        Me.Vathmologia_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Vathmologia_lbl.Font = New System.Drawing.Font("Arial Black", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vathmologia_lbl.Location = New System.Drawing.Point(221, 327)
        Me.Vathmologia_lbl.Name = "Vathmologia_lbl"
        Me.Vathmologia_lbl.Size = New System.Drawing.Size(73, 46)
        Me.Vathmologia_lbl.TabIndex = 29
        Me.Vathmologia_lbl.Text = "0"
        Me.Vathmologia_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblinfo_1
        '
        Me.lblinfo_1.BackColor = System.Drawing.Color.Transparent
        Me.lblinfo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblinfo_1.Location = New System.Drawing.Point(-1, 229)
        Me.lblinfo_1.Name = "lblinfo_1"
        Me.lblinfo_1.Size = New System.Drawing.Size(217, 62)
        Me.lblinfo_1.TabIndex = 30
        Me.lblinfo_1.Text = "Επίπεδο1: Βρες τις κυριότερες αξίες - στόχους της ΕΕ χρησιμοποιώντας όσο το δυνατό" & _
    " λιγότερες βοήθειες."
        Me.lblinfo_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblinfo_1.Visible = False
        '
        'Timer1_typewriting
        '
        Me.Timer1_typewriting.Interval = 10
        '
        'lblinfo_2
        '
        Me.lblinfo_2.BackColor = System.Drawing.Color.White
        Me.lblinfo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblinfo_2.Font = New System.Drawing.Font("Courier New", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinfo_2.Location = New System.Drawing.Point(280, 7)
        Me.lblinfo_2.Name = "lblinfo_2"
        Me.lblinfo_2.Size = New System.Drawing.Size(680, 343)
        Me.lblinfo_2.TabIndex = 31
        Me.lblinfo_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblinfo_2.Visible = False
        '
        'Timer2_startgame
        '
        Me.Timer2_startgame.Interval = 300
        '
        'Timer3_movingintro
        '
        Me.Timer3_movingintro.Interval = 50
        '
        'btn_typewriting_ok
        '
        Me.btn_typewriting_ok.Location = New System.Drawing.Point(855, 353)
        Me.btn_typewriting_ok.Name = "btn_typewriting_ok"
        Me.btn_typewriting_ok.Size = New System.Drawing.Size(105, 23)
        Me.btn_typewriting_ok.TabIndex = 32
        Me.btn_typewriting_ok.Text = "Συνέχεια >"
        Me.btn_typewriting_ok.UseVisualStyleBackColor = True
        Me.btn_typewriting_ok.Visible = False
        '
        'btn_Start
        '
        Me.btn_Start.BackColor = System.Drawing.Color.DarkTurquoise
        Me.btn_Start.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveCaption
        Me.btn_Start.Location = New System.Drawing.Point(17, 158)
        Me.btn_Start.Name = "btn_Start"
        Me.btn_Start.Size = New System.Drawing.Size(256, 46)
        Me.btn_Start.TabIndex = 33
        Me.btn_Start.Text = "Έναρξη"
        Me.btn_Start.UseVisualStyleBackColor = False
        '
        'Timer4_nextblink
        '
        Me.Timer4_nextblink.Interval = 50
        '
        'Value1_que
        '
        Me.Value1_que.Enabled = False
        Me.Value1_que.Image = My.Resources.Resources.v1
        Me.Value1_que.Location = New System.Drawing.Point(341, 32)
        Me.Value1_que.Name = "Value1_que"
        Me.Value1_que.Size = New System.Drawing.Size(148, 222)
        Me.Value1_que.TabIndex = 34
        Me.Value1_que.TabStop = False
        Me.Value1_que.Visible = False
        '
        'Value2_que
        '
        Me.Value2_que.Enabled = False
        Me.Value2_que.Image = My.Resources.Resources.h1
        Me.Value2_que.Location = New System.Drawing.Point(522, 32)
        Me.Value2_que.Name = "Value2_que"
        Me.Value2_que.Size = New System.Drawing.Size(148, 222)
        Me.Value2_que.TabIndex = 35
        Me.Value2_que.TabStop = False
        Me.Value2_que.Visible = False
        '
        'Value3_que
        '
        Me.Value3_que.Enabled = False
        Me.Value3_que.Image = My.Resources.Resources.h1
        Me.Value3_que.Location = New System.Drawing.Point(702, 32)
        Me.Value3_que.Name = "Value3_que"
        Me.Value3_que.Size = New System.Drawing.Size(148, 222)
        Me.Value3_que.TabIndex = 36
        Me.Value3_que.TabStop = False
        Me.Value3_que.Visible = False
        '
        'Value1_lbl
        '
        Me.Value1_lbl.AutoSize = True
        Me.Value1_lbl.Location = New System.Drawing.Point(304, 491)
        Me.Value1_lbl.Name = "Value1_lbl"
        Me.Value1_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value1_lbl.TabIndex = 37
        Me.Value1_lbl.Text = "0"
        Me.Value1_lbl.Visible = False
        '
        'Value1_helps_lbl
        '
        Me.Value1_helps_lbl.AutoSize = True
        Me.Value1_helps_lbl.Location = New System.Drawing.Point(324, 491)
        Me.Value1_helps_lbl.Name = "Value1_helps_lbl"
        Me.Value1_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value1_helps_lbl.TabIndex = 38
        Me.Value1_helps_lbl.Text = "1"
        Me.Value1_helps_lbl.Visible = False
        '
        'Value2_helps_lbl
        '
        Me.Value2_helps_lbl.AutoSize = True
        Me.Value2_helps_lbl.Location = New System.Drawing.Point(446, 491)
        Me.Value2_helps_lbl.Name = "Value2_helps_lbl"
        Me.Value2_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value2_helps_lbl.TabIndex = 40
        Me.Value2_helps_lbl.Text = "1"
        Me.Value2_helps_lbl.Visible = False
        '
        'Value2_lbl
        '
        Me.Value2_lbl.AutoSize = True
        Me.Value2_lbl.Location = New System.Drawing.Point(426, 491)
        Me.Value2_lbl.Name = "Value2_lbl"
        Me.Value2_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value2_lbl.TabIndex = 39
        Me.Value2_lbl.Text = "0"
        Me.Value2_lbl.Visible = False
        '
        'Value3_helps_lbl
        '
        Me.Value3_helps_lbl.AutoSize = True
        Me.Value3_helps_lbl.Location = New System.Drawing.Point(556, 491)
        Me.Value3_helps_lbl.Name = "Value3_helps_lbl"
        Me.Value3_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value3_helps_lbl.TabIndex = 42
        Me.Value3_helps_lbl.Text = "1"
        Me.Value3_helps_lbl.Visible = False
        '
        'Value3_lbl
        '
        Me.Value3_lbl.AutoSize = True
        Me.Value3_lbl.Location = New System.Drawing.Point(536, 491)
        Me.Value3_lbl.Name = "Value3_lbl"
        Me.Value3_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value3_lbl.TabIndex = 41
        Me.Value3_lbl.Text = "0"
        Me.Value3_lbl.Visible = False
        '
        'Value4_helps_lbl
        '
        Me.Value4_helps_lbl.AutoSize = True
        Me.Value4_helps_lbl.Location = New System.Drawing.Point(670, 491)
        Me.Value4_helps_lbl.Name = "Value4_helps_lbl"
        Me.Value4_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value4_helps_lbl.TabIndex = 44
        Me.Value4_helps_lbl.Text = "1"
        Me.Value4_helps_lbl.Visible = False
        '
        'Value4_lbl
        '
        Me.Value4_lbl.AutoSize = True
        Me.Value4_lbl.Location = New System.Drawing.Point(650, 491)
        Me.Value4_lbl.Name = "Value4_lbl"
        Me.Value4_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value4_lbl.TabIndex = 43
        Me.Value4_lbl.Text = "0"
        Me.Value4_lbl.Visible = False
        '
        'Value5_helps_lbl
        '
        Me.Value5_helps_lbl.AutoSize = True
        Me.Value5_helps_lbl.Location = New System.Drawing.Point(781, 491)
        Me.Value5_helps_lbl.Name = "Value5_helps_lbl"
        Me.Value5_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value5_helps_lbl.TabIndex = 46
        Me.Value5_helps_lbl.Text = "1"
        Me.Value5_helps_lbl.Visible = False
        '
        'Value5_lbl
        '
        Me.Value5_lbl.AutoSize = True
        Me.Value5_lbl.Location = New System.Drawing.Point(761, 491)
        Me.Value5_lbl.Name = "Value5_lbl"
        Me.Value5_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value5_lbl.TabIndex = 45
        Me.Value5_lbl.Text = "0"
        Me.Value5_lbl.Visible = False
        '
        'Value6_helps_lbl
        '
        Me.Value6_helps_lbl.AutoSize = True
        Me.Value6_helps_lbl.Location = New System.Drawing.Point(895, 491)
        Me.Value6_helps_lbl.Name = "Value6_helps_lbl"
        Me.Value6_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value6_helps_lbl.TabIndex = 48
        Me.Value6_helps_lbl.Text = "1"
        Me.Value6_helps_lbl.Visible = False
        '
        'Value6_lbl
        '
        Me.Value6_lbl.AutoSize = True
        Me.Value6_lbl.Location = New System.Drawing.Point(875, 491)
        Me.Value6_lbl.Name = "Value6_lbl"
        Me.Value6_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value6_lbl.TabIndex = 47
        Me.Value6_lbl.Text = "0"
        Me.Value6_lbl.Visible = False
        '
        'Value7_helps_lbl
        '
        Me.Value7_helps_lbl.AutoSize = True
        Me.Value7_helps_lbl.Location = New System.Drawing.Point(324, 595)
        Me.Value7_helps_lbl.Name = "Value7_helps_lbl"
        Me.Value7_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value7_helps_lbl.TabIndex = 50
        Me.Value7_helps_lbl.Text = "1"
        Me.Value7_helps_lbl.Visible = False
        '
        'Value7_lbl
        '
        Me.Value7_lbl.AutoSize = True
        Me.Value7_lbl.Location = New System.Drawing.Point(304, 595)
        Me.Value7_lbl.Name = "Value7_lbl"
        Me.Value7_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value7_lbl.TabIndex = 49
        Me.Value7_lbl.Text = "0"
        Me.Value7_lbl.Visible = False
        '
        'Value8_helps_lbl
        '
        Me.Value8_helps_lbl.AutoSize = True
        Me.Value8_helps_lbl.Location = New System.Drawing.Point(446, 595)
        Me.Value8_helps_lbl.Name = "Value8_helps_lbl"
        Me.Value8_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value8_helps_lbl.TabIndex = 52
        Me.Value8_helps_lbl.Text = "1"
        Me.Value8_helps_lbl.Visible = False
        '
        'Value8_lbl
        '
        Me.Value8_lbl.AutoSize = True
        Me.Value8_lbl.Location = New System.Drawing.Point(426, 595)
        Me.Value8_lbl.Name = "Value8_lbl"
        Me.Value8_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value8_lbl.TabIndex = 51
        Me.Value8_lbl.Text = "0"
        Me.Value8_lbl.Visible = False
        '
        'Value9_helps_lbl
        '
        Me.Value9_helps_lbl.AutoSize = True
        Me.Value9_helps_lbl.Location = New System.Drawing.Point(556, 595)
        Me.Value9_helps_lbl.Name = "Value9_helps_lbl"
        Me.Value9_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value9_helps_lbl.TabIndex = 54
        Me.Value9_helps_lbl.Text = "1"
        Me.Value9_helps_lbl.Visible = False
        '
        'Value9_lbl
        '
        Me.Value9_lbl.AutoSize = True
        Me.Value9_lbl.Location = New System.Drawing.Point(536, 595)
        Me.Value9_lbl.Name = "Value9_lbl"
        Me.Value9_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value9_lbl.TabIndex = 53
        Me.Value9_lbl.Text = "0"
        Me.Value9_lbl.Visible = False
        '
        'Value10_helps_lbl
        '
        Me.Value10_helps_lbl.AutoSize = True
        Me.Value10_helps_lbl.Location = New System.Drawing.Point(670, 595)
        Me.Value10_helps_lbl.Name = "Value10_helps_lbl"
        Me.Value10_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value10_helps_lbl.TabIndex = 56
        Me.Value10_helps_lbl.Text = "1"
        Me.Value10_helps_lbl.Visible = False
        '
        'Value10_lbl
        '
        Me.Value10_lbl.AutoSize = True
        Me.Value10_lbl.Location = New System.Drawing.Point(650, 595)
        Me.Value10_lbl.Name = "Value10_lbl"
        Me.Value10_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value10_lbl.TabIndex = 55
        Me.Value10_lbl.Text = "0"
        Me.Value10_lbl.Visible = False
        '
        'Value11_helps_lbl
        '
        Me.Value11_helps_lbl.AutoSize = True
        Me.Value11_helps_lbl.Location = New System.Drawing.Point(781, 595)
        Me.Value11_helps_lbl.Name = "Value11_helps_lbl"
        Me.Value11_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value11_helps_lbl.TabIndex = 58
        Me.Value11_helps_lbl.Text = "1"
        Me.Value11_helps_lbl.Visible = False
        '
        'Value11_lbl
        '
        Me.Value11_lbl.AutoSize = True
        Me.Value11_lbl.Location = New System.Drawing.Point(761, 595)
        Me.Value11_lbl.Name = "Value11_lbl"
        Me.Value11_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value11_lbl.TabIndex = 57
        Me.Value11_lbl.Text = "0"
        Me.Value11_lbl.Visible = False
        '
        'Value12_helps_lbl
        '
        Me.Value12_helps_lbl.AutoSize = True
        Me.Value12_helps_lbl.Location = New System.Drawing.Point(895, 595)
        Me.Value12_helps_lbl.Name = "Value12_helps_lbl"
        Me.Value12_helps_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value12_helps_lbl.TabIndex = 60
        Me.Value12_helps_lbl.Text = "1"
        Me.Value12_helps_lbl.Visible = False
        '
        'Value12_lbl
        '
        Me.Value12_lbl.AutoSize = True
        Me.Value12_lbl.Location = New System.Drawing.Point(875, 595)
        Me.Value12_lbl.Name = "Value12_lbl"
        Me.Value12_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value12_lbl.TabIndex = 59
        Me.Value12_lbl.Text = "0"
        Me.Value12_lbl.Visible = False
        '
        'Value_answer_txt
        '
        Me.Value_answer_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Value_answer_txt.Location = New System.Drawing.Point(341, 278)
        Me.Value_answer_txt.Name = "Value_answer_txt"
        Me.Value_answer_txt.Size = New System.Drawing.Size(509, 38)
        Me.Value_answer_txt.TabIndex = 61
        Me.Value_answer_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Value_answer_txt.Visible = False
        '
        'Values_answer_btn
        '
        Me.Values_answer_btn.BackColor = System.Drawing.Color.Thistle
        Me.Values_answer_btn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Values_answer_btn.ForeColor = System.Drawing.Color.DarkRed
        Me.Values_answer_btn.Location = New System.Drawing.Point(508, 320)
        Me.Values_answer_btn.Name = "Values_answer_btn"
        Me.Values_answer_btn.Size = New System.Drawing.Size(176, 43)
        Me.Values_answer_btn.TabIndex = 62
        Me.Values_answer_btn.Text = "ΕΛΕΓΧΟΣ ΑΠΑΝΤΗΣΗΣ"
        Me.Values_answer_btn.UseVisualStyleBackColor = False
        Me.Values_answer_btn.Visible = False
        '
        'False_lbl
        '
        Me.False_lbl.AutoSize = True
        Me.False_lbl.BackColor = System.Drawing.Color.DarkRed
        Me.False_lbl.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.False_lbl.ForeColor = System.Drawing.Color.White
        Me.False_lbl.Location = New System.Drawing.Point(521, 254)
        Me.False_lbl.Name = "False_lbl"
        Me.False_lbl.Size = New System.Drawing.Size(159, 23)
        Me.False_lbl.TabIndex = 63
        Me.False_lbl.Text = "ΛΑΘΟΣ ΑΠΑΝΤΗΣΗ"
        Me.False_lbl.Visible = False
        '
        'Timer5_falseblink
        '
        Me.Timer5_falseblink.Interval = 500
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Location = New System.Drawing.Point(18, 138)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(256, 49)
        Me.Button1.TabIndex = 64
        Me.Button1.Text = "ΠΑΙΞΕ"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Value_current_lbl
        '
        Me.Value_current_lbl.AutoSize = True
        Me.Value_current_lbl.Location = New System.Drawing.Point(690, 336)
        Me.Value_current_lbl.Name = "Value_current_lbl"
        Me.Value_current_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value_current_lbl.TabIndex = 65
        Me.Value_current_lbl.Text = "0"
        Me.Value_current_lbl.Visible = False
        '
        'lbl_answer1
        '
        Me.lbl_answer1.AutoSize = True
        Me.lbl_answer1.Location = New System.Drawing.Point(341, 327)
        Me.lbl_answer1.Name = "lbl_answer1"
        Me.lbl_answer1.Size = New System.Drawing.Size(48, 13)
        Me.lbl_answer1.TabIndex = 66
        Me.lbl_answer1.Text = "Answer1"
        Me.lbl_answer1.Visible = False
        '
        'lbl_answer2
        '
        Me.lbl_answer2.AutoSize = True
        Me.lbl_answer2.Location = New System.Drawing.Point(341, 343)
        Me.lbl_answer2.Name = "lbl_answer2"
        Me.lbl_answer2.Size = New System.Drawing.Size(48, 13)
        Me.lbl_answer2.TabIndex = 67
        Me.lbl_answer2.Text = "Answer2"
        Me.lbl_answer2.Visible = False
        '
        'lbl_answer3
        '
        Me.lbl_answer3.AutoSize = True
        Me.lbl_answer3.Location = New System.Drawing.Point(341, 359)
        Me.lbl_answer3.Name = "lbl_answer3"
        Me.lbl_answer3.Size = New System.Drawing.Size(48, 13)
        Me.lbl_answer3.TabIndex = 68
        Me.lbl_answer3.Text = "Answer3"
        Me.lbl_answer3.Visible = False
        '
        'lbl_hint1
        '
        Me.lbl_hint1.BackColor = System.Drawing.Color.Coral
        Me.lbl_hint1.Location = New System.Drawing.Point(784, 319)
        Me.lbl_hint1.Name = "lbl_hint1"
        Me.lbl_hint1.Size = New System.Drawing.Size(66, 20)
        Me.lbl_hint1.TabIndex = 69
        Me.lbl_hint1.Text = "2 Λέξεις"
        Me.lbl_hint1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_hint1.Visible = False
        '
        'Timer2_startgame_lbl
        '
        Me.Timer2_startgame_lbl.AutoSize = True
        Me.Timer2_startgame_lbl.Location = New System.Drawing.Point(138, 433)
        Me.Timer2_startgame_lbl.Name = "Timer2_startgame_lbl"
        Me.Timer2_startgame_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Timer2_startgame_lbl.TabIndex = 70
        Me.Timer2_startgame_lbl.Text = "1"
        Me.Timer2_startgame_lbl.Visible = False
        '
        'Correct_lbl
        '
        Me.Correct_lbl.AutoSize = True
        Me.Correct_lbl.BackColor = System.Drawing.Color.LimeGreen
        Me.Correct_lbl.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Correct_lbl.ForeColor = System.Drawing.Color.White
        Me.Correct_lbl.Location = New System.Drawing.Point(523, 254)
        Me.Correct_lbl.Name = "Correct_lbl"
        Me.Correct_lbl.Size = New System.Drawing.Size(154, 23)
        Me.Correct_lbl.TabIndex = 71
        Me.Correct_lbl.Text = "ΣΩΣΤΗ ΑΠΑΝΤΗΣΗ"
        Me.Correct_lbl.Visible = False
        '
        'Timer5_falseblink_lbl
        '
        Me.Timer5_falseblink_lbl.AutoSize = True
        Me.Timer5_falseblink_lbl.Location = New System.Drawing.Point(157, 433)
        Me.Timer5_falseblink_lbl.Name = "Timer5_falseblink_lbl"
        Me.Timer5_falseblink_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Timer5_falseblink_lbl.TabIndex = 72
        Me.Timer5_falseblink_lbl.Text = "1"
        Me.Timer5_falseblink_lbl.Visible = False
        '
        'Timer6_correctblink
        '
        Me.Timer6_correctblink.Interval = 500
        '
        'Timer6_correctblink_lbl
        '
        Me.Timer6_correctblink_lbl.AutoSize = True
        Me.Timer6_correctblink_lbl.Location = New System.Drawing.Point(176, 433)
        Me.Timer6_correctblink_lbl.Name = "Timer6_correctblink_lbl"
        Me.Timer6_correctblink_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Timer6_correctblink_lbl.TabIndex = 73
        Me.Timer6_correctblink_lbl.Text = "1"
        Me.Timer6_correctblink_lbl.Visible = False
        '
        'Value1_solved_lbl
        '
        Me.Value1_solved_lbl.AutoSize = True
        Me.Value1_solved_lbl.Location = New System.Drawing.Point(343, 491)
        Me.Value1_solved_lbl.Name = "Value1_solved_lbl"
        Me.Value1_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value1_solved_lbl.TabIndex = 74
        Me.Value1_solved_lbl.Text = "0"
        Me.Value1_solved_lbl.Visible = False
        '
        'Value2_solved_lbl
        '
        Me.Value2_solved_lbl.AutoSize = True
        Me.Value2_solved_lbl.Location = New System.Drawing.Point(465, 491)
        Me.Value2_solved_lbl.Name = "Value2_solved_lbl"
        Me.Value2_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value2_solved_lbl.TabIndex = 75
        Me.Value2_solved_lbl.Text = "0"
        Me.Value2_solved_lbl.Visible = False
        '
        'Value3_solved_lbl
        '
        Me.Value3_solved_lbl.AutoSize = True
        Me.Value3_solved_lbl.Location = New System.Drawing.Point(575, 491)
        Me.Value3_solved_lbl.Name = "Value3_solved_lbl"
        Me.Value3_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value3_solved_lbl.TabIndex = 76
        Me.Value3_solved_lbl.Text = "0"
        Me.Value3_solved_lbl.Visible = False
        '
        'Value4_solved_lbl
        '
        Me.Value4_solved_lbl.AutoSize = True
        Me.Value4_solved_lbl.Location = New System.Drawing.Point(689, 491)
        Me.Value4_solved_lbl.Name = "Value4_solved_lbl"
        Me.Value4_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value4_solved_lbl.TabIndex = 77
        Me.Value4_solved_lbl.Text = "0"
        Me.Value4_solved_lbl.Visible = False
        '
        'Value5_solved_lbl
        '
        Me.Value5_solved_lbl.AutoSize = True
        Me.Value5_solved_lbl.Location = New System.Drawing.Point(800, 491)
        Me.Value5_solved_lbl.Name = "Value5_solved_lbl"
        Me.Value5_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value5_solved_lbl.TabIndex = 78
        Me.Value5_solved_lbl.Text = "0"
        Me.Value5_solved_lbl.Visible = False
        '
        'Value6_solved_lbl
        '
        Me.Value6_solved_lbl.AutoSize = True
        Me.Value6_solved_lbl.Location = New System.Drawing.Point(914, 491)
        Me.Value6_solved_lbl.Name = "Value6_solved_lbl"
        Me.Value6_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value6_solved_lbl.TabIndex = 79
        Me.Value6_solved_lbl.Text = "0"
        Me.Value6_solved_lbl.Visible = False
        '
        'Value7_solved_lbl
        '
        Me.Value7_solved_lbl.AutoSize = True
        Me.Value7_solved_lbl.Location = New System.Drawing.Point(343, 595)
        Me.Value7_solved_lbl.Name = "Value7_solved_lbl"
        Me.Value7_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value7_solved_lbl.TabIndex = 80
        Me.Value7_solved_lbl.Text = "0"
        Me.Value7_solved_lbl.Visible = False
        '
        'Value8_solved_lbl
        '
        Me.Value8_solved_lbl.AutoSize = True
        Me.Value8_solved_lbl.Location = New System.Drawing.Point(465, 595)
        Me.Value8_solved_lbl.Name = "Value8_solved_lbl"
        Me.Value8_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value8_solved_lbl.TabIndex = 81
        Me.Value8_solved_lbl.Text = "0"
        Me.Value8_solved_lbl.Visible = False
        '
        'Value9_solved_lbl
        '
        Me.Value9_solved_lbl.AutoSize = True
        Me.Value9_solved_lbl.Location = New System.Drawing.Point(575, 595)
        Me.Value9_solved_lbl.Name = "Value9_solved_lbl"
        Me.Value9_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value9_solved_lbl.TabIndex = 82
        Me.Value9_solved_lbl.Text = "0"
        Me.Value9_solved_lbl.Visible = False
        '
        'Value10_solved_lbl
        '
        Me.Value10_solved_lbl.AutoSize = True
        Me.Value10_solved_lbl.Location = New System.Drawing.Point(689, 595)
        Me.Value10_solved_lbl.Name = "Value10_solved_lbl"
        Me.Value10_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value10_solved_lbl.TabIndex = 83
        Me.Value10_solved_lbl.Text = "0"
        Me.Value10_solved_lbl.Visible = False
        '
        'Value11_solved_lbl
        '
        Me.Value11_solved_lbl.AutoSize = True
        Me.Value11_solved_lbl.Location = New System.Drawing.Point(800, 595)
        Me.Value11_solved_lbl.Name = "Value11_solved_lbl"
        Me.Value11_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value11_solved_lbl.TabIndex = 84
        Me.Value11_solved_lbl.Text = "0"
        Me.Value11_solved_lbl.Visible = False
        '
        'Value12_solved_lbl
        '
        Me.Value12_solved_lbl.AutoSize = True
        Me.Value12_solved_lbl.Location = New System.Drawing.Point(914, 595)
        Me.Value12_solved_lbl.Name = "Value12_solved_lbl"
        Me.Value12_solved_lbl.Size = New System.Drawing.Size(13, 13)
        Me.Value12_solved_lbl.TabIndex = 85
        Me.Value12_solved_lbl.Text = "0"
        Me.Value12_solved_lbl.Visible = False
        '
        'VathmologiaPlus_lbl
        '
        Me.VathmologiaPlus_lbl.AutoSize = True
        Me.VathmologiaPlus_lbl.Location = New System.Drawing.Point(255, 363)
        Me.VathmologiaPlus_lbl.Name = "VathmologiaPlus_lbl"
        Me.VathmologiaPlus_lbl.Size = New System.Drawing.Size(13, 13)
        Me.VathmologiaPlus_lbl.TabIndex = 86
        Me.VathmologiaPlus_lbl.Text = "0"
        Me.VathmologiaPlus_lbl.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(917, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 87
        Me.Button2.Text = "Exit Game"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form_refuge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background2
        Me.ClientSize = New System.Drawing.Size(988, 666)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.VathmologiaPlus_lbl)
        Me.Controls.Add(Me.Value12_solved_lbl)
        Me.Controls.Add(Me.Value11_solved_lbl)
        Me.Controls.Add(Me.Value10_solved_lbl)
        Me.Controls.Add(Me.Value9_solved_lbl)
        Me.Controls.Add(Me.Value8_solved_lbl)
        Me.Controls.Add(Me.Value7_solved_lbl)
        Me.Controls.Add(Me.Value6_solved_lbl)
        Me.Controls.Add(Me.Value5_solved_lbl)
        Me.Controls.Add(Me.Value4_solved_lbl)
        Me.Controls.Add(Me.Value3_solved_lbl)
        Me.Controls.Add(Me.Value2_solved_lbl)
        Me.Controls.Add(Me.Value1_solved_lbl)
        Me.Controls.Add(Me.Timer6_correctblink_lbl)
        Me.Controls.Add(Me.Timer5_falseblink_lbl)
        Me.Controls.Add(Me.Correct_lbl)
        Me.Controls.Add(Me.Timer2_startgame_lbl)
        Me.Controls.Add(Me.lbl_hint1)
        Me.Controls.Add(Me.lbl_answer3)
        Me.Controls.Add(Me.lbl_answer2)
        Me.Controls.Add(Me.lbl_answer1)
        Me.Controls.Add(Me.Value_current_lbl)
        Me.Controls.Add(Me.False_lbl)
        Me.Controls.Add(Me.Values_answer_btn)
        Me.Controls.Add(Me.Value_answer_txt)
        Me.Controls.Add(Me.Value12_helps_lbl)
        Me.Controls.Add(Me.Value12_lbl)
        Me.Controls.Add(Me.Value11_helps_lbl)
        Me.Controls.Add(Me.Value11_lbl)
        Me.Controls.Add(Me.Value10_helps_lbl)
        Me.Controls.Add(Me.Value10_lbl)
        Me.Controls.Add(Me.Value9_helps_lbl)
        Me.Controls.Add(Me.Value9_lbl)
        Me.Controls.Add(Me.Value8_helps_lbl)
        Me.Controls.Add(Me.Value8_lbl)
        Me.Controls.Add(Me.Value7_helps_lbl)
        Me.Controls.Add(Me.Value7_lbl)
        Me.Controls.Add(Me.Value6_helps_lbl)
        Me.Controls.Add(Me.Value6_lbl)
        Me.Controls.Add(Me.Value5_helps_lbl)
        Me.Controls.Add(Me.Value5_lbl)
        Me.Controls.Add(Me.Value4_helps_lbl)
        Me.Controls.Add(Me.Value4_lbl)
        Me.Controls.Add(Me.Value3_helps_lbl)
        Me.Controls.Add(Me.Value3_lbl)
        Me.Controls.Add(Me.Value2_helps_lbl)
        Me.Controls.Add(Me.Value2_lbl)
        Me.Controls.Add(Me.Value1_helps_lbl)
        Me.Controls.Add(Me.Value1_lbl)
        Me.Controls.Add(Me.Value3_que)
        Me.Controls.Add(Me.Value2_que)
        Me.Controls.Add(Me.Value1_que)
        Me.Controls.Add(Me.btn_typewriting_ok)
        Me.Controls.Add(Me.btn_Start)
        Me.Controls.Add(Me.Values_lbl)
        Me.Controls.Add(Me.Value12_pic)
        Me.Controls.Add(Me.Value11_pic)
        Me.Controls.Add(Me.Value10_pic)
        Me.Controls.Add(Me.Value9_pic)
        Me.Controls.Add(Me.Value8_pic)
        Me.Controls.Add(Me.Value7_pic)
        Me.Controls.Add(Me.Value6_pic)
        Me.Controls.Add(Me.Value5_pic)
        Me.Controls.Add(Me.Value4_pic)
        Me.Controls.Add(Me.Value3_pic)
        Me.Controls.Add(Me.Value2_pic)
        Me.Controls.Add(Me.Value1_pic)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.lblinfo_2)
        Me.Controls.Add(Me.logopic)
        Me.Controls.Add(Me.Vathmologia_lbl)
        Me.Controls.Add(Me.lblinfo_1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CharacterType_lbl)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form_refuge"
        Me.Text = "Modern Odyssey - IncludU"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logopic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value1_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value2_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value3_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value6_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value5_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value4_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value12_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value11_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value10_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value9_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value8_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value7_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value1_que, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value2_que, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Value3_que, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
