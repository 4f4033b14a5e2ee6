<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lvl2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(lvl2))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.logopic = New System.Windows.Forms.PictureBox()
        Me.Vathmologia_lbl = New System.Windows.Forms.Label()
        Me.lblinfo_1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CharacterType_lbl = New System.Windows.Forms.Label()
        Me.Values_lbl = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logopic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(120, 631)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(854, 30)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.UseCompatibleTextRendering = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.ModernOdyssey.My.Resources.Resources.erasmus
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(15, 629)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'logopic
        '
        Me.logopic.BackColor = System.Drawing.Color.Transparent
        Me.logopic.Image = Global.ModernOdyssey.My.Resources.Resources.modernod_logo
        Me.logopic.Location = New System.Drawing.Point(17, 1)
        Me.logopic.Name = "logopic"
        Me.logopic.Size = New System.Drawing.Size(256, 117)
        Me.logopic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.logopic.TabIndex = 7
        Me.logopic.TabStop = False
        '
        'Vathmologia_lbl
        '
        Me.Vathmologia_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Vathmologia_lbl.Font = New System.Drawing.Font("Arial Black", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vathmologia_lbl.Location = New System.Drawing.Point(221, 324)
        Me.Vathmologia_lbl.Name = "Vathmologia_lbl"
        Me.Vathmologia_lbl.Size = New System.Drawing.Size(73, 46)
        Me.Vathmologia_lbl.TabIndex = 33
        Me.Vathmologia_lbl.Text = "0"
        Me.Vathmologia_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblinfo_1
        '
        Me.lblinfo_1.BackColor = System.Drawing.Color.Transparent
        Me.lblinfo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblinfo_1.Location = New System.Drawing.Point(-1, 226)
        Me.lblinfo_1.Name = "lblinfo_1"
        Me.lblinfo_1.Size = New System.Drawing.Size(217, 62)
        Me.lblinfo_1.TabIndex = 34
        Me.lblinfo_1.Text = "Επίπεδο2: Τι θα έκανες στη θέση τους;"
        Me.lblinfo_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblinfo_1.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(-3, 334)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 26)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Συνολικοί Πόντοι:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CharacterType_lbl
        '
        Me.CharacterType_lbl.BackColor = System.Drawing.Color.Black
        Me.CharacterType_lbl.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CharacterType_lbl.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CharacterType_lbl.Location = New System.Drawing.Point(-3, 298)
        Me.CharacterType_lbl.Name = "CharacterType_lbl"
        Me.CharacterType_lbl.Size = New System.Drawing.Size(219, 26)
        Me.CharacterType_lbl.TabIndex = 31
        Me.CharacterType_lbl.Text = "Πρόσφυγας"
        Me.CharacterType_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Values_lbl
        '
        Me.Values_lbl.BackColor = System.Drawing.SystemColors.WindowText
        Me.Values_lbl.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Values_lbl.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Values_lbl.Location = New System.Drawing.Point(52, 377)
        Me.Values_lbl.Name = "Values_lbl"
        Me.Values_lbl.Size = New System.Drawing.Size(945, 26)
        Me.Values_lbl.TabIndex = 37
        Me.Values_lbl.Text = "Αξίες"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.ModernOdyssey.My.Resources.Resources.refugee
        Me.PictureBox2.Location = New System.Drawing.Point(17, 433)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(99, 156)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.ModernOdyssey.My.Resources.Resources.background_suitcase
        Me.PictureBox4.Location = New System.Drawing.Point(-3, 390)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1000, 227)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 36
        Me.PictureBox4.TabStop = False
        '
        'lvl2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.ModernOdyssey.My.Resources.Resources.background_home
        Me.ClientSize = New System.Drawing.Size(988, 666)
        Me.Controls.Add(Me.Values_lbl)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Vathmologia_lbl)
        Me.Controls.Add(Me.lblinfo_1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CharacterType_lbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.logopic)
        Me.Controls.Add(Me.PictureBox4)
        Me.Name = "lvl2"
        Me.Text = "lvl2"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logopic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents logopic As System.Windows.Forms.PictureBox
    Friend WithEvents Vathmologia_lbl As System.Windows.Forms.Label
    Friend WithEvents lblinfo_1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CharacterType_lbl As System.Windows.Forms.Label
    Friend WithEvents Values_lbl As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
