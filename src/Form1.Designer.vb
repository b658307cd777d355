Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.atesaki = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.Button203 = New System.Windows.Forms.Button
        Me.Button202 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.Button201 = New System.Windows.Forms.Button
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.Button204 = New System.Windows.Forms.Button
        Me.shorui8 = New System.Windows.Forms.Button
        Me.shorui7 = New System.Windows.Forms.Button
        Me.shorui6 = New System.Windows.Forms.Button
        Me.shorui5 = New System.Windows.Forms.Button
        Me.shorui4 = New System.Windows.Forms.Button
        Me.shorui3 = New System.Windows.Forms.Button
        Me.shorui2 = New System.Windows.Forms.Button
        Me.shorui1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.sentaku = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.lp01 = New System.Windows.Forms.Label
        Me.Labelmae = New System.Windows.Forms.Label
        Me.Labeltugi = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label2307 = New System.Windows.Forms.Label
        Me.Label2207 = New System.Windows.Forms.Label
        Me.Label2107 = New System.Windows.Forms.Label
        Me.Label2306 = New System.Windows.Forms.Label
        Me.Label2206 = New System.Windows.Forms.Label
        Me.Label2106 = New System.Windows.Forms.Label
        Me.Label2305 = New System.Windows.Forms.Label
        Me.Label2205 = New System.Windows.Forms.Label
        Me.Label2105 = New System.Windows.Forms.Label
        Me.Label2304 = New System.Windows.Forms.Label
        Me.Label2204 = New System.Windows.Forms.Label
        Me.Label2104 = New System.Windows.Forms.Label
        Me.Label2303 = New System.Windows.Forms.Label
        Me.Label2203 = New System.Windows.Forms.Label
        Me.Label2103 = New System.Windows.Forms.Label
        Me.lp02 = New System.Windows.Forms.Label
        Me.Label2401 = New System.Windows.Forms.Label
        Me.Label2403 = New System.Windows.Forms.Label
        Me.Label2302 = New System.Windows.Forms.Label
        Me.Label2202 = New System.Windows.Forms.Label
        Me.Label2102 = New System.Windows.Forms.Label
        Me.Label2301 = New System.Windows.Forms.Label
        Me.Label2201 = New System.Windows.Forms.Label
        Me.Label2101 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label3307 = New System.Windows.Forms.Label
        Me.Label3207 = New System.Windows.Forms.Label
        Me.Label3107 = New System.Windows.Forms.Label
        Me.Label3306 = New System.Windows.Forms.Label
        Me.Label3206 = New System.Windows.Forms.Label
        Me.Label3106 = New System.Windows.Forms.Label
        Me.Label3305 = New System.Windows.Forms.Label
        Me.Label3205 = New System.Windows.Forms.Label
        Me.Label3105 = New System.Windows.Forms.Label
        Me.Label3304 = New System.Windows.Forms.Label
        Me.Label3204 = New System.Windows.Forms.Label
        Me.Label3104 = New System.Windows.Forms.Label
        Me.Label3303 = New System.Windows.Forms.Label
        Me.Label3203 = New System.Windows.Forms.Label
        Me.Label3103 = New System.Windows.Forms.Label
        Me.lp03 = New System.Windows.Forms.Label
        Me.Label3401 = New System.Windows.Forms.Label
        Me.Label3403 = New System.Windows.Forms.Label
        Me.Label3302 = New System.Windows.Forms.Label
        Me.Label3202 = New System.Windows.Forms.Label
        Me.Label3102 = New System.Windows.Forms.Label
        Me.Label3301 = New System.Windows.Forms.Label
        Me.Label3201 = New System.Windows.Forms.Label
        Me.Label3101 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label4307 = New System.Windows.Forms.Label
        Me.Label4207 = New System.Windows.Forms.Label
        Me.Label4107 = New System.Windows.Forms.Label
        Me.Label4306 = New System.Windows.Forms.Label
        Me.Label4206 = New System.Windows.Forms.Label
        Me.Label4106 = New System.Windows.Forms.Label
        Me.Label4305 = New System.Windows.Forms.Label
        Me.Label4205 = New System.Windows.Forms.Label
        Me.Label4105 = New System.Windows.Forms.Label
        Me.Label4304 = New System.Windows.Forms.Label
        Me.Label4204 = New System.Windows.Forms.Label
        Me.Label4104 = New System.Windows.Forms.Label
        Me.Label4303 = New System.Windows.Forms.Label
        Me.Label4203 = New System.Windows.Forms.Label
        Me.Label4103 = New System.Windows.Forms.Label
        Me.lp04 = New System.Windows.Forms.Label
        Me.Label4401 = New System.Windows.Forms.Label
        Me.Label4403 = New System.Windows.Forms.Label
        Me.Label4302 = New System.Windows.Forms.Label
        Me.Label4202 = New System.Windows.Forms.Label
        Me.Label4102 = New System.Windows.Forms.Label
        Me.Label4301 = New System.Windows.Forms.Label
        Me.Label4201 = New System.Windows.Forms.Label
        Me.Label4101 = New System.Windows.Forms.Label
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label5307 = New System.Windows.Forms.Label
        Me.Label5207 = New System.Windows.Forms.Label
        Me.Label5107 = New System.Windows.Forms.Label
        Me.Label5306 = New System.Windows.Forms.Label
        Me.Label5206 = New System.Windows.Forms.Label
        Me.Label5106 = New System.Windows.Forms.Label
        Me.Label5305 = New System.Windows.Forms.Label
        Me.Label5205 = New System.Windows.Forms.Label
        Me.Label5105 = New System.Windows.Forms.Label
        Me.Label5304 = New System.Windows.Forms.Label
        Me.Label5204 = New System.Windows.Forms.Label
        Me.Label5104 = New System.Windows.Forms.Label
        Me.Label5303 = New System.Windows.Forms.Label
        Me.Label5203 = New System.Windows.Forms.Label
        Me.Label5103 = New System.Windows.Forms.Label
        Me.lp05 = New System.Windows.Forms.Label
        Me.Label5401 = New System.Windows.Forms.Label
        Me.Label5403 = New System.Windows.Forms.Label
        Me.Label5302 = New System.Windows.Forms.Label
        Me.Label5202 = New System.Windows.Forms.Label
        Me.Label5102 = New System.Windows.Forms.Label
        Me.Label5301 = New System.Windows.Forms.Label
        Me.Label5201 = New System.Windows.Forms.Label
        Me.Label5101 = New System.Windows.Forms.Label
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape35 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape34 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape33 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape32 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape31 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.shinki = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox0207 = New System.Windows.Forms.TextBox
        Me.TextBox0206 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox0205 = New System.Windows.Forms.TextBox
        Me.TextBox0204 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.TextBox0203 = New System.Windows.Forms.TextBox
        Me.TextBox0201 = New System.Windows.Forms.TextBox
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape37 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape36 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.settei = New System.Windows.Forms.Panel
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox3125 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button116b = New System.Windows.Forms.Button
        Me.Button116a = New System.Windows.Forms.Button
        Me.Button116c = New System.Windows.Forms.Button
        Me.TextBox3124 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox3123 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox3122 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox3121 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox3120 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox3119 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox3118 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button110 = New System.Windows.Forms.Button
        Me.TextBox3117 = New System.Windows.Forms.TextBox
        Me.TextBox3116 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button109 = New System.Windows.Forms.Button
        Me.TextBox3115 = New System.Windows.Forms.TextBox
        Me.TextBox3114 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button108 = New System.Windows.Forms.Button
        Me.TextBox3113 = New System.Windows.Forms.TextBox
        Me.TextBox3112 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button107 = New System.Windows.Forms.Button
        Me.TextBox3111 = New System.Windows.Forms.TextBox
        Me.TextBox3110 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button106 = New System.Windows.Forms.Button
        Me.TextBox3109 = New System.Windows.Forms.TextBox
        Me.TextBox3108 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button105 = New System.Windows.Forms.Button
        Me.TextBox3107 = New System.Windows.Forms.TextBox
        Me.TextBox3106 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button104 = New System.Windows.Forms.Button
        Me.TextBox3105 = New System.Windows.Forms.TextBox
        Me.TextBox3104 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button103 = New System.Windows.Forms.Button
        Me.TextBox3103 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button102 = New System.Windows.Forms.Button
        Me.TextBox3102 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button101 = New System.Windows.Forms.Button
        Me.TextBox3101 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Process1 = New System.Diagnostics.Process
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.atesaki.SuspendLayout()
        Me.sentaku.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.shinki.SuspendLayout()
        Me.settei.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 157)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "宛先選択"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 27)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "IXBEVIK"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 208)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(187, 157)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "新規登録"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(12, 371)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(187, 157)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "環境設定"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'atesaki
        '
        Me.atesaki.Controls.Add(Me.CheckBox1)
        Me.atesaki.Controls.Add(Me.Label43)
        Me.atesaki.Controls.Add(Me.DateTimePicker1)
        Me.atesaki.Controls.Add(Me.TextBox207)
        Me.atesaki.Controls.Add(Me.ListView2)
        Me.atesaki.Controls.Add(Me.ListView1)
        Me.atesaki.Controls.Add(Me.TextBox206)
        Me.atesaki.Controls.Add(Me.TextBox202)
        Me.atesaki.Controls.Add(Me.Button203)
        Me.atesaki.Controls.Add(Me.Button202)
        Me.atesaki.Controls.Add(Me.Label4)
        Me.atesaki.Controls.Add(Me.Label3)
        Me.atesaki.Controls.Add(Me.TextBox205)
        Me.atesaki.Controls.Add(Me.TextBox204)
        Me.atesaki.Controls.Add(Me.Button201)
        Me.atesaki.Controls.Add(Me.TextBox203)
        Me.atesaki.Controls.Add(Me.TextBox201)
        Me.atesaki.Controls.Add(Me.Button204)
        Me.atesaki.Controls.Add(Me.shorui8)
        Me.atesaki.Controls.Add(Me.shorui7)
        Me.atesaki.Controls.Add(Me.shorui6)
        Me.atesaki.Controls.Add(Me.shorui5)
        Me.atesaki.Controls.Add(Me.shorui4)
        Me.atesaki.Controls.Add(Me.shorui3)
        Me.atesaki.Controls.Add(Me.shorui2)
        Me.atesaki.Controls.Add(Me.shorui1)
        Me.atesaki.Location = New System.Drawing.Point(207, 45)
        Me.atesaki.Name = "atesaki"
        Me.atesaki.Size = New System.Drawing.Size(549, 483)
        Me.atesaki.TabIndex = 4
        Me.atesaki.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(289, 403)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 28
        Me.CheckBox1.Text = "変更"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(338, 386)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(144, 12)
        Me.Label43.TabIndex = 27
        Me.Label43.Text = "【 この顧客フォルダの更新日】"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(343, 401)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 19)
        Me.DateTimePicker1.TabIndex = 26
        '
        'TextBox207
        '
        Me.TextBox207.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox207.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox207.Location = New System.Drawing.Point(2, 65)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(544, 21)
        Me.TextBox207.TabIndex = 25
        Me.TextBox207.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.ListView2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListView2.Location = New System.Drawing.Point(279, 178)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(264, 204)
        Me.ListView2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView2.TabIndex = 24
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Alignment = System.Windows.Forms.ListViewAlignment.SnapToGrid
        Me.ListView1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListView1.Location = New System.Drawing.Point(7, 178)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(264, 239)
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 23
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TextBox206
        '
        Me.TextBox206.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox206.Location = New System.Drawing.Point(3, 118)
        Me.TextBox206.Multiline = True
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox206.Size = New System.Drawing.Size(540, 27)
        Me.TextBox206.TabIndex = 21
        Me.TextBox206.Text = "備考"
        '
        'TextBox202
        '
        Me.TextBox202.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox202.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox202.Location = New System.Drawing.Point(420, 3)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.ReadOnly = True
        Me.TextBox202.Size = New System.Drawing.Size(126, 27)
        Me.TextBox202.TabIndex = 20
        Me.TextBox202.Text = "分類"
        '
        'Button203
        '
        Me.Button203.Location = New System.Drawing.Point(459, 150)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(89, 23)
        Me.Button203.TabIndex = 19
        Me.Button203.Text = "フォルダを開く"
        Me.Button203.UseVisualStyleBackColor = True
        '
        'Button202
        '
        Me.Button202.Location = New System.Drawing.Point(184, 150)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(89, 23)
        Me.Button202.TabIndex = 18
        Me.Button202.Text = "フォルダを開く"
        Me.Button202.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(274, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 20)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "写真フォルダ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 20)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "書類フォルダ"
        '
        'TextBox205
        '
        Me.TextBox205.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox205.Location = New System.Drawing.Point(277, 84)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(267, 27)
        Me.TextBox205.TabIndex = 13
        Me.TextBox205.Text = "ファクス"
        '
        'TextBox204
        '
        Me.TextBox204.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox204.Location = New System.Drawing.Point(3, 84)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(270, 27)
        Me.TextBox204.TabIndex = 12
        Me.TextBox204.Text = "電話"
        '
        'Button201
        '
        Me.Button201.Location = New System.Drawing.Point(489, 37)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(57, 23)
        Me.Button201.TabIndex = 11
        Me.Button201.Text = "地図..."
        Me.Button201.UseVisualStyleBackColor = True
        '
        'TextBox203
        '
        Me.TextBox203.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox203.Location = New System.Drawing.Point(3, 36)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(482, 27)
        Me.TextBox203.TabIndex = 10
        Me.TextBox203.Text = "住所"
        '
        'TextBox201
        '
        Me.TextBox201.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox201.Location = New System.Drawing.Point(3, 3)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(411, 27)
        Me.TextBox201.TabIndex = 9
        Me.TextBox201.Text = "宛先顧客名称"
        '
        'Button204
        '
        Me.Button204.Location = New System.Drawing.Point(489, 423)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(59, 57)
        Me.Button204.TabIndex = 8
        Me.Button204.Text = "設定"
        Me.Button204.UseVisualStyleBackColor = True
        '
        'shorui8
        '
        Me.shorui8.Location = New System.Drawing.Point(369, 453)
        Me.shorui8.Name = "shorui8"
        Me.shorui8.Size = New System.Drawing.Size(116, 29)
        Me.shorui8.TabIndex = 7
        Me.shorui8.Text = "その他..."
        Me.shorui8.UseVisualStyleBackColor = True
        '
        'shorui7
        '
        Me.shorui7.Location = New System.Drawing.Point(247, 453)
        Me.shorui7.Name = "shorui7"
        Me.shorui7.Size = New System.Drawing.Size(116, 29)
        Me.shorui7.TabIndex = 6
        Me.shorui7.Text = "書類7"
        Me.shorui7.UseVisualStyleBackColor = True
        '
        'shorui6
        '
        Me.shorui6.Location = New System.Drawing.Point(125, 453)
        Me.shorui6.Name = "shorui6"
        Me.shorui6.Size = New System.Drawing.Size(116, 29)
        Me.shorui6.TabIndex = 5
        Me.shorui6.Text = "書類6"
        Me.shorui6.UseVisualStyleBackColor = True
        '
        'shorui5
        '
        Me.shorui5.Location = New System.Drawing.Point(3, 453)
        Me.shorui5.Name = "shorui5"
        Me.shorui5.Size = New System.Drawing.Size(116, 29)
        Me.shorui5.TabIndex = 4
        Me.shorui5.Text = "書類5"
        Me.shorui5.UseVisualStyleBackColor = True
        '
        'shorui4
        '
        Me.shorui4.Location = New System.Drawing.Point(369, 423)
        Me.shorui4.Name = "shorui4"
        Me.shorui4.Size = New System.Drawing.Size(116, 29)
        Me.shorui4.TabIndex = 3
        Me.shorui4.Text = "書類4"
        Me.shorui4.UseVisualStyleBackColor = True
        '
        'shorui3
        '
        Me.shorui3.Location = New System.Drawing.Point(247, 423)
        Me.shorui3.Name = "shorui3"
        Me.shorui3.Size = New System.Drawing.Size(116, 29)
        Me.shorui3.TabIndex = 2
        Me.shorui3.Text = "書類3"
        Me.shorui3.UseVisualStyleBackColor = True
        '
        'shorui2
        '
        Me.shorui2.Location = New System.Drawing.Point(125, 423)
        Me.shorui2.Name = "shorui2"
        Me.shorui2.Size = New System.Drawing.Size(116, 29)
        Me.shorui2.TabIndex = 1
        Me.shorui2.Text = "書類2"
        Me.shorui2.UseVisualStyleBackColor = True
        '
        'shorui1
        '
        Me.shorui1.Location = New System.Drawing.Point(3, 423)
        Me.shorui1.Name = "shorui1"
        Me.shorui1.Size = New System.Drawing.Size(116, 29)
        Me.shorui1.TabIndex = 0
        Me.shorui1.Text = "書類1"
        Me.shorui1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(210, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(510, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "書類の宛先を選んでください。ない場合は新規登録してください。"
        '
        'sentaku
        '
        Me.sentaku.Controls.Add(Me.Label44)
        Me.sentaku.Controls.Add(Me.NumericUpDown1)
        Me.sentaku.Controls.Add(Me.RadioButton2)
        Me.sentaku.Controls.Add(Me.RadioButton1)
        Me.sentaku.Controls.Add(Me.TabControl1)
        Me.sentaku.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sentaku.Location = New System.Drawing.Point(208, 46)
        Me.sentaku.Name = "sentaku"
        Me.sentaku.Size = New System.Drawing.Size(550, 482)
        Me.sentaku.TabIndex = 6
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(384, 453)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(79, 16)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "ページ移動"
        Me.Label44.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(468, 449)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(75, 23)
        Me.NumericUpDown1.TabIndex = 5
        Me.NumericUpDown1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(222, 451)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(128, 20)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "名前順に並べる"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(18, 451)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "更新日時順に並べる"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(545, 438)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightYellow
        Me.TabPage1.Controls.Add(Me.Label207)
        Me.TabPage1.Controls.Add(Me.Label206)
        Me.TabPage1.Controls.Add(Me.Label205)
        Me.TabPage1.Controls.Add(Me.Label204)
        Me.TabPage1.Controls.Add(Me.Label203)
        Me.TabPage1.Controls.Add(Me.Label202)
        Me.TabPage1.Controls.Add(Me.Label307)
        Me.TabPage1.Controls.Add(Me.Label107)
        Me.TabPage1.Controls.Add(Me.Label306)
        Me.TabPage1.Controls.Add(Me.Label106)
        Me.TabPage1.Controls.Add(Me.Label305)
        Me.TabPage1.Controls.Add(Me.Label105)
        Me.TabPage1.Controls.Add(Me.Label304)
        Me.TabPage1.Controls.Add(Me.Label104)
        Me.TabPage1.Controls.Add(Me.Label303)
        Me.TabPage1.Controls.Add(Me.Label103)
        Me.TabPage1.Controls.Add(Me.lp01)
        Me.TabPage1.Controls.Add(Me.Labelmae)
        Me.TabPage1.Controls.Add(Me.Labeltugi)
        Me.TabPage1.Controls.Add(Me.Label302)
        Me.TabPage1.Controls.Add(Me.Label102)
        Me.TabPage1.Controls.Add(Me.Label301)
        Me.TabPage1.Controls.Add(Me.Label201)
        Me.TabPage1.Controls.Add(Me.Label101)
        Me.TabPage1.Controls.Add(Me.ShapeContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 30)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(537, 404)
        Me.TabPage1.TabIndex = 0
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(360, 311)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(0, 18)
        Me.Label207.TabIndex = 30
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(360, 261)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(0, 18)
        Me.Label206.TabIndex = 29
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(360, 211)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(0, 18)
        Me.Label205.TabIndex = 28
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(360, 161)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(0, 18)
        Me.Label204.TabIndex = 27
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(360, 111)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(0, 18)
        Me.Label203.TabIndex = 26
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(360, 60)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(0, 18)
        Me.Label202.TabIndex = 25
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label307.Location = New System.Drawing.Point(10, 333)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(0, 16)
        Me.Label307.TabIndex = 24
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.Location = New System.Drawing.Point(10, 309)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(0, 20)
        Me.Label107.TabIndex = 22
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.Location = New System.Drawing.Point(10, 283)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(0, 16)
        Me.Label306.TabIndex = 21
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.Location = New System.Drawing.Point(10, 259)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(0, 20)
        Me.Label106.TabIndex = 19
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label305.Location = New System.Drawing.Point(10, 233)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(0, 16)
        Me.Label305.TabIndex = 18
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(10, 209)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(0, 20)
        Me.Label105.TabIndex = 16
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.Location = New System.Drawing.Point(10, 183)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(0, 16)
        Me.Label304.TabIndex = 15
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(10, 159)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(0, 20)
        Me.Label104.TabIndex = 13
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(10, 133)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(0, 16)
        Me.Label303.TabIndex = 12
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(10, 109)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(0, 20)
        Me.Label103.TabIndex = 10
        '
        'lp01
        '
        Me.lp01.AutoSize = True
        Me.lp01.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lp01.Location = New System.Drawing.Point(224, 366)
        Me.lp01.Name = "lp01"
        Me.lp01.Size = New System.Drawing.Size(94, 20)
        Me.lp01.TabIndex = 9
        Me.lp01.Text = "0/0ページ"
        '
        'Labelmae
        '
        Me.Labelmae.AutoSize = True
        Me.Labelmae.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Labelmae.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelmae.Location = New System.Drawing.Point(10, 367)
        Me.Labelmae.Name = "Labelmae"
        Me.Labelmae.Size = New System.Drawing.Size(122, 20)
        Me.Labelmae.TabIndex = 8
        Me.Labelmae.Text = "←前のリストへ"
        '
        'Labeltugi
        '
        Me.Labeltugi.AutoSize = True
        Me.Labeltugi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Labeltugi.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labeltugi.Location = New System.Drawing.Point(395, 367)
        Me.Labeltugi.Name = "Labeltugi"
        Me.Labeltugi.Size = New System.Drawing.Size(122, 20)
        Me.Labeltugi.TabIndex = 7
        Me.Labeltugi.Text = "次のリストへ→"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(10, 82)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(0, 16)
        Me.Label302.TabIndex = 6
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(10, 58)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(0, 20)
        Me.Label102.TabIndex = 4
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(9, 32)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(0, 16)
        Me.Label301.TabIndex = 2
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(360, 9)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(0, 18)
        Me.Label201.TabIndex = 1
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(9, 7)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(0, 20)
        Me.Label101.TabIndex = 0
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(531, 398)
        Me.ShapeContainer1.TabIndex = 3
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 2
        Me.LineShape7.X2 = 528
        Me.LineShape7.Y1 = 350
        Me.LineShape7.Y2 = 350
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 2
        Me.LineShape6.X2 = 528
        Me.LineShape6.Y1 = 300
        Me.LineShape6.Y2 = 300
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 2
        Me.LineShape5.X2 = 528
        Me.LineShape5.Y1 = 250
        Me.LineShape5.Y2 = 250
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 2
        Me.LineShape4.X2 = 528
        Me.LineShape4.Y1 = 200
        Me.LineShape4.Y2 = 200
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 2
        Me.LineShape3.X2 = 528
        Me.LineShape3.Y1 = 150
        Me.LineShape3.Y2 = 150
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 2
        Me.LineShape2.X2 = 528
        Me.LineShape2.Y1 = 100
        Me.LineShape2.Y2 = 100
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 3
        Me.LineShape1.X2 = 529
        Me.LineShape1.Y1 = 50
        Me.LineShape1.Y2 = 50
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.SeaShell
        Me.TabPage2.Controls.Add(Me.Label2307)
        Me.TabPage2.Controls.Add(Me.Label2207)
        Me.TabPage2.Controls.Add(Me.Label2107)
        Me.TabPage2.Controls.Add(Me.Label2306)
        Me.TabPage2.Controls.Add(Me.Label2206)
        Me.TabPage2.Controls.Add(Me.Label2106)
        Me.TabPage2.Controls.Add(Me.Label2305)
        Me.TabPage2.Controls.Add(Me.Label2205)
        Me.TabPage2.Controls.Add(Me.Label2105)
        Me.TabPage2.Controls.Add(Me.Label2304)
        Me.TabPage2.Controls.Add(Me.Label2204)
        Me.TabPage2.Controls.Add(Me.Label2104)
        Me.TabPage2.Controls.Add(Me.Label2303)
        Me.TabPage2.Controls.Add(Me.Label2203)
        Me.TabPage2.Controls.Add(Me.Label2103)
        Me.TabPage2.Controls.Add(Me.lp02)
        Me.TabPage2.Controls.Add(Me.Label2401)
        Me.TabPage2.Controls.Add(Me.Label2403)
        Me.TabPage2.Controls.Add(Me.Label2302)
        Me.TabPage2.Controls.Add(Me.Label2202)
        Me.TabPage2.Controls.Add(Me.Label2102)
        Me.TabPage2.Controls.Add(Me.Label2301)
        Me.TabPage2.Controls.Add(Me.Label2201)
        Me.TabPage2.Controls.Add(Me.Label2101)
        Me.TabPage2.Controls.Add(Me.ShapeContainer2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 30)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(537, 404)
        Me.TabPage2.TabIndex = 1
        '
        'Label2307
        '
        Me.Label2307.AutoSize = True
        Me.Label2307.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2307.Location = New System.Drawing.Point(11, 338)
        Me.Label2307.Name = "Label2307"
        Me.Label2307.Size = New System.Drawing.Size(0, 16)
        Me.Label2307.TabIndex = 48
        '
        'Label2207
        '
        Me.Label2207.AutoSize = True
        Me.Label2207.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2207.Location = New System.Drawing.Point(360, 315)
        Me.Label2207.Name = "Label2207"
        Me.Label2207.Size = New System.Drawing.Size(0, 18)
        Me.Label2207.TabIndex = 47
        '
        'Label2107
        '
        Me.Label2107.AutoSize = True
        Me.Label2107.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2107.Location = New System.Drawing.Point(11, 314)
        Me.Label2107.Name = "Label2107"
        Me.Label2107.Size = New System.Drawing.Size(0, 20)
        Me.Label2107.TabIndex = 46
        '
        'Label2306
        '
        Me.Label2306.AutoSize = True
        Me.Label2306.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2306.Location = New System.Drawing.Point(11, 288)
        Me.Label2306.Name = "Label2306"
        Me.Label2306.Size = New System.Drawing.Size(0, 16)
        Me.Label2306.TabIndex = 45
        '
        'Label2206
        '
        Me.Label2206.AutoSize = True
        Me.Label2206.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2206.Location = New System.Drawing.Point(360, 265)
        Me.Label2206.Name = "Label2206"
        Me.Label2206.Size = New System.Drawing.Size(0, 18)
        Me.Label2206.TabIndex = 44
        '
        'Label2106
        '
        Me.Label2106.AutoSize = True
        Me.Label2106.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2106.Location = New System.Drawing.Point(11, 264)
        Me.Label2106.Name = "Label2106"
        Me.Label2106.Size = New System.Drawing.Size(0, 20)
        Me.Label2106.TabIndex = 43
        '
        'Label2305
        '
        Me.Label2305.AutoSize = True
        Me.Label2305.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2305.Location = New System.Drawing.Point(11, 238)
        Me.Label2305.Name = "Label2305"
        Me.Label2305.Size = New System.Drawing.Size(0, 16)
        Me.Label2305.TabIndex = 42
        '
        'Label2205
        '
        Me.Label2205.AutoSize = True
        Me.Label2205.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2205.Location = New System.Drawing.Point(360, 215)
        Me.Label2205.Name = "Label2205"
        Me.Label2205.Size = New System.Drawing.Size(0, 18)
        Me.Label2205.TabIndex = 41
        '
        'Label2105
        '
        Me.Label2105.AutoSize = True
        Me.Label2105.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2105.Location = New System.Drawing.Point(11, 214)
        Me.Label2105.Name = "Label2105"
        Me.Label2105.Size = New System.Drawing.Size(0, 20)
        Me.Label2105.TabIndex = 40
        '
        'Label2304
        '
        Me.Label2304.AutoSize = True
        Me.Label2304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2304.Location = New System.Drawing.Point(11, 188)
        Me.Label2304.Name = "Label2304"
        Me.Label2304.Size = New System.Drawing.Size(0, 16)
        Me.Label2304.TabIndex = 39
        '
        'Label2204
        '
        Me.Label2204.AutoSize = True
        Me.Label2204.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2204.Location = New System.Drawing.Point(360, 165)
        Me.Label2204.Name = "Label2204"
        Me.Label2204.Size = New System.Drawing.Size(0, 18)
        Me.Label2204.TabIndex = 38
        '
        'Label2104
        '
        Me.Label2104.AutoSize = True
        Me.Label2104.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2104.Location = New System.Drawing.Point(11, 164)
        Me.Label2104.Name = "Label2104"
        Me.Label2104.Size = New System.Drawing.Size(0, 20)
        Me.Label2104.TabIndex = 37
        '
        'Label2303
        '
        Me.Label2303.AutoSize = True
        Me.Label2303.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2303.Location = New System.Drawing.Point(11, 138)
        Me.Label2303.Name = "Label2303"
        Me.Label2303.Size = New System.Drawing.Size(0, 16)
        Me.Label2303.TabIndex = 36
        '
        'Label2203
        '
        Me.Label2203.AutoSize = True
        Me.Label2203.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2203.Location = New System.Drawing.Point(360, 115)
        Me.Label2203.Name = "Label2203"
        Me.Label2203.Size = New System.Drawing.Size(0, 18)
        Me.Label2203.TabIndex = 35
        '
        'Label2103
        '
        Me.Label2103.AutoSize = True
        Me.Label2103.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2103.Location = New System.Drawing.Point(11, 114)
        Me.Label2103.Name = "Label2103"
        Me.Label2103.Size = New System.Drawing.Size(0, 20)
        Me.Label2103.TabIndex = 34
        '
        'lp02
        '
        Me.lp02.AutoSize = True
        Me.lp02.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lp02.Location = New System.Drawing.Point(225, 371)
        Me.lp02.Name = "lp02"
        Me.lp02.Size = New System.Drawing.Size(94, 20)
        Me.lp02.TabIndex = 33
        Me.lp02.Text = "0/0ページ"
        '
        'Label2401
        '
        Me.Label2401.AutoSize = True
        Me.Label2401.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2401.Location = New System.Drawing.Point(11, 372)
        Me.Label2401.Name = "Label2401"
        Me.Label2401.Size = New System.Drawing.Size(122, 20)
        Me.Label2401.TabIndex = 32
        Me.Label2401.Text = "←前のリストへ"
        '
        'Label2403
        '
        Me.Label2403.AutoSize = True
        Me.Label2403.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2403.Location = New System.Drawing.Point(396, 372)
        Me.Label2403.Name = "Label2403"
        Me.Label2403.Size = New System.Drawing.Size(122, 20)
        Me.Label2403.TabIndex = 31
        Me.Label2403.Text = "次のリストへ→"
        '
        'Label2302
        '
        Me.Label2302.AutoSize = True
        Me.Label2302.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2302.Location = New System.Drawing.Point(11, 87)
        Me.Label2302.Name = "Label2302"
        Me.Label2302.Size = New System.Drawing.Size(0, 16)
        Me.Label2302.TabIndex = 30
        '
        'Label2202
        '
        Me.Label2202.AutoSize = True
        Me.Label2202.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2202.Location = New System.Drawing.Point(360, 64)
        Me.Label2202.Name = "Label2202"
        Me.Label2202.Size = New System.Drawing.Size(0, 18)
        Me.Label2202.TabIndex = 29
        '
        'Label2102
        '
        Me.Label2102.AutoSize = True
        Me.Label2102.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2102.Location = New System.Drawing.Point(11, 63)
        Me.Label2102.Name = "Label2102"
        Me.Label2102.Size = New System.Drawing.Size(0, 20)
        Me.Label2102.TabIndex = 28
        '
        'Label2301
        '
        Me.Label2301.AutoSize = True
        Me.Label2301.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2301.Location = New System.Drawing.Point(10, 37)
        Me.Label2301.Name = "Label2301"
        Me.Label2301.Size = New System.Drawing.Size(0, 16)
        Me.Label2301.TabIndex = 27
        '
        'Label2201
        '
        Me.Label2201.AutoSize = True
        Me.Label2201.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2201.Location = New System.Drawing.Point(360, 13)
        Me.Label2201.Name = "Label2201"
        Me.Label2201.Size = New System.Drawing.Size(0, 18)
        Me.Label2201.TabIndex = 26
        '
        'Label2101
        '
        Me.Label2101.AutoSize = True
        Me.Label2101.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2101.Location = New System.Drawing.Point(10, 12)
        Me.Label2101.Name = "Label2101"
        Me.Label2101.Size = New System.Drawing.Size(0, 20)
        Me.Label2101.TabIndex = 25
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8})
        Me.ShapeContainer2.Size = New System.Drawing.Size(531, 398)
        Me.ShapeContainer2.TabIndex = 49
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 2
        Me.LineShape14.X2 = 528
        Me.LineShape14.Y1 = 356
        Me.LineShape14.Y2 = 356
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 2
        Me.LineShape13.X2 = 528
        Me.LineShape13.Y1 = 306
        Me.LineShape13.Y2 = 306
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 2
        Me.LineShape12.X2 = 528
        Me.LineShape12.Y1 = 256
        Me.LineShape12.Y2 = 256
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 2
        Me.LineShape11.X2 = 528
        Me.LineShape11.Y1 = 206
        Me.LineShape11.Y2 = 206
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 2
        Me.LineShape10.X2 = 528
        Me.LineShape10.Y1 = 156
        Me.LineShape10.Y2 = 156
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 2
        Me.LineShape9.X2 = 528
        Me.LineShape9.Y1 = 106
        Me.LineShape9.Y2 = 106
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 3
        Me.LineShape8.X2 = 529
        Me.LineShape8.Y1 = 56
        Me.LineShape8.Y2 = 56
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage3.Controls.Add(Me.Label3307)
        Me.TabPage3.Controls.Add(Me.Label3207)
        Me.TabPage3.Controls.Add(Me.Label3107)
        Me.TabPage3.Controls.Add(Me.Label3306)
        Me.TabPage3.Controls.Add(Me.Label3206)
        Me.TabPage3.Controls.Add(Me.Label3106)
        Me.TabPage3.Controls.Add(Me.Label3305)
        Me.TabPage3.Controls.Add(Me.Label3205)
        Me.TabPage3.Controls.Add(Me.Label3105)
        Me.TabPage3.Controls.Add(Me.Label3304)
        Me.TabPage3.Controls.Add(Me.Label3204)
        Me.TabPage3.Controls.Add(Me.Label3104)
        Me.TabPage3.Controls.Add(Me.Label3303)
        Me.TabPage3.Controls.Add(Me.Label3203)
        Me.TabPage3.Controls.Add(Me.Label3103)
        Me.TabPage3.Controls.Add(Me.lp03)
        Me.TabPage3.Controls.Add(Me.Label3401)
        Me.TabPage3.Controls.Add(Me.Label3403)
        Me.TabPage3.Controls.Add(Me.Label3302)
        Me.TabPage3.Controls.Add(Me.Label3202)
        Me.TabPage3.Controls.Add(Me.Label3102)
        Me.TabPage3.Controls.Add(Me.Label3301)
        Me.TabPage3.Controls.Add(Me.Label3201)
        Me.TabPage3.Controls.Add(Me.Label3101)
        Me.TabPage3.Controls.Add(Me.ShapeContainer3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 30)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(537, 404)
        Me.TabPage3.TabIndex = 2
        '
        'Label3307
        '
        Me.Label3307.AutoSize = True
        Me.Label3307.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3307.Location = New System.Drawing.Point(11, 338)
        Me.Label3307.Name = "Label3307"
        Me.Label3307.Size = New System.Drawing.Size(0, 16)
        Me.Label3307.TabIndex = 48
        '
        'Label3207
        '
        Me.Label3207.AutoSize = True
        Me.Label3207.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3207.Location = New System.Drawing.Point(360, 315)
        Me.Label3207.Name = "Label3207"
        Me.Label3207.Size = New System.Drawing.Size(0, 18)
        Me.Label3207.TabIndex = 47
        '
        'Label3107
        '
        Me.Label3107.AutoSize = True
        Me.Label3107.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3107.Location = New System.Drawing.Point(11, 314)
        Me.Label3107.Name = "Label3107"
        Me.Label3107.Size = New System.Drawing.Size(0, 20)
        Me.Label3107.TabIndex = 46
        '
        'Label3306
        '
        Me.Label3306.AutoSize = True
        Me.Label3306.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3306.Location = New System.Drawing.Point(11, 288)
        Me.Label3306.Name = "Label3306"
        Me.Label3306.Size = New System.Drawing.Size(0, 16)
        Me.Label3306.TabIndex = 45
        '
        'Label3206
        '
        Me.Label3206.AutoSize = True
        Me.Label3206.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3206.Location = New System.Drawing.Point(360, 265)
        Me.Label3206.Name = "Label3206"
        Me.Label3206.Size = New System.Drawing.Size(0, 18)
        Me.Label3206.TabIndex = 44
        '
        'Label3106
        '
        Me.Label3106.AutoSize = True
        Me.Label3106.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3106.Location = New System.Drawing.Point(11, 264)
        Me.Label3106.Name = "Label3106"
        Me.Label3106.Size = New System.Drawing.Size(0, 20)
        Me.Label3106.TabIndex = 43
        '
        'Label3305
        '
        Me.Label3305.AutoSize = True
        Me.Label3305.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3305.Location = New System.Drawing.Point(11, 238)
        Me.Label3305.Name = "Label3305"
        Me.Label3305.Size = New System.Drawing.Size(0, 16)
        Me.Label3305.TabIndex = 42
        '
        'Label3205
        '
        Me.Label3205.AutoSize = True
        Me.Label3205.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3205.Location = New System.Drawing.Point(360, 215)
        Me.Label3205.Name = "Label3205"
        Me.Label3205.Size = New System.Drawing.Size(0, 18)
        Me.Label3205.TabIndex = 41
        '
        'Label3105
        '
        Me.Label3105.AutoSize = True
        Me.Label3105.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3105.Location = New System.Drawing.Point(11, 214)
        Me.Label3105.Name = "Label3105"
        Me.Label3105.Size = New System.Drawing.Size(0, 20)
        Me.Label3105.TabIndex = 40
        '
        'Label3304
        '
        Me.Label3304.AutoSize = True
        Me.Label3304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3304.Location = New System.Drawing.Point(11, 188)
        Me.Label3304.Name = "Label3304"
        Me.Label3304.Size = New System.Drawing.Size(0, 16)
        Me.Label3304.TabIndex = 39
        '
        'Label3204
        '
        Me.Label3204.AutoSize = True
        Me.Label3204.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3204.Location = New System.Drawing.Point(360, 165)
        Me.Label3204.Name = "Label3204"
        Me.Label3204.Size = New System.Drawing.Size(0, 18)
        Me.Label3204.TabIndex = 38
        '
        'Label3104
        '
        Me.Label3104.AutoSize = True
        Me.Label3104.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3104.Location = New System.Drawing.Point(11, 164)
        Me.Label3104.Name = "Label3104"
        Me.Label3104.Size = New System.Drawing.Size(0, 20)
        Me.Label3104.TabIndex = 37
        '
        'Label3303
        '
        Me.Label3303.AutoSize = True
        Me.Label3303.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3303.Location = New System.Drawing.Point(11, 138)
        Me.Label3303.Name = "Label3303"
        Me.Label3303.Size = New System.Drawing.Size(0, 16)
        Me.Label3303.TabIndex = 36
        '
        'Label3203
        '
        Me.Label3203.AutoSize = True
        Me.Label3203.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3203.Location = New System.Drawing.Point(360, 115)
        Me.Label3203.Name = "Label3203"
        Me.Label3203.Size = New System.Drawing.Size(0, 18)
        Me.Label3203.TabIndex = 35
        '
        'Label3103
        '
        Me.Label3103.AutoSize = True
        Me.Label3103.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3103.Location = New System.Drawing.Point(11, 114)
        Me.Label3103.Name = "Label3103"
        Me.Label3103.Size = New System.Drawing.Size(0, 20)
        Me.Label3103.TabIndex = 34
        '
        'lp03
        '
        Me.lp03.AutoSize = True
        Me.lp03.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lp03.Location = New System.Drawing.Point(225, 371)
        Me.lp03.Name = "lp03"
        Me.lp03.Size = New System.Drawing.Size(94, 20)
        Me.lp03.TabIndex = 33
        Me.lp03.Text = "0/0ページ"
        '
        'Label3401
        '
        Me.Label3401.AutoSize = True
        Me.Label3401.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3401.Location = New System.Drawing.Point(11, 372)
        Me.Label3401.Name = "Label3401"
        Me.Label3401.Size = New System.Drawing.Size(122, 20)
        Me.Label3401.TabIndex = 32
        Me.Label3401.Text = "←前のリストへ"
        '
        'Label3403
        '
        Me.Label3403.AutoSize = True
        Me.Label3403.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3403.Location = New System.Drawing.Point(396, 372)
        Me.Label3403.Name = "Label3403"
        Me.Label3403.Size = New System.Drawing.Size(122, 20)
        Me.Label3403.TabIndex = 31
        Me.Label3403.Text = "次のリストへ→"
        '
        'Label3302
        '
        Me.Label3302.AutoSize = True
        Me.Label3302.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3302.Location = New System.Drawing.Point(11, 87)
        Me.Label3302.Name = "Label3302"
        Me.Label3302.Size = New System.Drawing.Size(0, 16)
        Me.Label3302.TabIndex = 30
        '
        'Label3202
        '
        Me.Label3202.AutoSize = True
        Me.Label3202.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3202.Location = New System.Drawing.Point(360, 64)
        Me.Label3202.Name = "Label3202"
        Me.Label3202.Size = New System.Drawing.Size(0, 18)
        Me.Label3202.TabIndex = 29
        '
        'Label3102
        '
        Me.Label3102.AutoSize = True
        Me.Label3102.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3102.Location = New System.Drawing.Point(11, 63)
        Me.Label3102.Name = "Label3102"
        Me.Label3102.Size = New System.Drawing.Size(0, 20)
        Me.Label3102.TabIndex = 28
        '
        'Label3301
        '
        Me.Label3301.AutoSize = True
        Me.Label3301.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3301.Location = New System.Drawing.Point(10, 37)
        Me.Label3301.Name = "Label3301"
        Me.Label3301.Size = New System.Drawing.Size(0, 16)
        Me.Label3301.TabIndex = 27
        '
        'Label3201
        '
        Me.Label3201.AutoSize = True
        Me.Label3201.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3201.Location = New System.Drawing.Point(360, 13)
        Me.Label3201.Name = "Label3201"
        Me.Label3201.Size = New System.Drawing.Size(0, 18)
        Me.Label3201.TabIndex = 26
        '
        'Label3101
        '
        Me.Label3101.AutoSize = True
        Me.Label3101.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3101.Location = New System.Drawing.Point(10, 12)
        Me.Label3101.Name = "Label3101"
        Me.Label3101.Size = New System.Drawing.Size(0, 20)
        Me.Label3101.TabIndex = 25
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape21, Me.LineShape20, Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15})
        Me.ShapeContainer3.Size = New System.Drawing.Size(537, 404)
        Me.ShapeContainer3.TabIndex = 49
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape21
        '
        Me.LineShape21.Name = "LineShape21"
        Me.LineShape21.X1 = 5
        Me.LineShape21.X2 = 531
        Me.LineShape21.Y1 = 358
        Me.LineShape21.Y2 = 358
        '
        'LineShape20
        '
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 5
        Me.LineShape20.X2 = 531
        Me.LineShape20.Y1 = 308
        Me.LineShape20.Y2 = 308
        '
        'LineShape19
        '
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 5
        Me.LineShape19.X2 = 531
        Me.LineShape19.Y1 = 258
        Me.LineShape19.Y2 = 258
        '
        'LineShape18
        '
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 5
        Me.LineShape18.X2 = 531
        Me.LineShape18.Y1 = 208
        Me.LineShape18.Y2 = 208
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 5
        Me.LineShape17.X2 = 531
        Me.LineShape17.Y1 = 158
        Me.LineShape17.Y2 = 158
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 5
        Me.LineShape16.X2 = 531
        Me.LineShape16.Y1 = 108
        Me.LineShape16.Y2 = 108
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 6
        Me.LineShape15.X2 = 532
        Me.LineShape15.Y1 = 58
        Me.LineShape15.Y2 = 58
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.PapayaWhip
        Me.TabPage4.Controls.Add(Me.Label4307)
        Me.TabPage4.Controls.Add(Me.Label4207)
        Me.TabPage4.Controls.Add(Me.Label4107)
        Me.TabPage4.Controls.Add(Me.Label4306)
        Me.TabPage4.Controls.Add(Me.Label4206)
        Me.TabPage4.Controls.Add(Me.Label4106)
        Me.TabPage4.Controls.Add(Me.Label4305)
        Me.TabPage4.Controls.Add(Me.Label4205)
        Me.TabPage4.Controls.Add(Me.Label4105)
        Me.TabPage4.Controls.Add(Me.Label4304)
        Me.TabPage4.Controls.Add(Me.Label4204)
        Me.TabPage4.Controls.Add(Me.Label4104)
        Me.TabPage4.Controls.Add(Me.Label4303)
        Me.TabPage4.Controls.Add(Me.Label4203)
        Me.TabPage4.Controls.Add(Me.Label4103)
        Me.TabPage4.Controls.Add(Me.lp04)
        Me.TabPage4.Controls.Add(Me.Label4401)
        Me.TabPage4.Controls.Add(Me.Label4403)
        Me.TabPage4.Controls.Add(Me.Label4302)
        Me.TabPage4.Controls.Add(Me.Label4202)
        Me.TabPage4.Controls.Add(Me.Label4102)
        Me.TabPage4.Controls.Add(Me.Label4301)
        Me.TabPage4.Controls.Add(Me.Label4201)
        Me.TabPage4.Controls.Add(Me.Label4101)
        Me.TabPage4.Controls.Add(Me.ShapeContainer4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 30)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(537, 404)
        Me.TabPage4.TabIndex = 3
        '
        'Label4307
        '
        Me.Label4307.AutoSize = True
        Me.Label4307.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4307.Location = New System.Drawing.Point(11, 338)
        Me.Label4307.Name = "Label4307"
        Me.Label4307.Size = New System.Drawing.Size(0, 16)
        Me.Label4307.TabIndex = 48
        '
        'Label4207
        '
        Me.Label4207.AutoSize = True
        Me.Label4207.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4207.Location = New System.Drawing.Point(360, 316)
        Me.Label4207.Name = "Label4207"
        Me.Label4207.Size = New System.Drawing.Size(0, 18)
        Me.Label4207.TabIndex = 47
        '
        'Label4107
        '
        Me.Label4107.AutoSize = True
        Me.Label4107.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4107.Location = New System.Drawing.Point(11, 314)
        Me.Label4107.Name = "Label4107"
        Me.Label4107.Size = New System.Drawing.Size(0, 20)
        Me.Label4107.TabIndex = 46
        '
        'Label4306
        '
        Me.Label4306.AutoSize = True
        Me.Label4306.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4306.Location = New System.Drawing.Point(11, 288)
        Me.Label4306.Name = "Label4306"
        Me.Label4306.Size = New System.Drawing.Size(0, 16)
        Me.Label4306.TabIndex = 45
        '
        'Label4206
        '
        Me.Label4206.AutoSize = True
        Me.Label4206.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4206.Location = New System.Drawing.Point(360, 266)
        Me.Label4206.Name = "Label4206"
        Me.Label4206.Size = New System.Drawing.Size(0, 18)
        Me.Label4206.TabIndex = 44
        '
        'Label4106
        '
        Me.Label4106.AutoSize = True
        Me.Label4106.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4106.Location = New System.Drawing.Point(11, 264)
        Me.Label4106.Name = "Label4106"
        Me.Label4106.Size = New System.Drawing.Size(0, 20)
        Me.Label4106.TabIndex = 43
        '
        'Label4305
        '
        Me.Label4305.AutoSize = True
        Me.Label4305.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4305.Location = New System.Drawing.Point(11, 238)
        Me.Label4305.Name = "Label4305"
        Me.Label4305.Size = New System.Drawing.Size(0, 16)
        Me.Label4305.TabIndex = 42
        '
        'Label4205
        '
        Me.Label4205.AutoSize = True
        Me.Label4205.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4205.Location = New System.Drawing.Point(360, 216)
        Me.Label4205.Name = "Label4205"
        Me.Label4205.Size = New System.Drawing.Size(0, 18)
        Me.Label4205.TabIndex = 41
        '
        'Label4105
        '
        Me.Label4105.AutoSize = True
        Me.Label4105.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4105.Location = New System.Drawing.Point(11, 214)
        Me.Label4105.Name = "Label4105"
        Me.Label4105.Size = New System.Drawing.Size(0, 20)
        Me.Label4105.TabIndex = 40
        '
        'Label4304
        '
        Me.Label4304.AutoSize = True
        Me.Label4304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4304.Location = New System.Drawing.Point(11, 188)
        Me.Label4304.Name = "Label4304"
        Me.Label4304.Size = New System.Drawing.Size(0, 16)
        Me.Label4304.TabIndex = 39
        '
        'Label4204
        '
        Me.Label4204.AutoSize = True
        Me.Label4204.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4204.Location = New System.Drawing.Point(360, 166)
        Me.Label4204.Name = "Label4204"
        Me.Label4204.Size = New System.Drawing.Size(0, 18)
        Me.Label4204.TabIndex = 38
        '
        'Label4104
        '
        Me.Label4104.AutoSize = True
        Me.Label4104.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4104.Location = New System.Drawing.Point(11, 164)
        Me.Label4104.Name = "Label4104"
        Me.Label4104.Size = New System.Drawing.Size(0, 20)
        Me.Label4104.TabIndex = 37
        '
        'Label4303
        '
        Me.Label4303.AutoSize = True
        Me.Label4303.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4303.Location = New System.Drawing.Point(11, 138)
        Me.Label4303.Name = "Label4303"
        Me.Label4303.Size = New System.Drawing.Size(0, 16)
        Me.Label4303.TabIndex = 36
        '
        'Label4203
        '
        Me.Label4203.AutoSize = True
        Me.Label4203.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4203.Location = New System.Drawing.Point(360, 116)
        Me.Label4203.Name = "Label4203"
        Me.Label4203.Size = New System.Drawing.Size(0, 18)
        Me.Label4203.TabIndex = 35
        '
        'Label4103
        '
        Me.Label4103.AutoSize = True
        Me.Label4103.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4103.Location = New System.Drawing.Point(11, 114)
        Me.Label4103.Name = "Label4103"
        Me.Label4103.Size = New System.Drawing.Size(0, 20)
        Me.Label4103.TabIndex = 34
        '
        'lp04
        '
        Me.lp04.AutoSize = True
        Me.lp04.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lp04.Location = New System.Drawing.Point(225, 371)
        Me.lp04.Name = "lp04"
        Me.lp04.Size = New System.Drawing.Size(94, 20)
        Me.lp04.TabIndex = 33
        Me.lp04.Text = "0/0ページ"
        '
        'Label4401
        '
        Me.Label4401.AutoSize = True
        Me.Label4401.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4401.Location = New System.Drawing.Point(11, 372)
        Me.Label4401.Name = "Label4401"
        Me.Label4401.Size = New System.Drawing.Size(122, 20)
        Me.Label4401.TabIndex = 32
        Me.Label4401.Text = "←前のリストへ"
        '
        'Label4403
        '
        Me.Label4403.AutoSize = True
        Me.Label4403.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4403.Location = New System.Drawing.Point(396, 372)
        Me.Label4403.Name = "Label4403"
        Me.Label4403.Size = New System.Drawing.Size(122, 20)
        Me.Label4403.TabIndex = 31
        Me.Label4403.Text = "次のリストへ→"
        '
        'Label4302
        '
        Me.Label4302.AutoSize = True
        Me.Label4302.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4302.Location = New System.Drawing.Point(11, 87)
        Me.Label4302.Name = "Label4302"
        Me.Label4302.Size = New System.Drawing.Size(0, 16)
        Me.Label4302.TabIndex = 30
        '
        'Label4202
        '
        Me.Label4202.AutoSize = True
        Me.Label4202.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4202.Location = New System.Drawing.Point(360, 65)
        Me.Label4202.Name = "Label4202"
        Me.Label4202.Size = New System.Drawing.Size(0, 18)
        Me.Label4202.TabIndex = 29
        '
        'Label4102
        '
        Me.Label4102.AutoSize = True
        Me.Label4102.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4102.Location = New System.Drawing.Point(11, 63)
        Me.Label4102.Name = "Label4102"
        Me.Label4102.Size = New System.Drawing.Size(0, 20)
        Me.Label4102.TabIndex = 28
        '
        'Label4301
        '
        Me.Label4301.AutoSize = True
        Me.Label4301.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4301.Location = New System.Drawing.Point(10, 37)
        Me.Label4301.Name = "Label4301"
        Me.Label4301.Size = New System.Drawing.Size(0, 16)
        Me.Label4301.TabIndex = 27
        '
        'Label4201
        '
        Me.Label4201.AutoSize = True
        Me.Label4201.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4201.Location = New System.Drawing.Point(360, 14)
        Me.Label4201.Name = "Label4201"
        Me.Label4201.Size = New System.Drawing.Size(0, 18)
        Me.Label4201.TabIndex = 26
        '
        'Label4101
        '
        Me.Label4101.AutoSize = True
        Me.Label4101.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4101.Location = New System.Drawing.Point(10, 12)
        Me.Label4101.Name = "Label4101"
        Me.Label4101.Size = New System.Drawing.Size(0, 20)
        Me.Label4101.TabIndex = 25
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape28, Me.LineShape27, Me.LineShape26, Me.LineShape25, Me.LineShape24, Me.LineShape23, Me.LineShape22})
        Me.ShapeContainer4.Size = New System.Drawing.Size(537, 404)
        Me.ShapeContainer4.TabIndex = 49
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape28
        '
        Me.LineShape28.Name = "LineShape28"
        Me.LineShape28.X1 = 5
        Me.LineShape28.X2 = 531
        Me.LineShape28.Y1 = 358
        Me.LineShape28.Y2 = 358
        '
        'LineShape27
        '
        Me.LineShape27.Name = "LineShape27"
        Me.LineShape27.X1 = 5
        Me.LineShape27.X2 = 531
        Me.LineShape27.Y1 = 308
        Me.LineShape27.Y2 = 308
        '
        'LineShape26
        '
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.X1 = 5
        Me.LineShape26.X2 = 531
        Me.LineShape26.Y1 = 258
        Me.LineShape26.Y2 = 258
        '
        'LineShape25
        '
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.X1 = 5
        Me.LineShape25.X2 = 531
        Me.LineShape25.Y1 = 208
        Me.LineShape25.Y2 = 208
        '
        'LineShape24
        '
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.X1 = 5
        Me.LineShape24.X2 = 531
        Me.LineShape24.Y1 = 158
        Me.LineShape24.Y2 = 158
        '
        'LineShape23
        '
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.X1 = 5
        Me.LineShape23.X2 = 531
        Me.LineShape23.Y1 = 108
        Me.LineShape23.Y2 = 108
        '
        'LineShape22
        '
        Me.LineShape22.Name = "LineShape22"
        Me.LineShape22.X1 = 6
        Me.LineShape22.X2 = 532
        Me.LineShape22.Y1 = 58
        Me.LineShape22.Y2 = 58
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TabPage5.Controls.Add(Me.Label5307)
        Me.TabPage5.Controls.Add(Me.Label5207)
        Me.TabPage5.Controls.Add(Me.Label5107)
        Me.TabPage5.Controls.Add(Me.Label5306)
        Me.TabPage5.Controls.Add(Me.Label5206)
        Me.TabPage5.Controls.Add(Me.Label5106)
        Me.TabPage5.Controls.Add(Me.Label5305)
        Me.TabPage5.Controls.Add(Me.Label5205)
        Me.TabPage5.Controls.Add(Me.Label5105)
        Me.TabPage5.Controls.Add(Me.Label5304)
        Me.TabPage5.Controls.Add(Me.Label5204)
        Me.TabPage5.Controls.Add(Me.Label5104)
        Me.TabPage5.Controls.Add(Me.Label5303)
        Me.TabPage5.Controls.Add(Me.Label5203)
        Me.TabPage5.Controls.Add(Me.Label5103)
        Me.TabPage5.Controls.Add(Me.lp05)
        Me.TabPage5.Controls.Add(Me.Label5401)
        Me.TabPage5.Controls.Add(Me.Label5403)
        Me.TabPage5.Controls.Add(Me.Label5302)
        Me.TabPage5.Controls.Add(Me.Label5202)
        Me.TabPage5.Controls.Add(Me.Label5102)
        Me.TabPage5.Controls.Add(Me.Label5301)
        Me.TabPage5.Controls.Add(Me.Label5201)
        Me.TabPage5.Controls.Add(Me.Label5101)
        Me.TabPage5.Controls.Add(Me.ShapeContainer5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 30)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(537, 404)
        Me.TabPage5.TabIndex = 4
        '
        'Label5307
        '
        Me.Label5307.AutoSize = True
        Me.Label5307.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5307.Location = New System.Drawing.Point(11, 338)
        Me.Label5307.Name = "Label5307"
        Me.Label5307.Size = New System.Drawing.Size(0, 16)
        Me.Label5307.TabIndex = 48
        '
        'Label5207
        '
        Me.Label5207.AutoSize = True
        Me.Label5207.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5207.Location = New System.Drawing.Point(360, 316)
        Me.Label5207.Name = "Label5207"
        Me.Label5207.Size = New System.Drawing.Size(0, 18)
        Me.Label5207.TabIndex = 47
        '
        'Label5107
        '
        Me.Label5107.AutoSize = True
        Me.Label5107.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5107.Location = New System.Drawing.Point(11, 314)
        Me.Label5107.Name = "Label5107"
        Me.Label5107.Size = New System.Drawing.Size(0, 20)
        Me.Label5107.TabIndex = 46
        '
        'Label5306
        '
        Me.Label5306.AutoSize = True
        Me.Label5306.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5306.Location = New System.Drawing.Point(11, 288)
        Me.Label5306.Name = "Label5306"
        Me.Label5306.Size = New System.Drawing.Size(0, 16)
        Me.Label5306.TabIndex = 45
        '
        'Label5206
        '
        Me.Label5206.AutoSize = True
        Me.Label5206.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5206.Location = New System.Drawing.Point(360, 266)
        Me.Label5206.Name = "Label5206"
        Me.Label5206.Size = New System.Drawing.Size(0, 18)
        Me.Label5206.TabIndex = 44
        '
        'Label5106
        '
        Me.Label5106.AutoSize = True
        Me.Label5106.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5106.Location = New System.Drawing.Point(11, 264)
        Me.Label5106.Name = "Label5106"
        Me.Label5106.Size = New System.Drawing.Size(0, 20)
        Me.Label5106.TabIndex = 43
        '
        'Label5305
        '
        Me.Label5305.AutoSize = True
        Me.Label5305.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5305.Location = New System.Drawing.Point(11, 238)
        Me.Label5305.Name = "Label5305"
        Me.Label5305.Size = New System.Drawing.Size(0, 16)
        Me.Label5305.TabIndex = 42
        '
        'Label5205
        '
        Me.Label5205.AutoSize = True
        Me.Label5205.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5205.Location = New System.Drawing.Point(360, 216)
        Me.Label5205.Name = "Label5205"
        Me.Label5205.Size = New System.Drawing.Size(0, 18)
        Me.Label5205.TabIndex = 41
        '
        'Label5105
        '
        Me.Label5105.AutoSize = True
        Me.Label5105.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5105.Location = New System.Drawing.Point(11, 214)
        Me.Label5105.Name = "Label5105"
        Me.Label5105.Size = New System.Drawing.Size(0, 20)
        Me.Label5105.TabIndex = 40
        '
        'Label5304
        '
        Me.Label5304.AutoSize = True
        Me.Label5304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5304.Location = New System.Drawing.Point(11, 188)
        Me.Label5304.Name = "Label5304"
        Me.Label5304.Size = New System.Drawing.Size(0, 16)
        Me.Label5304.TabIndex = 39
        '
        'Label5204
        '
        Me.Label5204.AutoSize = True
        Me.Label5204.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5204.Location = New System.Drawing.Point(360, 166)
        Me.Label5204.Name = "Label5204"
        Me.Label5204.Size = New System.Drawing.Size(0, 18)
        Me.Label5204.TabIndex = 38
        '
        'Label5104
        '
        Me.Label5104.AutoSize = True
        Me.Label5104.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5104.Location = New System.Drawing.Point(11, 164)
        Me.Label5104.Name = "Label5104"
        Me.Label5104.Size = New System.Drawing.Size(0, 20)
        Me.Label5104.TabIndex = 37
        '
        'Label5303
        '
        Me.Label5303.AutoSize = True
        Me.Label5303.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5303.Location = New System.Drawing.Point(11, 138)
        Me.Label5303.Name = "Label5303"
        Me.Label5303.Size = New System.Drawing.Size(0, 16)
        Me.Label5303.TabIndex = 36
        '
        'Label5203
        '
        Me.Label5203.AutoSize = True
        Me.Label5203.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5203.Location = New System.Drawing.Point(360, 116)
        Me.Label5203.Name = "Label5203"
        Me.Label5203.Size = New System.Drawing.Size(0, 18)
        Me.Label5203.TabIndex = 35
        '
        'Label5103
        '
        Me.Label5103.AutoSize = True
        Me.Label5103.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5103.Location = New System.Drawing.Point(11, 114)
        Me.Label5103.Name = "Label5103"
        Me.Label5103.Size = New System.Drawing.Size(0, 20)
        Me.Label5103.TabIndex = 34
        '
        'lp05
        '
        Me.lp05.AutoSize = True
        Me.lp05.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lp05.Location = New System.Drawing.Point(225, 371)
        Me.lp05.Name = "lp05"
        Me.lp05.Size = New System.Drawing.Size(94, 20)
        Me.lp05.TabIndex = 33
        Me.lp05.Text = "0/0ページ"
        '
        'Label5401
        '
        Me.Label5401.AutoSize = True
        Me.Label5401.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5401.Location = New System.Drawing.Point(11, 372)
        Me.Label5401.Name = "Label5401"
        Me.Label5401.Size = New System.Drawing.Size(122, 20)
        Me.Label5401.TabIndex = 32
        Me.Label5401.Text = "←前のリストへ"
        '
        'Label5403
        '
        Me.Label5403.AutoSize = True
        Me.Label5403.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5403.Location = New System.Drawing.Point(396, 372)
        Me.Label5403.Name = "Label5403"
        Me.Label5403.Size = New System.Drawing.Size(122, 20)
        Me.Label5403.TabIndex = 31
        Me.Label5403.Text = "次のリストへ→"
        '
        'Label5302
        '
        Me.Label5302.AutoSize = True
        Me.Label5302.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5302.Location = New System.Drawing.Point(11, 87)
        Me.Label5302.Name = "Label5302"
        Me.Label5302.Size = New System.Drawing.Size(0, 16)
        Me.Label5302.TabIndex = 30
        '
        'Label5202
        '
        Me.Label5202.AutoSize = True
        Me.Label5202.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5202.Location = New System.Drawing.Point(360, 65)
        Me.Label5202.Name = "Label5202"
        Me.Label5202.Size = New System.Drawing.Size(0, 18)
        Me.Label5202.TabIndex = 29
        '
        'Label5102
        '
        Me.Label5102.AutoSize = True
        Me.Label5102.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5102.Location = New System.Drawing.Point(11, 63)
        Me.Label5102.Name = "Label5102"
        Me.Label5102.Size = New System.Drawing.Size(0, 20)
        Me.Label5102.TabIndex = 28
        '
        'Label5301
        '
        Me.Label5301.AutoSize = True
        Me.Label5301.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5301.Location = New System.Drawing.Point(10, 37)
        Me.Label5301.Name = "Label5301"
        Me.Label5301.Size = New System.Drawing.Size(0, 16)
        Me.Label5301.TabIndex = 27
        '
        'Label5201
        '
        Me.Label5201.AutoSize = True
        Me.Label5201.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5201.Location = New System.Drawing.Point(360, 14)
        Me.Label5201.Name = "Label5201"
        Me.Label5201.Size = New System.Drawing.Size(0, 18)
        Me.Label5201.TabIndex = 26
        '
        'Label5101
        '
        Me.Label5101.AutoSize = True
        Me.Label5101.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5101.Location = New System.Drawing.Point(10, 12)
        Me.Label5101.Name = "Label5101"
        Me.Label5101.Size = New System.Drawing.Size(0, 20)
        Me.Label5101.TabIndex = 25
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape35, Me.LineShape34, Me.LineShape33, Me.LineShape32, Me.LineShape31, Me.LineShape30, Me.LineShape29})
        Me.ShapeContainer5.Size = New System.Drawing.Size(537, 404)
        Me.ShapeContainer5.TabIndex = 49
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape35
        '
        Me.LineShape35.Name = "LineShape35"
        Me.LineShape35.X1 = 5
        Me.LineShape35.X2 = 531
        Me.LineShape35.Y1 = 357
        Me.LineShape35.Y2 = 357
        '
        'LineShape34
        '
        Me.LineShape34.Name = "LineShape34"
        Me.LineShape34.X1 = 5
        Me.LineShape34.X2 = 531
        Me.LineShape34.Y1 = 307
        Me.LineShape34.Y2 = 307
        '
        'LineShape33
        '
        Me.LineShape33.Name = "LineShape33"
        Me.LineShape33.X1 = 5
        Me.LineShape33.X2 = 531
        Me.LineShape33.Y1 = 257
        Me.LineShape33.Y2 = 257
        '
        'LineShape32
        '
        Me.LineShape32.Name = "LineShape32"
        Me.LineShape32.X1 = 5
        Me.LineShape32.X2 = 531
        Me.LineShape32.Y1 = 207
        Me.LineShape32.Y2 = 207
        '
        'LineShape31
        '
        Me.LineShape31.Name = "LineShape31"
        Me.LineShape31.X1 = 5
        Me.LineShape31.X2 = 531
        Me.LineShape31.Y1 = 157
        Me.LineShape31.Y2 = 157
        '
        'LineShape30
        '
        Me.LineShape30.Name = "LineShape30"
        Me.LineShape30.X1 = 5
        Me.LineShape30.X2 = 531
        Me.LineShape30.Y1 = 107
        Me.LineShape30.Y2 = 107
        '
        'LineShape29
        '
        Me.LineShape29.Name = "LineShape29"
        Me.LineShape29.X1 = 6
        Me.LineShape29.X2 = 532
        Me.LineShape29.Y1 = 57
        Me.LineShape29.Y2 = 57
        '
        'shinki
        '
        Me.shinki.Controls.Add(Me.TextBox1)
        Me.shinki.Controls.Add(Me.Label8)
        Me.shinki.Controls.Add(Me.Label42)
        Me.shinki.Controls.Add(Me.Label6)
        Me.shinki.Controls.Add(Me.TextBox0207)
        Me.shinki.Controls.Add(Me.TextBox0206)
        Me.shinki.Controls.Add(Me.ComboBox1)
        Me.shinki.Controls.Add(Me.Button5)
        Me.shinki.Controls.Add(Me.Label9)
        Me.shinki.Controls.Add(Me.Button11)
        Me.shinki.Controls.Add(Me.Label5)
        Me.shinki.Controls.Add(Me.TextBox0205)
        Me.shinki.Controls.Add(Me.TextBox0204)
        Me.shinki.Controls.Add(Me.Button10)
        Me.shinki.Controls.Add(Me.TextBox0203)
        Me.shinki.Controls.Add(Me.TextBox0201)
        Me.shinki.Controls.Add(Me.ShapeContainer6)
        Me.shinki.Location = New System.Drawing.Point(210, 45)
        Me.shinki.Name = "shinki"
        Me.shinki.Size = New System.Drawing.Size(548, 483)
        Me.shinki.TabIndex = 0
        Me.shinki.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(11, 368)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(524, 56)
        Me.TextBox1.TabIndex = 47
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 265)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(485, 28)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "■　分類以外は宛先画面で後から変更することができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　分類を変更したい場合は、顧客のフォルダを任意の分類フォルダに移動" & _
            "してください。"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(4, 199)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(177, 14)
        Me.Label42.TabIndex = 43
        Me.Label42.Text = "▲　複数行の入力ができます。"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(359, 14)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "▲　ここに地図サイトで検索して得たアドレスをコピーしてください。"
        '
        'TextBox0207
        '
        Me.TextBox0207.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TextBox0207.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0207.Location = New System.Drawing.Point(4, 91)
        Me.TextBox0207.Name = "TextBox0207"
        Me.TextBox0207.Size = New System.Drawing.Size(540, 21)
        Me.TextBox0207.TabIndex = 41
        Me.TextBox0207.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
        '
        'TextBox0206
        '
        Me.TextBox0206.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0206.Location = New System.Drawing.Point(3, 168)
        Me.TextBox0206.Multiline = True
        Me.TextBox0206.Name = "TextBox0206"
        Me.TextBox0206.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox0206.Size = New System.Drawing.Size(540, 27)
        Me.TextBox0206.TabIndex = 40
        Me.TextBox0206.Text = "備考"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(418, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 27)
        Me.ComboBox1.TabIndex = 39
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(411, 445)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 32)
        Me.Button5.TabIndex = 38
        Me.Button5.Text = "登録する"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(363, 28)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "■　この顧客のフォルダ内に書類フォルダと写真フォルダを作ります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　作成後に必要なファイ" & _
            "ルを直接フォルダに入れてください。"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(421, 34)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(122, 23)
        Me.Button11.TabIndex = 28
        Me.Button11.Text = "分類の設定"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(259, 14)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "▲　この名前で一つのフォルダが作成されます。"
        '
        'TextBox0205
        '
        Me.TextBox0205.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0205.Location = New System.Drawing.Point(277, 136)
        Me.TextBox0205.Name = "TextBox0205"
        Me.TextBox0205.Size = New System.Drawing.Size(267, 27)
        Me.TextBox0205.TabIndex = 25
        Me.TextBox0205.Text = "ファクス"
        '
        'TextBox0204
        '
        Me.TextBox0204.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0204.Location = New System.Drawing.Point(3, 136)
        Me.TextBox0204.Name = "TextBox0204"
        Me.TextBox0204.Size = New System.Drawing.Size(270, 27)
        Me.TextBox0204.TabIndex = 24
        Me.TextBox0204.Text = "電話"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(489, 63)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(57, 23)
        Me.Button10.TabIndex = 23
        Me.Button10.Text = "地図..."
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox0203
        '
        Me.TextBox0203.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0203.Location = New System.Drawing.Point(3, 62)
        Me.TextBox0203.Name = "TextBox0203"
        Me.TextBox0203.Size = New System.Drawing.Size(482, 27)
        Me.TextBox0203.TabIndex = 22
        Me.TextBox0203.Text = "住所"
        '
        'TextBox0201
        '
        Me.TextBox0201.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0201.Location = New System.Drawing.Point(3, 4)
        Me.TextBox0201.Name = "TextBox0201"
        Me.TextBox0201.Size = New System.Drawing.Size(411, 27)
        Me.TextBox0201.TabIndex = 21
        Me.TextBox0201.Text = "宛先顧客名称"
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape37, Me.LineShape36})
        Me.ShapeContainer6.Size = New System.Drawing.Size(548, 483)
        Me.ShapeContainer6.TabIndex = 44
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape37
        '
        Me.LineShape37.BorderColor = System.Drawing.SystemColors.Highlight
        Me.LineShape37.Name = "LineShape37"
        Me.LineShape37.X1 = 11
        Me.LineShape37.X2 = 534
        Me.LineShape37.Y1 = 431
        Me.LineShape37.Y2 = 431
        '
        'LineShape36
        '
        Me.LineShape36.BorderColor = System.Drawing.SystemColors.Highlight
        Me.LineShape36.Name = "LineShape36"
        Me.LineShape36.X1 = 11
        Me.LineShape36.X2 = 534
        Me.LineShape36.Y1 = 362
        Me.LineShape36.Y2 = 362
        '
        'settei
        '
        Me.settei.Controls.Add(Me.TabControl2)
        Me.settei.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.settei.Location = New System.Drawing.Point(206, 45)
        Me.settei.Name = "settei"
        Me.settei.Size = New System.Drawing.Size(552, 481)
        Me.settei.TabIndex = 7
        Me.settei.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(546, 456)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LavenderBlush
        Me.TabPage6.Controls.Add(Me.ComboBox2)
        Me.TabPage6.Controls.Add(Me.Label7)
        Me.TabPage6.Controls.Add(Me.Label29)
        Me.TabPage6.Controls.Add(Me.TextBox3125)
        Me.TabPage6.Controls.Add(Me.Label28)
        Me.TabPage6.Controls.Add(Me.Button116b)
        Me.TabPage6.Controls.Add(Me.Button116a)
        Me.TabPage6.Controls.Add(Me.Button116c)
        Me.TabPage6.Controls.Add(Me.TextBox3124)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me.Label25)
        Me.TabPage6.Controls.Add(Me.TextBox3123)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Controls.Add(Me.TextBox3122)
        Me.TabPage6.Controls.Add(Me.Label24)
        Me.TabPage6.Controls.Add(Me.TextBox3121)
        Me.TabPage6.Controls.Add(Me.Label23)
        Me.TabPage6.Controls.Add(Me.TextBox3120)
        Me.TabPage6.Controls.Add(Me.Label21)
        Me.TabPage6.Controls.Add(Me.TextBox3119)
        Me.TabPage6.Controls.Add(Me.Label22)
        Me.TabPage6.Controls.Add(Me.TextBox3118)
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.Button110)
        Me.TabPage6.Controls.Add(Me.TextBox3117)
        Me.TabPage6.Controls.Add(Me.TextBox3116)
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Controls.Add(Me.Button109)
        Me.TabPage6.Controls.Add(Me.TextBox3115)
        Me.TabPage6.Controls.Add(Me.TextBox3114)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.Button108)
        Me.TabPage6.Controls.Add(Me.TextBox3113)
        Me.TabPage6.Controls.Add(Me.TextBox3112)
        Me.TabPage6.Controls.Add(Me.Label18)
        Me.TabPage6.Controls.Add(Me.Button107)
        Me.TabPage6.Controls.Add(Me.TextBox3111)
        Me.TabPage6.Controls.Add(Me.TextBox3110)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.Button106)
        Me.TabPage6.Controls.Add(Me.TextBox3109)
        Me.TabPage6.Controls.Add(Me.TextBox3108)
        Me.TabPage6.Controls.Add(Me.Label16)
        Me.TabPage6.Controls.Add(Me.Button105)
        Me.TabPage6.Controls.Add(Me.TextBox3107)
        Me.TabPage6.Controls.Add(Me.TextBox3106)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.Button104)
        Me.TabPage6.Controls.Add(Me.TextBox3105)
        Me.TabPage6.Controls.Add(Me.TextBox3104)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Controls.Add(Me.Button103)
        Me.TabPage6.Controls.Add(Me.TextBox3103)
        Me.TabPage6.Controls.Add(Me.Label12)
        Me.TabPage6.Controls.Add(Me.Button102)
        Me.TabPage6.Controls.Add(Me.TextBox3102)
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.Button101)
        Me.TabPage6.Controls.Add(Me.TextBox3101)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 30)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(538, 422)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "基本設定"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(384, 279)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(135, 25)
        Me.ComboBox2.TabIndex = 59
        Me.ComboBox2.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 386)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(363, 14)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "※ 顧客の分類はテキスト枠をクリックしてフォルダを選んでください。"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 403)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(312, 14)
        Me.Label29.TabIndex = 57
        Me.Label29.Text = "※ この設定は別の画面に移動したときに記録されます。"
        '
        'TextBox3125
        '
        Me.TextBox3125.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3125.Location = New System.Drawing.Point(125, 363)
        Me.TextBox3125.Name = "TextBox3125"
        Me.TextBox3125.Size = New System.Drawing.Size(145, 21)
        Me.TextBox3125.TabIndex = 56
        Me.TextBox3125.Text = "IXBEVIK"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 366)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(111, 14)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "このソフトの表示名"
        '
        'Button116b
        '
        Me.Button116b.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button116b.Location = New System.Drawing.Point(206, 335)
        Me.Button116b.Name = "Button116b"
        Me.Button116b.Size = New System.Drawing.Size(93, 22)
        Me.Button116b.TabIndex = 54
        Me.Button116b.Text = "MapFan"
        Me.Button116b.UseVisualStyleBackColor = True
        '
        'Button116a
        '
        Me.Button116a.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button116a.Location = New System.Drawing.Point(107, 335)
        Me.Button116a.Name = "Button116a"
        Me.Button116a.Size = New System.Drawing.Size(95, 22)
        Me.Button116a.TabIndex = 53
        Me.Button116a.Text = "google"
        Me.Button116a.UseVisualStyleBackColor = True
        '
        'Button116c
        '
        Me.Button116c.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button116c.Location = New System.Drawing.Point(303, 335)
        Me.Button116c.Name = "Button116c"
        Me.Button116c.Size = New System.Drawing.Size(90, 22)
        Me.Button116c.TabIndex = 52
        Me.Button116c.Text = "その他..."
        Me.Button116c.UseVisualStyleBackColor = True
        '
        'TextBox3124
        '
        Me.TextBox3124.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3124.Location = New System.Drawing.Point(107, 308)
        Me.TextBox3124.Name = "TextBox3124"
        Me.TextBox3124.Size = New System.Drawing.Size(428, 21)
        Me.TextBox3124.TabIndex = 51
        Me.TextBox3124.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 311)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 14)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "地図サイト"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(243, 285)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 14)
        Me.Label25.TabIndex = 49
        Me.Label25.Text = "5"
        '
        'TextBox3123
        '
        Me.TextBox3123.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox3123.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3123.Location = New System.Drawing.Point(264, 281)
        Me.TextBox3123.Name = "TextBox3123"
        Me.TextBox3123.ReadOnly = True
        Me.TextBox3123.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3123.TabIndex = 48
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(102, 284)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 14)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "4"
        '
        'TextBox3122
        '
        Me.TextBox3122.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox3122.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3122.Location = New System.Drawing.Point(123, 280)
        Me.TextBox3122.Name = "TextBox3122"
        Me.TextBox3122.ReadOnly = True
        Me.TextBox3122.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3122.TabIndex = 46
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(379, 258)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 14)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "3"
        '
        'TextBox3121
        '
        Me.TextBox3121.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox3121.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3121.Location = New System.Drawing.Point(400, 254)
        Me.TextBox3121.Name = "TextBox3121"
        Me.TextBox3121.ReadOnly = True
        Me.TextBox3121.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3121.TabIndex = 44
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(243, 258)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 14)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "2"
        '
        'TextBox3120
        '
        Me.TextBox3120.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox3120.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3120.Location = New System.Drawing.Point(264, 254)
        Me.TextBox3120.Name = "TextBox3120"
        Me.TextBox3120.ReadOnly = True
        Me.TextBox3120.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3120.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(102, 257)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 14)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "1"
        '
        'TextBox3119
        '
        Me.TextBox3119.BackColor = System.Drawing.Color.LavenderBlush
        Me.TextBox3119.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3119.Location = New System.Drawing.Point(123, 253)
        Me.TextBox3119.Name = "TextBox3119"
        Me.TextBox3119.ReadOnly = True
        Me.TextBox3119.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3119.TabIndex = 40
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 256)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(74, 14)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "顧客の分類"
        '
        'TextBox3118
        '
        Me.TextBox3118.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3118.Location = New System.Drawing.Point(241, 225)
        Me.TextBox3118.Name = "TextBox3118"
        Me.TextBox3118.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3118.TabIndex = 38
        Me.TextBox3118.Text = "場所"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(104, 228)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 14)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "8"
        '
        'Button110
        '
        Me.Button110.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button110.Location = New System.Drawing.Point(481, 224)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(56, 22)
        Me.Button110.TabIndex = 36
        Me.Button110.Text = "選択"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'TextBox3117
        '
        Me.TextBox3117.BackColor = System.Drawing.Color.White
        Me.TextBox3117.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3117.Location = New System.Drawing.Point(125, 225)
        Me.TextBox3117.Name = "TextBox3117"
        Me.TextBox3117.ReadOnly = True
        Me.TextBox3117.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3117.TabIndex = 35
        Me.TextBox3117.Text = "その他..."
        '
        'TextBox3116
        '
        Me.TextBox3116.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3116.Location = New System.Drawing.Point(241, 201)
        Me.TextBox3116.Name = "TextBox3116"
        Me.TextBox3116.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3116.TabIndex = 34
        Me.TextBox3116.Text = "場所"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(104, 205)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 14)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "7"
        '
        'Button109
        '
        Me.Button109.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button109.Location = New System.Drawing.Point(481, 200)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(56, 22)
        Me.Button109.TabIndex = 32
        Me.Button109.Text = "選択"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'TextBox3115
        '
        Me.TextBox3115.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3115.Location = New System.Drawing.Point(125, 201)
        Me.TextBox3115.Name = "TextBox3115"
        Me.TextBox3115.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3115.TabIndex = 31
        Me.TextBox3115.Text = "書類7"
        '
        'TextBox3114
        '
        Me.TextBox3114.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3114.Location = New System.Drawing.Point(241, 177)
        Me.TextBox3114.Name = "TextBox3114"
        Me.TextBox3114.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3114.TabIndex = 30
        Me.TextBox3114.Text = "場所"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(104, 180)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 14)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "6"
        '
        'Button108
        '
        Me.Button108.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button108.Location = New System.Drawing.Point(481, 176)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(56, 22)
        Me.Button108.TabIndex = 28
        Me.Button108.Text = "選択"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'TextBox3113
        '
        Me.TextBox3113.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3113.Location = New System.Drawing.Point(125, 177)
        Me.TextBox3113.Name = "TextBox3113"
        Me.TextBox3113.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3113.TabIndex = 27
        Me.TextBox3113.Text = "書類6"
        '
        'TextBox3112
        '
        Me.TextBox3112.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3112.Location = New System.Drawing.Point(241, 153)
        Me.TextBox3112.Name = "TextBox3112"
        Me.TextBox3112.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3112.TabIndex = 26
        Me.TextBox3112.Text = "場所"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(104, 157)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 14)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "5"
        '
        'Button107
        '
        Me.Button107.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button107.Location = New System.Drawing.Point(481, 152)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(56, 22)
        Me.Button107.TabIndex = 24
        Me.Button107.Text = "選択"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'TextBox3111
        '
        Me.TextBox3111.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3111.Location = New System.Drawing.Point(125, 153)
        Me.TextBox3111.Name = "TextBox3111"
        Me.TextBox3111.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3111.TabIndex = 23
        Me.TextBox3111.Text = "書類5"
        '
        'TextBox3110
        '
        Me.TextBox3110.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3110.Location = New System.Drawing.Point(241, 129)
        Me.TextBox3110.Name = "TextBox3110"
        Me.TextBox3110.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3110.TabIndex = 22
        Me.TextBox3110.Text = "場所"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(104, 132)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 14)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "4"
        '
        'Button106
        '
        Me.Button106.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button106.Location = New System.Drawing.Point(481, 128)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(56, 22)
        Me.Button106.TabIndex = 20
        Me.Button106.Text = "選択"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'TextBox3109
        '
        Me.TextBox3109.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3109.Location = New System.Drawing.Point(125, 129)
        Me.TextBox3109.Name = "TextBox3109"
        Me.TextBox3109.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3109.TabIndex = 19
        Me.TextBox3109.Text = "書類4"
        '
        'TextBox3108
        '
        Me.TextBox3108.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3108.Location = New System.Drawing.Point(241, 105)
        Me.TextBox3108.Name = "TextBox3108"
        Me.TextBox3108.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3108.TabIndex = 18
        Me.TextBox3108.Text = "場所"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(104, 109)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 14)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "3"
        '
        'Button105
        '
        Me.Button105.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button105.Location = New System.Drawing.Point(481, 104)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(56, 22)
        Me.Button105.TabIndex = 16
        Me.Button105.Text = "選択"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'TextBox3107
        '
        Me.TextBox3107.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3107.Location = New System.Drawing.Point(125, 105)
        Me.TextBox3107.Name = "TextBox3107"
        Me.TextBox3107.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3107.TabIndex = 15
        Me.TextBox3107.Text = "書類3"
        '
        'TextBox3106
        '
        Me.TextBox3106.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3106.Location = New System.Drawing.Point(241, 80)
        Me.TextBox3106.Name = "TextBox3106"
        Me.TextBox3106.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3106.TabIndex = 14
        Me.TextBox3106.Text = "場所"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(104, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 14)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "2"
        '
        'Button104
        '
        Me.Button104.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button104.Location = New System.Drawing.Point(481, 79)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(56, 22)
        Me.Button104.TabIndex = 12
        Me.Button104.Text = "選択"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'TextBox3105
        '
        Me.TextBox3105.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3105.Location = New System.Drawing.Point(125, 80)
        Me.TextBox3105.Name = "TextBox3105"
        Me.TextBox3105.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3105.TabIndex = 11
        Me.TextBox3105.Text = "書類2"
        '
        'TextBox3104
        '
        Me.TextBox3104.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3104.Location = New System.Drawing.Point(241, 56)
        Me.TextBox3104.Name = "TextBox3104"
        Me.TextBox3104.Size = New System.Drawing.Size(236, 21)
        Me.TextBox3104.TabIndex = 10
        Me.TextBox3104.Text = "場所"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(104, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 14)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "1"
        '
        'Button103
        '
        Me.Button103.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button103.Location = New System.Drawing.Point(481, 55)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(56, 22)
        Me.Button103.TabIndex = 8
        Me.Button103.Text = "選択"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'TextBox3103
        '
        Me.TextBox3103.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3103.Location = New System.Drawing.Point(125, 56)
        Me.TextBox3103.Name = "TextBox3103"
        Me.TextBox3103.Size = New System.Drawing.Size(110, 21)
        Me.TextBox3103.TabIndex = 7
        Me.TextBox3103.Text = "書類1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 14)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "書類ボタン"
        '
        'Button102
        '
        Me.Button102.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button102.Location = New System.Drawing.Point(481, 30)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(56, 22)
        Me.Button102.TabIndex = 5
        Me.Button102.Text = "選択"
        Me.Button102.UseVisualStyleBackColor = True
        Me.Button102.Visible = False
        '
        'TextBox3102
        '
        Me.TextBox3102.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3102.Location = New System.Drawing.Point(107, 31)
        Me.TextBox3102.Name = "TextBox3102"
        Me.TextBox3102.Size = New System.Drawing.Size(370, 21)
        Me.TextBox3102.TabIndex = 4
        Me.TextBox3102.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 14)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "バックアップ先"
        Me.Label11.Visible = False
        '
        'Button101
        '
        Me.Button101.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button101.Location = New System.Drawing.Point(481, 4)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(56, 22)
        Me.Button101.TabIndex = 2
        Me.Button101.Text = "選択"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'TextBox3101
        '
        Me.TextBox3101.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3101.Location = New System.Drawing.Point(107, 5)
        Me.TextBox3101.Name = "TextBox3101"
        Me.TextBox3101.Size = New System.Drawing.Size(370, 21)
        Me.TextBox3101.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 14)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "メインフォルダ"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Wheat
        Me.TabPage7.Controls.Add(Me.TextBox2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 30)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(538, 422)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "ヘルプ"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(10, 9)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(519, 404)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TabPage8.Controls.Add(Me.PictureBox2)
        Me.TabPage8.Controls.Add(Me.PictureBox1)
        Me.TabPage8.Controls.Add(Me.Label40)
        Me.TabPage8.Controls.Add(Me.Label41)
        Me.TabPage8.Controls.Add(Me.Label38)
        Me.TabPage8.Controls.Add(Me.Label39)
        Me.TabPage8.Controls.Add(Me.Label36)
        Me.TabPage8.Controls.Add(Me.Label37)
        Me.TabPage8.Controls.Add(Me.Label34)
        Me.TabPage8.Controls.Add(Me.Label35)
        Me.TabPage8.Controls.Add(Me.Label32)
        Me.TabPage8.Controls.Add(Me.Label33)
        Me.TabPage8.Controls.Add(Me.Label31)
        Me.TabPage8.Controls.Add(Me.Label30)
        Me.TabPage8.Location = New System.Drawing.Point(4, 30)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(538, 422)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "情報"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(119, 196)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(297, 188)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PictureBox1.Image = My.Resources.Resources.icon0011
        Me.PictureBox1.Location = New System.Drawing.Point(380, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 132)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(183, 146)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(31, 14)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = "1.06"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(28, 146)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 14)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "バージョン"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(183, 120)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 14)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "このソフトはフリーソフトです。"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(28, 120)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 14)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "注意事項"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(183, 94)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 14)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "info@mail.example"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(28, 94)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 14)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "連絡先"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(183, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(99, 14)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "PELTALIN"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(28, 70)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(109, 14)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "オフィシャルページ"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(183, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(26, 14)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Dev Sample"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(28, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 14)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "開発者"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(183, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 14)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "IXBEVIK"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(28, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(105, 14)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "このソフトの名称"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'ToolTip1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(766, 537)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.settei)
        Me.Controls.Add(Me.atesaki)
        Me.Controls.Add(Me.shinki)
        Me.Controls.Add(Me.sentaku)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IXBEVIK"
        Me.atesaki.ResumeLayout(False)
        Me.atesaki.PerformLayout()
        Me.sentaku.ResumeLayout(False)
        Me.sentaku.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.shinki.ResumeLayout(False)
        Me.shinki.PerformLayout()
        Me.settei.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
