<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.v2 = New System.Windows.Forms.CheckBox()
        Me.v1 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.z1 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.cd1 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.e24 = New System.Windows.Forms.CheckBox()
        Me.e23 = New System.Windows.Forms.CheckBox()
        Me.e22 = New System.Windows.Forms.CheckBox()
        Me.e21 = New System.Windows.Forms.CheckBox()
        Me.e20 = New System.Windows.Forms.CheckBox()
        Me.e19 = New System.Windows.Forms.CheckBox()
        Me.e18 = New System.Windows.Forms.CheckBox()
        Me.e17 = New System.Windows.Forms.CheckBox()
        Me.e16 = New System.Windows.Forms.CheckBox()
        Me.e15 = New System.Windows.Forms.CheckBox()
        Me.e14 = New System.Windows.Forms.CheckBox()
        Me.e13 = New System.Windows.Forms.CheckBox()
        Me.e12 = New System.Windows.Forms.CheckBox()
        Me.e11 = New System.Windows.Forms.CheckBox()
        Me.e10 = New System.Windows.Forms.CheckBox()
        Me.e9 = New System.Windows.Forms.CheckBox()
        Me.e8 = New System.Windows.Forms.CheckBox()
        Me.e7 = New System.Windows.Forms.CheckBox()
        Me.e6 = New System.Windows.Forms.CheckBox()
        Me.e5 = New System.Windows.Forms.CheckBox()
        Me.e4 = New System.Windows.Forms.CheckBox()
        Me.e3 = New System.Windows.Forms.CheckBox()
        Me.e2 = New System.Windows.Forms.CheckBox()
        Me.e1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.f1 = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.a12 = New System.Windows.Forms.CheckBox()
        Me.a11 = New System.Windows.Forms.CheckBox()
        Me.a10 = New System.Windows.Forms.CheckBox()
        Me.a9 = New System.Windows.Forms.CheckBox()
        Me.a8 = New System.Windows.Forms.CheckBox()
        Me.a7 = New System.Windows.Forms.CheckBox()
        Me.a6 = New System.Windows.Forms.CheckBox()
        Me.a5 = New System.Windows.Forms.CheckBox()
        Me.a4 = New System.Windows.Forms.CheckBox()
        Me.a3 = New System.Windows.Forms.CheckBox()
        Me.a2 = New System.Windows.Forms.CheckBox()
        Me.a1 = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.l2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.l1 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.c4 = New System.Windows.Forms.CheckBox()
        Me.c7 = New System.Windows.Forms.CheckBox()
        Me.c3 = New System.Windows.Forms.CheckBox()
        Me.c6 = New System.Windows.Forms.CheckBox()
        Me.c2 = New System.Windows.Forms.CheckBox()
        Me.c5 = New System.Windows.Forms.CheckBox()
        Me.c1 = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Tw1 = New System.Windows.Forms.Button()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.t6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.j1 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.so1 = New System.Windows.Forms.CheckBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(11, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(785, 671)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.v2)
        Me.TabPage1.Controls.Add(Me.v1)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Me.Button37)
        Me.TabPage1.Controls.Add(Me.Button36)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Text1)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.p1)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.CheckBox14)
        Me.TabPage1.Controls.Add(Me.CheckBox13)
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Controls.Add(Me.Button35)
        Me.TabPage1.Controls.Add(Me.z1)
        Me.TabPage1.Controls.Add(Me.Button34)
        Me.TabPage1.Controls.Add(Me.Button33)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.Button32)
        Me.TabPage1.Controls.Add(Me.cd1)
        Me.TabPage1.Controls.Add(Me.Button31)
        Me.TabPage1.Controls.Add(Me.e24)
        Me.TabPage1.Controls.Add(Me.e23)
        Me.TabPage1.Controls.Add(Me.e22)
        Me.TabPage1.Controls.Add(Me.e21)
        Me.TabPage1.Controls.Add(Me.e20)
        Me.TabPage1.Controls.Add(Me.e19)
        Me.TabPage1.Controls.Add(Me.e18)
        Me.TabPage1.Controls.Add(Me.e17)
        Me.TabPage1.Controls.Add(Me.e16)
        Me.TabPage1.Controls.Add(Me.e15)
        Me.TabPage1.Controls.Add(Me.e14)
        Me.TabPage1.Controls.Add(Me.e13)
        Me.TabPage1.Controls.Add(Me.e12)
        Me.TabPage1.Controls.Add(Me.e11)
        Me.TabPage1.Controls.Add(Me.e10)
        Me.TabPage1.Controls.Add(Me.e9)
        Me.TabPage1.Controls.Add(Me.e8)
        Me.TabPage1.Controls.Add(Me.e7)
        Me.TabPage1.Controls.Add(Me.e6)
        Me.TabPage1.Controls.Add(Me.e5)
        Me.TabPage1.Controls.Add(Me.e4)
        Me.TabPage1.Controls.Add(Me.e3)
        Me.TabPage1.Controls.Add(Me.e2)
        Me.TabPage1.Controls.Add(Me.e1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(777, 642)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Potion"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(238, 515)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(312, 22)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "プレイヤーからポーション効果を消す"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(427, 551)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(340, 26)
        Me.TextBox18.TabIndex = 36
        Me.TextBox18.Text = "@p"
        '
        'v2
        '
        Me.v2.AutoSize = True
        Me.v2.Checked = True
        Me.v2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v2.Location = New System.Drawing.Point(225, 580)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(140, 19)
        Me.v2.TabIndex = 35
        Me.v2.Text = "自分の効果を消す"
        Me.v2.UseVisualStyleBackColor = True
        '
        'v1
        '
        Me.v1.AutoSize = True
        Me.v1.Location = New System.Drawing.Point(225, 555)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(196, 19)
        Me.v1.TabIndex = 35
        Me.v1.Text = "効果を消すプレイヤーを指定"
        Me.v1.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(6, 606)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(528, 26)
        Me.TextBox15.TabIndex = 34
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button37.Location = New System.Drawing.Point(556, 585)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(213, 47)
        Me.Button37.TabIndex = 33
        Me.Button37.Text = "コマンドコピー"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button36.Location = New System.Drawing.Point(6, 553)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(213, 47)
        Me.Button36.TabIndex = 33
        Me.Button36.Text = "完成"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 567)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(0, 15)
        Me.Label32.TabIndex = 32
        Me.Label32.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 551)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(0, 15)
        Me.Label31.TabIndex = 31
        Me.Label31.Visible = False
        '
        'Text1
        '
        Me.Text1.Enabled = False
        Me.Text1.Location = New System.Drawing.Point(613, 14)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(118, 22)
        Me.Text1.TabIndex = 30
        Me.Text1.Text = "1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 403)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 15)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "0"
        Me.Label30.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(152, 374)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(213, 24)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "ポーションプレビュー→"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox14.Location = New System.Drawing.Point(475, 139)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(106, 19)
        Me.CheckBox14.TabIndex = 26
        Me.CheckBox14.Text = "他人に与える"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox13.Location = New System.Drawing.Point(475, 110)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(106, 19)
        Me.CheckBox13.TabIndex = 26
        Me.CheckBox13.Text = "自分に与える"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(475, 201)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(294, 22)
        Me.TextBox17.TabIndex = 25
        Me.TextBox17.Text = "@p"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button35.Location = New System.Drawing.Point(225, 421)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(220, 47)
        Me.Button35.TabIndex = 23
        Me.Button35.Text = "コマンドコピー"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'z1
        '
        Me.z1.AutoSize = True
        Me.z1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.z1.Location = New System.Drawing.Point(662, 264)
        Me.z1.Name = "z1"
        Me.z1.Size = New System.Drawing.Size(25, 25)
        Me.z1.TabIndex = 22
        Me.z1.Text = "1"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button34.Location = New System.Drawing.Point(613, 287)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(30, 30)
        Me.Button34.TabIndex = 21
        Me.Button34.Text = "↓"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.Location = New System.Drawing.Point(613, 243)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(30, 30)
        Me.Button33.TabIndex = 20
        Me.Button33.Text = "↑"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(613, 57)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(118, 22)
        Me.TextBox16.TabIndex = 19
        Me.TextBox16.Text = "1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(706, 264)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 25)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "個"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(473, 170)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(195, 19)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "プレイヤー名をここに入力"
        Me.Label28.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(473, 270)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(122, 19)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "アイテムの個数"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(473, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(101, 19)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "効果の時間"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(473, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(109, 19)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "効果のレベル"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(6, 474)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(761, 26)
        Me.TextBox14.TabIndex = 16
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button32.Location = New System.Drawing.Point(477, 362)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(290, 36)
        Me.Button32.TabIndex = 15
        Me.Button32.Text = "色をカスタマイズ"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'cd1
        '
        Me.cd1.AutoSize = True
        Me.cd1.Location = New System.Drawing.Point(752, 403)
        Me.cd1.Name = "cd1"
        Me.cd1.Size = New System.Drawing.Size(15, 15)
        Me.cd1.TabIndex = 14
        Me.cd1.Text = "0"
        Me.cd1.Visible = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.Location = New System.Drawing.Point(6, 421)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(213, 47)
        Me.Button31.TabIndex = 13
        Me.Button31.Text = "完成"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'e24
        '
        Me.e24.AutoSize = True
        Me.e24.Checked = True
        Me.e24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.e24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e24.Location = New System.Drawing.Point(328, 321)
        Me.e24.Name = "e24"
        Me.e24.Size = New System.Drawing.Size(80, 19)
        Me.e24.TabIndex = 12
        Me.e24.Text = "効果なし"
        Me.e24.UseVisualStyleBackColor = True
        '
        'e23
        '
        Me.e23.AutoSize = True
        Me.e23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e23.Location = New System.Drawing.Point(328, 276)
        Me.e23.Name = "e23"
        Me.e23.Size = New System.Drawing.Size(101, 19)
        Me.e23.TabIndex = 11
        Me.e23.Text = "満腹度回復"
        Me.e23.UseVisualStyleBackColor = True
        '
        'e22
        '
        Me.e22.AutoSize = True
        Me.e22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e22.Location = New System.Drawing.Point(328, 232)
        Me.e22.Name = "e22"
        Me.e22.Size = New System.Drawing.Size(86, 19)
        Me.e22.TabIndex = 11
        Me.e22.Text = "衝撃吸収"
        Me.e22.UseVisualStyleBackColor = True
        '
        'e21
        '
        Me.e21.AutoSize = True
        Me.e21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e21.Location = New System.Drawing.Point(328, 187)
        Me.e21.Name = "e21"
        Me.e21.Size = New System.Drawing.Size(86, 19)
        Me.e21.TabIndex = 11
        Me.e21.Text = "体力増強"
        Me.e21.UseVisualStyleBackColor = True
        '
        'e20
        '
        Me.e20.AutoSize = True
        Me.e20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e20.Location = New System.Drawing.Point(328, 143)
        Me.e20.Name = "e20"
        Me.e20.Size = New System.Drawing.Size(69, 19)
        Me.e20.TabIndex = 11
        Me.e20.Text = "ウィザー"
        Me.e20.UseVisualStyleBackColor = True
        '
        'e19
        '
        Me.e19.AutoSize = True
        Me.e19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e19.Location = New System.Drawing.Point(328, 100)
        Me.e19.Name = "e19"
        Me.e19.Size = New System.Drawing.Size(41, 19)
        Me.e19.TabIndex = 11
        Me.e19.Text = "毒"
        Me.e19.UseVisualStyleBackColor = True
        '
        'e18
        '
        Me.e18.AutoSize = True
        Me.e18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e18.Location = New System.Drawing.Point(328, 57)
        Me.e18.Name = "e18"
        Me.e18.Size = New System.Drawing.Size(71, 19)
        Me.e18.TabIndex = 11
        Me.e18.Text = "弱体化"
        Me.e18.UseVisualStyleBackColor = True
        '
        'e17
        '
        Me.e17.AutoSize = True
        Me.e17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e17.Location = New System.Drawing.Point(328, 17)
        Me.e17.Name = "e17"
        Me.e17.Size = New System.Drawing.Size(56, 19)
        Me.e17.TabIndex = 11
        Me.e17.Text = "空腹"
        Me.e17.UseVisualStyleBackColor = True
        '
        'e16
        '
        Me.e16.AutoSize = True
        Me.e16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e16.Location = New System.Drawing.Point(163, 321)
        Me.e16.Name = "e16"
        Me.e16.Size = New System.Drawing.Size(56, 19)
        Me.e16.TabIndex = 11
        Me.e16.Text = "暗視"
        Me.e16.UseVisualStyleBackColor = True
        '
        'e15
        '
        Me.e15.AutoSize = True
        Me.e15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e15.Location = New System.Drawing.Point(163, 276)
        Me.e15.Name = "e15"
        Me.e15.Size = New System.Drawing.Size(56, 19)
        Me.e15.TabIndex = 11
        Me.e15.Text = "盲目"
        Me.e15.UseVisualStyleBackColor = True
        '
        'e14
        '
        Me.e14.AutoSize = True
        Me.e14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e14.Location = New System.Drawing.Point(163, 232)
        Me.e14.Name = "e14"
        Me.e14.Size = New System.Drawing.Size(71, 19)
        Me.e14.TabIndex = 11
        Me.e14.Text = "透明化"
        Me.e14.UseVisualStyleBackColor = True
        '
        'e13
        '
        Me.e13.AutoSize = True
        Me.e13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e13.Location = New System.Drawing.Point(163, 187)
        Me.e13.Name = "e13"
        Me.e13.Size = New System.Drawing.Size(86, 19)
        Me.e13.TabIndex = 11
        Me.e13.Text = "水中呼吸"
        Me.e13.UseVisualStyleBackColor = True
        '
        'e12
        '
        Me.e12.AutoSize = True
        Me.e12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e12.Location = New System.Drawing.Point(163, 143)
        Me.e12.Name = "e12"
        Me.e12.Size = New System.Drawing.Size(86, 19)
        Me.e12.TabIndex = 11
        Me.e12.Text = "火炎耐性"
        Me.e12.UseVisualStyleBackColor = True
        '
        'e11
        '
        Me.e11.AutoSize = True
        Me.e11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e11.Location = New System.Drawing.Point(163, 100)
        Me.e11.Name = "e11"
        Me.e11.Size = New System.Drawing.Size(56, 19)
        Me.e11.TabIndex = 10
        Me.e11.Text = "耐性"
        Me.e11.UseVisualStyleBackColor = True
        '
        'e10
        '
        Me.e10.AutoSize = True
        Me.e10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e10.Location = New System.Drawing.Point(163, 57)
        Me.e10.Name = "e10"
        Me.e10.Size = New System.Drawing.Size(56, 19)
        Me.e10.TabIndex = 9
        Me.e10.Text = "再生"
        Me.e10.UseVisualStyleBackColor = True
        '
        'e9
        '
        Me.e9.AutoSize = True
        Me.e9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e9.Location = New System.Drawing.Point(163, 17)
        Me.e9.Name = "e9"
        Me.e9.Size = New System.Drawing.Size(61, 19)
        Me.e9.TabIndex = 8
        Me.e9.Text = "めまい"
        Me.e9.UseVisualStyleBackColor = True
        '
        'e8
        '
        Me.e8.AutoSize = True
        Me.e8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e8.Location = New System.Drawing.Point(6, 321)
        Me.e8.Name = "e8"
        Me.e8.Size = New System.Drawing.Size(101, 19)
        Me.e8.TabIndex = 7
        Me.e8.Text = "跳躍力上昇"
        Me.e8.UseVisualStyleBackColor = True
        '
        'e7
        '
        Me.e7.AutoSize = True
        Me.e7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e7.Location = New System.Drawing.Point(6, 276)
        Me.e7.Name = "e7"
        Me.e7.Size = New System.Drawing.Size(71, 19)
        Me.e7.TabIndex = 6
        Me.e7.Text = "ダメージ"
        Me.e7.UseVisualStyleBackColor = True
        '
        'e6
        '
        Me.e6.AutoSize = True
        Me.e6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e6.Location = New System.Drawing.Point(6, 232)
        Me.e6.Name = "e6"
        Me.e6.Size = New System.Drawing.Size(86, 19)
        Me.e6.TabIndex = 5
        Me.e6.Text = "即時回復"
        Me.e6.UseVisualStyleBackColor = True
        '
        'e5
        '
        Me.e5.AutoSize = True
        Me.e5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e5.Location = New System.Drawing.Point(6, 187)
        Me.e5.Name = "e5"
        Me.e5.Size = New System.Drawing.Size(101, 19)
        Me.e5.TabIndex = 4
        Me.e5.Text = "攻撃力上昇"
        Me.e5.UseVisualStyleBackColor = True
        '
        'e4
        '
        Me.e4.AutoSize = True
        Me.e4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e4.Location = New System.Drawing.Point(6, 143)
        Me.e4.Name = "e4"
        Me.e4.Size = New System.Drawing.Size(116, 19)
        Me.e4.TabIndex = 3
        Me.e4.Text = "採掘速度低下"
        Me.e4.UseVisualStyleBackColor = True
        '
        'e3
        '
        Me.e3.AutoSize = True
        Me.e3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e3.Location = New System.Drawing.Point(6, 100)
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(116, 19)
        Me.e3.TabIndex = 2
        Me.e3.Text = "採掘速度上昇"
        Me.e3.UseVisualStyleBackColor = True
        '
        'e2
        '
        Me.e2.AutoSize = True
        Me.e2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e2.Location = New System.Drawing.Point(6, 57)
        Me.e2.Name = "e2"
        Me.e2.Size = New System.Drawing.Size(116, 19)
        Me.e2.TabIndex = 1
        Me.e2.Text = "移動速度低下"
        Me.e2.UseVisualStyleBackColor = True
        '
        'e1
        '
        Me.e1.AutoSize = True
        Me.e1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.e1.Location = New System.Drawing.Point(6, 17)
        Me.e1.Name = "e1"
        Me.e1.Size = New System.Drawing.Size(71, 19)
        Me.e1.TabIndex = 0
        Me.e1.Text = "スピード"
        Me.e1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Button30)
        Me.TabPage2.Controls.Add(Me.Button29)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.a12)
        Me.TabPage2.Controls.Add(Me.a11)
        Me.TabPage2.Controls.Add(Me.a10)
        Me.TabPage2.Controls.Add(Me.a9)
        Me.TabPage2.Controls.Add(Me.a8)
        Me.TabPage2.Controls.Add(Me.a7)
        Me.TabPage2.Controls.Add(Me.a6)
        Me.TabPage2.Controls.Add(Me.a5)
        Me.TabPage2.Controls.Add(Me.a4)
        Me.TabPage2.Controls.Add(Me.a3)
        Me.TabPage2.Controls.Add(Me.a2)
        Me.TabPage2.Controls.Add(Me.a1)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(777, 642)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Items"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(529, 496)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(229, 72)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "コマンドをコピーしました!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             OK"
        Me.Label21.Visible = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Location = New System.Drawing.Point(202, 532)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(188, 36)
        Me.Button30.TabIndex = 11
        Me.Button30.Text = "コマンドコピー"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Location = New System.Drawing.Point(12, 532)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(184, 36)
        Me.Button29.TabIndex = 10
        Me.Button29.Text = "完成"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(12, 589)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(746, 29)
        Me.TextBox10.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(232, 283)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(274, 227)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "付与するプレイヤー"
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(16, 176)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(243, 32)
        Me.TextBox8.TabIndex = 9
        Me.TextBox8.Text = "@p"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox12.Location = New System.Drawing.Point(16, 112)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(187, 23)
        Me.CheckBox12.TabIndex = 10
        Me.CheckBox12.Text = "プレイヤーを指定する"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(16, 42)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(132, 23)
        Me.CheckBox11.TabIndex = 9
        Me.CheckBox11.Text = "自分に与える"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.f1)
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 283)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 227)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "アイテムの個数"
        '
        'Button28
        '
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.Location = New System.Drawing.Point(6, 70)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(50, 50)
        Me.Button28.TabIndex = 5
        Me.Button28.Text = "↑"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(130, 101)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 34)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "個"
        '
        'f1
        '
        Me.f1.AutoSize = True
        Me.f1.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.f1.Location = New System.Drawing.Point(69, 101)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(32, 34)
        Me.f1.TabIndex = 3
        Me.f1.Text = "1"
        '
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.Location = New System.Drawing.Point(6, 126)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(50, 50)
        Me.Button27.TabIndex = 4
        Me.Button27.Text = "↓"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'a12
        '
        Me.a12.AutoSize = True
        Me.a12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a12.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a12.Location = New System.Drawing.Point(619, 205)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(134, 23)
        Me.a12.TabIndex = 1
        Me.a12.Text = "コマンドトロッコ"
        Me.a12.UseVisualStyleBackColor = True
        '
        'a11
        '
        Me.a11.AutoSize = True
        Me.a11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a11.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a11.Location = New System.Drawing.Point(424, 205)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(141, 23)
        Me.a11.TabIndex = 1
        Me.a11.Text = "スポーンブロック"
        Me.a11.UseVisualStyleBackColor = True
        '
        'a10
        '
        Me.a10.AutoSize = True
        Me.a10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a10.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a10.Location = New System.Drawing.Point(228, 205)
        Me.a10.Name = "a10"
        Me.a10.Size = New System.Drawing.Size(129, 23)
        Me.a10.TabIndex = 1
        Me.a10.Text = "スポーンエッグ"
        Me.a10.UseVisualStyleBackColor = True
        '
        'a9
        '
        Me.a9.AutoSize = True
        Me.a9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a9.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a9.Location = New System.Drawing.Point(31, 205)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(66, 23)
        Me.a9.TabIndex = 1
        Me.a9.Text = "農地"
        Me.a9.UseVisualStyleBackColor = True
        '
        'a8
        '
        Me.a8.AutoSize = True
        Me.a8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a8.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a8.Location = New System.Drawing.Point(619, 155)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(124, 23)
        Me.a8.TabIndex = 1
        Me.a8.Text = "ドラゴンエッグ"
        Me.a8.UseVisualStyleBackColor = True
        '
        'a7
        '
        Me.a7.AutoSize = True
        Me.a7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a7.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a7.Location = New System.Drawing.Point(424, 155)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(131, 23)
        Me.a7.TabIndex = 1
        Me.a7.Text = "エンドポータル"
        Me.a7.UseVisualStyleBackColor = True
        '
        'a6
        '
        Me.a6.AutoSize = True
        Me.a6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a6.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a6.Location = New System.Drawing.Point(228, 155)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(89, 23)
        Me.a6.TabIndex = 1
        Me.a6.Text = "ポータル"
        Me.a6.UseVisualStyleBackColor = True
        '
        'a5
        '
        Me.a5.AutoSize = True
        Me.a5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a5.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a5.Location = New System.Drawing.Point(31, 155)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(183, 23)
        Me.a5.TabIndex = 1
        Me.a5.Text = "火がついているかまど"
        Me.a5.UseVisualStyleBackColor = True
        '
        'a4
        '
        Me.a4.AutoSize = True
        Me.a4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a4.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a4.Location = New System.Drawing.Point(619, 110)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(47, 23)
        Me.a4.TabIndex = 1
        Me.a4.Text = "炎"
        Me.a4.UseVisualStyleBackColor = True
        '
        'a3
        '
        Me.a3.AutoSize = True
        Me.a3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a3.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a3.Location = New System.Drawing.Point(424, 110)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(118, 23)
        Me.a3.TabIndex = 1
        Me.a3.Text = "溶岩ブロック"
        Me.a3.UseVisualStyleBackColor = True
        '
        'a2
        '
        Me.a2.AutoSize = True
        Me.a2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a2.Location = New System.Drawing.Point(228, 110)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(99, 23)
        Me.a2.TabIndex = 1
        Me.a2.Text = "水ブロック"
        Me.a2.UseVisualStyleBackColor = True
        '
        'a1
        '
        Me.a1.AutoSize = True
        Me.a1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.a1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a1.Location = New System.Drawing.Point(31, 110)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(135, 23)
        Me.a1.TabIndex = 1
        Me.a1.Text = "コマンドブロック"
        Me.a1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.CheckBox3)
        Me.TabPage3.Controls.Add(Me.CheckBox2)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(777, 642)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Weather"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(268, 550)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(259, 75)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "コマンドをコピーしました！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　  " & _
    "OK"
        Me.Label12.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(6, 321)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(761, 50)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "コマンドをコピー"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 262)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(761, 41)
        Me.TextBox1.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(6, 190)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(761, 50)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "完成"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(6, 134)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "雷"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(6, 73)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "雨"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(6, 15)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(66, 24)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "晴れ"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.t1)
        Me.TabPage4.Controls.Add(Me.CheckBox8)
        Me.TabPage4.Controls.Add(Me.l2)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.t2)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.TextBox9)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(777, 642)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Xp"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        't1
        '
        Me.t1.Enabled = False
        Me.t1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t1.Location = New System.Drawing.Point(274, 180)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(493, 32)
        Me.t1.TabIndex = 8
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(6, 112)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(379, 29)
        Me.CheckBox8.TabIndex = 7
        Me.CheckBox8.Text = "コマンドブロック用の設定を適応する"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.Enabled = False
        Me.l2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.l2.Location = New System.Drawing.Point(6, 183)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(235, 25)
        Me.l2.TabIndex = 6
        Me.l2.Text = "プレイヤーを指定します"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(248, 541)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(280, 81)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "コマンドをコピーしました！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             OK"
        Me.Label10.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(6, 418)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(761, 42)
        Me.Button13.TabIndex = 4
        Me.Button13.Text = "コマンドをコピー"
        Me.Button13.UseVisualStyleBackColor = False
        '
        't2
        '
        Me.t2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t2.Location = New System.Drawing.Point(6, 366)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(761, 32)
        Me.t2.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(249, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(281, 19)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "経験値レベル(数字を入れてください)"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(6, 55)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(761, 32)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.Text = "1"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Location = New System.Drawing.Point(6, 286)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(761, 46)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "完成"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.Button8)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.TextBox3)
        Me.TabPage5.Controls.Add(Me.TextBox2)
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Me.CheckBox7)
        Me.TabPage5.Controls.Add(Me.CheckBox6)
        Me.TabPage5.Controls.Add(Me.CheckBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(777, 642)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Gamemode"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(245, 510)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(259, 75)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "コマンドをコピーしました！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             OK"
        Me.Label8.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Location = New System.Drawing.Point(6, 425)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(199, 46)
        Me.Button8.TabIndex = 5
        Me.Button8.Text = "コマンドコピー"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(480, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(257, 19)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "自分以外のプレイヤーを指定する"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(436, 60)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(331, 32)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(6, 365)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(761, 41)
        Me.TextBox2.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(6, 206)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(761, 55)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "完成"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox7.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(6, 149)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(130, 23)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "アドベンチャー"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox6.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(6, 84)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(120, 23)
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.Text = "クリエイティブ"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CheckBox5.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(106, 23)
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.Text = "サバイバル"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.Controls.Add(Me.TextBox11)
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button15)
        Me.TabPage6.Controls.Add(Me.l1)
        Me.TabPage6.Controls.Add(Me.Button14)
        Me.TabPage6.Controls.Add(Me.c4)
        Me.TabPage6.Controls.Add(Me.c7)
        Me.TabPage6.Controls.Add(Me.c3)
        Me.TabPage6.Controls.Add(Me.c6)
        Me.TabPage6.Controls.Add(Me.c2)
        Me.TabPage6.Controls.Add(Me.c5)
        Me.TabPage6.Controls.Add(Me.c1)
        Me.TabPage6.Controls.Add(Me.PictureBox3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(777, 642)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Gamerules"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(264, 552)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(259, 75)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "コマンドをコピーしました！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　  " & _
    "OK"
        Me.Label11.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(37, 487)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(276, 51)
        Me.Button17.TabIndex = 13
        Me.Button17.Text = "コマンドをコピー"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(37, 426)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(691, 32)
        Me.TextBox11.TabIndex = 12
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Location = New System.Drawing.Point(37, 354)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(691, 49)
        Me.Button16.TabIndex = 11
        Me.Button16.Text = "完成"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Red
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(196, 246)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(131, 47)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "無効"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(351, 278)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(15, 15)
        Me.l1.TabIndex = 9
        Me.l1.Text = "0"
        Me.l1.Visible = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(37, 246)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(138, 47)
        Me.Button14.TabIndex = 8
        Me.Button14.Text = "有効"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'c4
        '
        Me.c4.AutoSize = True
        Me.c4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.c4.Location = New System.Drawing.Point(550, 106)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(175, 19)
        Me.c4.TabIndex = 6
        Me.c4.Text = "コマンドブロックログの表示"
        Me.c4.UseVisualStyleBackColor = True
        '
        'c7
        '
        Me.c7.AutoSize = True
        Me.c7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.c7.Location = New System.Drawing.Point(373, 150)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(83, 19)
        Me.c7.TabIndex = 5
        Me.c7.Text = "火の延焼"
        Me.c7.UseVisualStyleBackColor = True
        '
        'c3
        '
        Me.c3.AutoSize = True
        Me.c3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.c3.Location = New System.Drawing.Point(373, 106)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(109, 19)
        Me.c3.TabIndex = 4
        Me.c3.Text = "持ち物の保持"
        Me.c3.UseVisualStyleBackColor = True
        '
        'c6
        '
        Me.c6.AutoSize = True
        Me.c6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.c6.Location = New System.Drawing.Point(189, 150)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(147, 19)
        Me.c6.TabIndex = 3
        Me.c6.Text = "モブのアイテムドロップ"
        Me.c6.UseVisualStyleBackColor = True
        '
        'c2
        '
        Me.c2.AutoSize = True
        Me.c2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.c2.Location = New System.Drawing.Point(189, 109)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(113, 19)
        Me.c2.TabIndex = 2
        Me.c2.Text = "アイテムドロップ"
        Me.c2.UseVisualStyleBackColor = True
        '
        'c5
        '
        Me.c5.AutoSize = True
        Me.c5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.c5.Location = New System.Drawing.Point(37, 150)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(106, 19)
        Me.c5.TabIndex = 1
        Me.c5.Text = "モブのスポーン"
        Me.c5.UseVisualStyleBackColor = True
        '
        'c1
        '
        Me.c1.AutoSize = True
        Me.c1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.c1.Location = New System.Drawing.Point(37, 109)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(113, 19)
        Me.c1.TabIndex = 0
        Me.c1.Text = "昼夜のサイクル"
        Me.c1.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Controls.Add(Me.Label16)
        Me.TabPage7.Controls.Add(Me.Button19)
        Me.TabPage7.Controls.Add(Me.TextBox13)
        Me.TabPage7.Controls.Add(Me.Button18)
        Me.TabPage7.Controls.Add(Me.Label15)
        Me.TabPage7.Controls.Add(Me.TextBox12)
        Me.TabPage7.Controls.Add(Me.Label14)
        Me.TabPage7.Controls.Add(Me.Label13)
        Me.TabPage7.Controls.Add(Me.PictureBox9)
        Me.TabPage7.Controls.Add(Me.PictureBox8)
        Me.TabPage7.Controls.Add(Me.PictureBox7)
        Me.TabPage7.Controls.Add(Me.PictureBox6)
        Me.TabPage7.Controls.Add(Me.PictureBox5)
        Me.TabPage7.Controls.Add(Me.PictureBox4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(777, 642)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Time"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(472, 463)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(259, 75)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "コマンドをコピーしました！" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　  " & _
    "OK"
        Me.Label16.Visible = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Location = New System.Drawing.Point(447, 356)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(315, 50)
        Me.Button19.TabIndex = 7
        Me.Button19.Text = "コマンドコピー"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(447, 290)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(315, 32)
        Me.TextBox13.TabIndex = 6
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Location = New System.Drawing.Point(447, 202)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(315, 50)
        Me.Button18.TabIndex = 5
        Me.Button18.Text = "完成"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(464, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(276, 19)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "ここに時間の※数値※を入力します"
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(447, 124)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(315, 32)
        Me.TextBox12.TabIndex = 2
        Me.TextBox12.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(96, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(163, 572)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "0 (24200)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000 (day)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6000 (太陽南中)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13000 (night)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _
    " |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "18000 (月南中)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   |" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "24200 (0)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 25)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Time : "
        '
        'TabPage8
        '
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Controls.Add(Me.Button26)
        Me.TabPage8.Controls.Add(Me.Tw1)
        Me.TabPage8.Controls.Add(Me.TextBox23)
        Me.TabPage8.Controls.Add(Me.TextBox22)
        Me.TabPage8.Controls.Add(Me.CheckBox10)
        Me.TabPage8.Controls.Add(Me.CheckBox9)
        Me.TabPage8.Controls.Add(Me.TextBox21)
        Me.TabPage8.Controls.Add(Me.TextBox20)
        Me.TabPage8.Controls.Add(Me.Label34)
        Me.TabPage8.Controls.Add(Me.Label33)
        Me.TabPage8.Controls.Add(Me.Label20)
        Me.TabPage8.Controls.Add(Me.TextBox19)
        Me.TabPage8.Controls.Add(Me.TextBox6)
        Me.TabPage8.Controls.Add(Me.Button10)
        Me.TabPage8.Controls.Add(Me.Button9)
        Me.TabPage8.Controls.Add(Me.TextBox7)
        Me.TabPage8.Controls.Add(Me.t6)
        Me.TabPage8.Controls.Add(Me.Label7)
        Me.TabPage8.Controls.Add(Me.Label6)
        Me.TabPage8.Controls.Add(Me.Button7)
        Me.TabPage8.Controls.Add(Me.Label19)
        Me.TabPage8.Controls.Add(Me.Label5)
        Me.TabPage8.Controls.Add(Me.TextBox5)
        Me.TabPage8.Controls.Add(Me.Button6)
        Me.TabPage8.Controls.Add(Me.Label4)
        Me.TabPage8.Controls.Add(Me.TextBox4)
        Me.TabPage8.Controls.Add(Me.Label3)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(777, 642)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Teleport"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.Location = New System.Drawing.Point(620, 537)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(147, 52)
        Me.Button26.TabIndex = 24
        Me.Button26.Text = "コマンドコピー"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Tw1
        '
        Me.Tw1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Tw1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Tw1.Location = New System.Drawing.Point(465, 537)
        Me.Tw1.Name = "Tw1"
        Me.Tw1.Size = New System.Drawing.Size(140, 52)
        Me.Tw1.TabIndex = 23
        Me.Tw1.Text = "完成"
        Me.Tw1.UseVisualStyleBackColor = False
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(8, 603)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(759, 29)
        Me.TextBox23.TabIndex = 22
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(247, 549)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(176, 29)
        Me.TextBox22.TabIndex = 21
        Me.TextBox22.Text = "@p"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(25, 549)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(215, 26)
        Me.CheckBox10.TabIndex = 20
        Me.CheckBox10.Text = "プレイヤーを指定する"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(25, 517)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(215, 26)
        Me.CheckBox9.TabIndex = 19
        Me.CheckBox9.Text = "自分をテレポートする"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(457, 481)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(96, 29)
        Me.TextBox21.TabIndex = 18
        Me.TextBox21.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(247, 482)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(96, 29)
        Me.TextBox20.TabIndex = 17
        Me.TextBox20.Text = "64"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(425, 485)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 25)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Z"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(215, 486)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 25)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "Y"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(20, 486)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 25)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "X"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(53, 482)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(96, 29)
        Me.TextBox19.TabIndex = 15
        Me.TextBox19.Text = "0"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(8, 387)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(761, 32)
        Me.TextBox6.TabIndex = 14
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Location = New System.Drawing.Point(489, 329)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(280, 52)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "コマンドコピー"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Location = New System.Drawing.Point(487, 104)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(280, 52)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "コマンドコピー"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(228, 291)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(541, 32)
        Me.TextBox7.TabIndex = 10
        '
        't6
        '
        Me.t6.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.t6.Location = New System.Drawing.Point(228, 253)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(541, 32)
        Me.t6.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(101, 308)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 15)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "相手のプレイヤー名"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(101, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "自分のプレイヤー名"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(8, 329)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(274, 52)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "完成"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(257, 435)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(232, 34)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "座標を指定する"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(121, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(521, 34)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "-自分の場所に相手をテレポートする-"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(6, 162)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(761, 32)
        Me.TextBox5.TabIndex = 4
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Location = New System.Drawing.Point(6, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(274, 52)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "完成"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(39, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 17)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "相手のプレイヤー名"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(226, 66)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(541, 32)
        Me.TextBox4.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(241, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(257, 34)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "相手の場所に行く"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage9.Controls.Add(Me.j1)
        Me.TabPage9.Controls.Add(Me.Button23)
        Me.TabPage9.Controls.Add(Me.so1)
        Me.TabPage9.Controls.Add(Me.Button25)
        Me.TabPage9.Controls.Add(Me.Button24)
        Me.TabPage9.Controls.Add(Me.Label18)
        Me.TabPage9.Controls.Add(Me.Label17)
        Me.TabPage9.Controls.Add(Me.Button22)
        Me.TabPage9.Controls.Add(Me.Button21)
        Me.TabPage9.Controls.Add(Me.Button20)
        Me.TabPage9.Controls.Add(Me.Label1)
        Me.TabPage9.Controls.Add(Me.Button4)
        Me.TabPage9.Controls.Add(Me.CheckBox4)
        Me.TabPage9.Controls.Add(Me.Button3)
        Me.TabPage9.Controls.Add(Me.Button2)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(777, 642)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Setting"
        '
        'j1
        '
        Me.j1.AutoSize = True
        Me.j1.Location = New System.Drawing.Point(370, 161)
        Me.j1.Name = "j1"
        Me.j1.Size = New System.Drawing.Size(15, 15)
        Me.j1.TabIndex = 19
        Me.j1.Text = "0"
        Me.j1.Visible = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Location = New System.Drawing.Point(162, 136)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(202, 40)
        Me.Button23.TabIndex = 18
        Me.Button23.Text = "ウィンドウサイズの固定を解除"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'so1
        '
        Me.so1.AutoSize = True
        Me.so1.Checked = True
        Me.so1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.so1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.so1.Location = New System.Drawing.Point(404, 84)
        Me.so1.Name = "so1"
        Me.so1.Size = New System.Drawing.Size(225, 23)
        Me.so1.TabIndex = 17
        Me.so1.Text = "コピーしたときに音を鳴らす"
        Me.so1.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Location = New System.Drawing.Point(162, 76)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(202, 40)
        Me.Button25.TabIndex = 16
        Me.Button25.Text = "ソフトを終了する"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Location = New System.Drawing.Point(162, 15)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(202, 38)
        Me.Button24.TabIndex = 15
        Me.Button24.Text = "フォージをダウンロードする"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label18.Location = New System.Drawing.Point(399, 590)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(346, 25)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Created by garvalor , PRIBEVIO"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(339, 552)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(406, 25)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Version : Minecraft Java forge 1.7.10"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Location = New System.Drawing.Point(6, 136)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(138, 40)
        Me.Button22.TabIndex = 11
        Me.Button22.Text = "文字の大きさ等を変更"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Location = New System.Drawing.Point(6, 331)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(138, 40)
        Me.Button21.TabIndex = 11
        Me.Button21.Text = "機能追加依頼"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Location = New System.Drawing.Point(6, 264)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(138, 37)
        Me.Button20.TabIndex = 10
        Me.Button20.Text = "バグを報告する"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(150, 198)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 15)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "0"
        Me.Label1.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(6, 198)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(138, 37)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "常に最前線表示"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(404, 23)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(202, 23)
        Me.CheckBox4.TabIndex = 7
        Me.CheckBox4.Text = "文頭に / を付ける:オン"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(6, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(138, 37)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "文字の色"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(6, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 37)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "画面の色"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TabPage10
        '
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage10.Controls.Add(Me.LinkLabel3)
        Me.TabPage10.Controls.Add(Me.LinkLabel1)
        Me.TabPage10.Controls.Add(Me.RichTextBox1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(777, 642)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "About"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(6, 561)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(180, 20)
        Me.LinkLabel3.TabIndex = 3
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "PRIBEVIOのTwitter"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 598)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(158, 20)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ヨッシーのチャンネル"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 6)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(765, 532)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'p1
        '
        Me.p1.Image = CType(resources.GetObject("p1.Image"), System.Drawing.Image)
        Me.p1.Location = New System.Drawing.Point(399, 346)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(72, 72)
        Me.p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.p1.TabIndex = 28
        Me.p1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(44, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(691, 74)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(37, 15)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(691, 74)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(265, 540)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 4
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(265, 432)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 4
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(265, 326)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(265, 216)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(265, 109)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(265, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(809, 695)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(827, 742)
        Me.Name = "Form1"
        Me.Text = "Command_supporter"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents z1 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents cd1 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents f1 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents a12 As System.Windows.Forms.CheckBox
    Friend WithEvents a11 As System.Windows.Forms.CheckBox
    Friend WithEvents a10 As System.Windows.Forms.CheckBox
    Friend WithEvents a9 As System.Windows.Forms.CheckBox
    Friend WithEvents a8 As System.Windows.Forms.CheckBox
    Friend WithEvents a7 As System.Windows.Forms.CheckBox
    Friend WithEvents a6 As System.Windows.Forms.CheckBox
    Friend WithEvents a5 As System.Windows.Forms.CheckBox
    Friend WithEvents a4 As System.Windows.Forms.CheckBox
    Friend WithEvents a3 As System.Windows.Forms.CheckBox
    Friend WithEvents a2 As System.Windows.Forms.CheckBox
    Friend WithEvents a1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents t2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents c4 As System.Windows.Forms.CheckBox
    Friend WithEvents c7 As System.Windows.Forms.CheckBox
    Friend WithEvents c3 As System.Windows.Forms.CheckBox
    Friend WithEvents c6 As System.Windows.Forms.CheckBox
    Friend WithEvents c2 As System.Windows.Forms.CheckBox
    Friend WithEvents c5 As System.Windows.Forms.CheckBox
    Friend WithEvents c1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
