Partial Class Form3
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmdForm2 = New System.Windows.Forms.Button()
        Me.cmdForm1 = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.lbl25 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.lbl26 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.lbl27 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.lbl28 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.lbl30 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.lbl33 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.lbl34 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.lbl29 = New System.Windows.Forms.Label()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.lbl35 = New System.Windows.Forms.Label()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.lbl36 = New System.Windows.Forms.Label()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.lbl37 = New System.Windows.Forms.Label()
        Me.cboDisplay = New System.Windows.Forms.ComboBox()
        Me.btnBank = New System.Windows.Forms.Button()
        Me.MenuYotei = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuInput = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.picTitle = New System.Windows.Forms.PictureBox()
        Me.pnlToday = New System.Windows.Forms.Panel()
        Me.pnlColor = New System.Windows.Forms.Panel()
        Me.btnColor8 = New System.Windows.Forms.Button()
        Me.btnColor7 = New System.Windows.Forms.Button()
        Me.btnColor6 = New System.Windows.Forms.Button()
        Me.btnColor5 = New System.Windows.Forms.Button()
        Me.btnColor4 = New System.Windows.Forms.Button()
        Me.btnColor3 = New System.Windows.Forms.Button()
        Me.btnColor2 = New System.Windows.Forms.Button()
        Me.btnColor1 = New System.Windows.Forms.Button()
        Me.grbToday = New System.Windows.Forms.GroupBox()
        Me.txtToday = New System.Windows.Forms.TextBox()
        Me.lblToday = New System.Windows.Forms.Label()
        Me.btnRight = New System.Windows.Forms.Button()
        Me.btnLeft = New System.Windows.Forms.Button()
        Me.picMonth = New System.Windows.Forms.PictureBox()
        Me.picBack = New System.Windows.Forms.PictureBox()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.MenuYotei.SuspendLayout()
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlToday.SuspendLayout()
        Me.pnlColor.SuspendLayout()
        Me.grbToday.SuspendLayout()
        CType(Me.picMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdForm2
        '
        Me.cmdForm2.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdForm2.Location = New System.Drawing.Point(905, 706)
        Me.cmdForm2.Name = "cmdForm2"
        Me.cmdForm2.Size = New System.Drawing.Size(170, 45)
        Me.cmdForm2.TabIndex = 0
        Me.cmdForm2.Text = "現金入力"
        Me.ToolTip1.SetToolTip(Me.cmdForm2, "現金の出入りを入力します")
        Me.cmdForm2.UseVisualStyleBackColor = True
        '
        'cmdForm1
        '
        Me.cmdForm1.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdForm1.Location = New System.Drawing.Point(1081, 659)
        Me.cmdForm1.Name = "cmdForm1"
        Me.cmdForm1.Size = New System.Drawing.Size(170, 45)
        Me.cmdForm1.TabIndex = 1
        Me.cmdForm1.Text = "統計資料"
        Me.ToolTip1.SetToolTip(Me.cmdForm1, "データを集計して、グラフや表にします")
        Me.cmdForm1.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(1081, 706)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(170, 45)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "閉じる"
        Me.ToolTip1.SetToolTip(Me.btnClose, "アプリケーションを終了します")
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.lbl1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(25, 151)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "31"
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1.Location = New System.Drawing.Point(6, 30)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(158, 61)
        Me.lbl1.TabIndex = 134
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.lbl2)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(201, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "31"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2.Location = New System.Drawing.Point(6, 30)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(158, 61)
        Me.lbl2.TabIndex = 135
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.lbl3)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(377, 151)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "31"
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3.Location = New System.Drawing.Point(6, 30)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(158, 61)
        Me.lbl3.TabIndex = 136
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.lbl4)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(553, 151)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "31"
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4.Location = New System.Drawing.Point(5, 30)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(158, 61)
        Me.lbl4.TabIndex = 136
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.lbl5)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(729, 151)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "31"
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5.Location = New System.Drawing.Point(6, 30)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(158, 61)
        Me.lbl5.TabIndex = 137
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.lbl6)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(905, 151)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "31"
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6.Location = New System.Drawing.Point(6, 30)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(158, 61)
        Me.lbl6.TabIndex = 138
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.lbl7)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(1081, 151)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "31"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7.Location = New System.Drawing.Point(6, 30)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(158, 61)
        Me.lbl7.TabIndex = 139
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.lbl8)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox8.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(25, 251)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "31"
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8.Location = New System.Drawing.Point(6, 30)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(158, 61)
        Me.lbl8.TabIndex = 140
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.lbl9)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox9.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(201, 251)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox9.TabIndex = 10
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "31"
        '
        'lbl9
        '
        Me.lbl9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9.Location = New System.Drawing.Point(6, 30)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(158, 61)
        Me.lbl9.TabIndex = 141
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.lbl10)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox10.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Black
        Me.GroupBox10.Location = New System.Drawing.Point(377, 251)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "31"
        '
        'lbl10
        '
        Me.lbl10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10.Location = New System.Drawing.Point(6, 30)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(158, 61)
        Me.lbl10.TabIndex = 142
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.lbl11)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(553, 251)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox11.TabIndex = 12
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "31"
        '
        'lbl11
        '
        Me.lbl11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11.Location = New System.Drawing.Point(6, 30)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(158, 61)
        Me.lbl11.TabIndex = 143
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.lbl12)
        Me.GroupBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox12.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(729, 251)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox12.TabIndex = 13
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "31"
        '
        'lbl12
        '
        Me.lbl12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12.Location = New System.Drawing.Point(6, 30)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(158, 61)
        Me.lbl12.TabIndex = 144
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.lbl13)
        Me.GroupBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Black
        Me.GroupBox13.Location = New System.Drawing.Point(905, 251)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox13.TabIndex = 14
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "31"
        '
        'lbl13
        '
        Me.lbl13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13.Location = New System.Drawing.Point(3, 30)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(158, 61)
        Me.lbl13.TabIndex = 145
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.White
        Me.GroupBox14.Controls.Add(Me.lbl14)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox14.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Black
        Me.GroupBox14.Location = New System.Drawing.Point(1081, 251)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "31"
        '
        'lbl14
        '
        Me.lbl14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14.Location = New System.Drawing.Point(6, 30)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(158, 61)
        Me.lbl14.TabIndex = 146
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.White
        Me.GroupBox15.Controls.Add(Me.lbl15)
        Me.GroupBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox15.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.Black
        Me.GroupBox15.Location = New System.Drawing.Point(24, 351)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox15.TabIndex = 16
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "31"
        '
        'lbl15
        '
        Me.lbl15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15.Location = New System.Drawing.Point(7, 30)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(158, 61)
        Me.lbl15.TabIndex = 147
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.White
        Me.GroupBox16.Controls.Add(Me.lbl16)
        Me.GroupBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox16.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Black
        Me.GroupBox16.Location = New System.Drawing.Point(200, 351)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox16.TabIndex = 17
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "31"
        '
        'lbl16
        '
        Me.lbl16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16.Location = New System.Drawing.Point(7, 30)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(158, 61)
        Me.lbl16.TabIndex = 148
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.lbl17)
        Me.GroupBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox17.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(376, 351)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox17.TabIndex = 18
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "31"
        '
        'lbl17
        '
        Me.lbl17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17.Location = New System.Drawing.Point(6, 30)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(158, 61)
        Me.lbl17.TabIndex = 149
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.White
        Me.GroupBox18.Controls.Add(Me.lbl18)
        Me.GroupBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox18.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(552, 351)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox18.TabIndex = 19
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "31"
        '
        'lbl18
        '
        Me.lbl18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18.Location = New System.Drawing.Point(12, 30)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(158, 61)
        Me.lbl18.TabIndex = 150
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.White
        Me.GroupBox19.Controls.Add(Me.lbl19)
        Me.GroupBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox19.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.Black
        Me.GroupBox19.Location = New System.Drawing.Point(728, 351)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox19.TabIndex = 20
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "31"
        '
        'lbl19
        '
        Me.lbl19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19.Location = New System.Drawing.Point(6, 30)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(158, 61)
        Me.lbl19.TabIndex = 151
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.White
        Me.GroupBox20.Controls.Add(Me.lbl20)
        Me.GroupBox20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox20.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.Black
        Me.GroupBox20.Location = New System.Drawing.Point(904, 351)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox20.TabIndex = 21
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "31"
        '
        'lbl20
        '
        Me.lbl20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20.Location = New System.Drawing.Point(7, 30)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(158, 61)
        Me.lbl20.TabIndex = 152
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.White
        Me.GroupBox21.Controls.Add(Me.lbl21)
        Me.GroupBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox21.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.Black
        Me.GroupBox21.Location = New System.Drawing.Point(1080, 351)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox21.TabIndex = 22
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "31"
        '
        'lbl21
        '
        Me.lbl21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21.Location = New System.Drawing.Point(7, 30)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(158, 61)
        Me.lbl21.TabIndex = 153
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.White
        Me.GroupBox22.Controls.Add(Me.lbl22)
        Me.GroupBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox22.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.Black
        Me.GroupBox22.Location = New System.Drawing.Point(25, 451)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox22.TabIndex = 23
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "31"
        '
        'lbl22
        '
        Me.lbl22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22.Location = New System.Drawing.Point(6, 30)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(158, 61)
        Me.lbl22.TabIndex = 154
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.White
        Me.GroupBox23.Controls.Add(Me.lbl23)
        Me.GroupBox23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox23.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.Black
        Me.GroupBox23.Location = New System.Drawing.Point(201, 451)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox23.TabIndex = 24
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "31"
        '
        'lbl23
        '
        Me.lbl23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23.Location = New System.Drawing.Point(6, 30)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(158, 61)
        Me.lbl23.TabIndex = 155
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.White
        Me.GroupBox24.Controls.Add(Me.lbl24)
        Me.GroupBox24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox24.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.Black
        Me.GroupBox24.Location = New System.Drawing.Point(377, 451)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox24.TabIndex = 25
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "31"
        '
        'lbl24
        '
        Me.lbl24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24.Location = New System.Drawing.Point(6, 30)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(158, 61)
        Me.lbl24.TabIndex = 156
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.White
        Me.GroupBox25.Controls.Add(Me.lbl25)
        Me.GroupBox25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox25.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.Black
        Me.GroupBox25.Location = New System.Drawing.Point(553, 451)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox25.TabIndex = 26
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "31"
        '
        'lbl25
        '
        Me.lbl25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25.Location = New System.Drawing.Point(6, 30)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(158, 61)
        Me.lbl25.TabIndex = 157
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.White
        Me.GroupBox26.Controls.Add(Me.lbl26)
        Me.GroupBox26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox26.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.Color.Black
        Me.GroupBox26.Location = New System.Drawing.Point(729, 451)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox26.TabIndex = 27
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "31"
        '
        'lbl26
        '
        Me.lbl26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26.Location = New System.Drawing.Point(6, 30)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(158, 61)
        Me.lbl26.TabIndex = 158
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.White
        Me.GroupBox27.Controls.Add(Me.lbl27)
        Me.GroupBox27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox27.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.Color.Black
        Me.GroupBox27.Location = New System.Drawing.Point(905, 451)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox27.TabIndex = 28
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "31"
        '
        'lbl27
        '
        Me.lbl27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27.Location = New System.Drawing.Point(6, 30)
        Me.lbl27.Name = "lbl27"
        Me.lbl27.Size = New System.Drawing.Size(158, 61)
        Me.lbl27.TabIndex = 159
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.White
        Me.GroupBox28.Controls.Add(Me.lbl28)
        Me.GroupBox28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox28.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.Color.Black
        Me.GroupBox28.Location = New System.Drawing.Point(1081, 451)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox28.TabIndex = 29
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "31"
        '
        'lbl28
        '
        Me.lbl28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28.Location = New System.Drawing.Point(6, 30)
        Me.lbl28.Name = "lbl28"
        Me.lbl28.Size = New System.Drawing.Size(158, 61)
        Me.lbl28.TabIndex = 160
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.White
        Me.GroupBox30.Controls.Add(Me.lbl30)
        Me.GroupBox30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox30.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.Color.Black
        Me.GroupBox30.Location = New System.Drawing.Point(201, 551)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox30.TabIndex = 31
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "31"
        '
        'lbl30
        '
        Me.lbl30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30.Location = New System.Drawing.Point(6, 30)
        Me.lbl30.Name = "lbl30"
        Me.lbl30.Size = New System.Drawing.Size(158, 61)
        Me.lbl30.TabIndex = 162
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.White
        Me.GroupBox31.Controls.Add(Me.lbl31)
        Me.GroupBox31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox31.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.Black
        Me.GroupBox31.Location = New System.Drawing.Point(377, 551)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox31.TabIndex = 32
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "31"
        '
        'lbl31
        '
        Me.lbl31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl31.Location = New System.Drawing.Point(6, 30)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(158, 61)
        Me.lbl31.TabIndex = 163
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.White
        Me.GroupBox32.Controls.Add(Me.lbl32)
        Me.GroupBox32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox32.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.Black
        Me.GroupBox32.Location = New System.Drawing.Point(553, 551)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox32.TabIndex = 33
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "31"
        '
        'lbl32
        '
        Me.lbl32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl32.Location = New System.Drawing.Point(6, 30)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(158, 61)
        Me.lbl32.TabIndex = 164
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.White
        Me.GroupBox33.Controls.Add(Me.lbl33)
        Me.GroupBox33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox33.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.Black
        Me.GroupBox33.Location = New System.Drawing.Point(729, 551)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox33.TabIndex = 34
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "31"
        '
        'lbl33
        '
        Me.lbl33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl33.Location = New System.Drawing.Point(5, 30)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(158, 61)
        Me.lbl33.TabIndex = 165
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.White
        Me.GroupBox34.Controls.Add(Me.lbl34)
        Me.GroupBox34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox34.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.Black
        Me.GroupBox34.Location = New System.Drawing.Point(905, 551)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox34.TabIndex = 35
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "31"
        '
        'lbl34
        '
        Me.lbl34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl34.Location = New System.Drawing.Point(3, 30)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(158, 61)
        Me.lbl34.TabIndex = 166
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightCoral
        Me.Label1.Location = New System.Drawing.Point(25, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 31)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "日"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(201, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 31)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(378, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 31)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "火"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label4.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(554, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 31)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "水"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(729, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(169, 31)
        Me.Label5.TabIndex = 117
        Me.Label5.Text = "木"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label6.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(906, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(169, 31)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "金"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label7.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Location = New System.Drawing.Point(1082, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 31)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "土"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.White
        Me.GroupBox29.Controls.Add(Me.lbl29)
        Me.GroupBox29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox29.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.Color.Black
        Me.GroupBox29.Location = New System.Drawing.Point(25, 551)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox29.TabIndex = 120
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "31"
        '
        'lbl29
        '
        Me.lbl29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl29.Location = New System.Drawing.Point(6, 30)
        Me.lbl29.Name = "lbl29"
        Me.lbl29.Size = New System.Drawing.Size(158, 61)
        Me.lbl29.TabIndex = 161
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.White
        Me.GroupBox35.Controls.Add(Me.lbl35)
        Me.GroupBox35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox35.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.Black
        Me.GroupBox35.Location = New System.Drawing.Point(1081, 551)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox35.TabIndex = 121
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "31"
        '
        'lbl35
        '
        Me.lbl35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl35.Location = New System.Drawing.Point(6, 30)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(158, 61)
        Me.lbl35.TabIndex = 167
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.White
        Me.GroupBox36.Controls.Add(Me.lbl36)
        Me.GroupBox36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox36.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.Black
        Me.GroupBox36.Location = New System.Drawing.Point(25, 651)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox36.TabIndex = 122
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "31"
        '
        'lbl36
        '
        Me.lbl36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl36.Location = New System.Drawing.Point(6, 30)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(158, 61)
        Me.lbl36.TabIndex = 168
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.White
        Me.GroupBox37.Controls.Add(Me.lbl37)
        Me.GroupBox37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox37.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.Black
        Me.GroupBox37.Location = New System.Drawing.Point(201, 651)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(170, 100)
        Me.GroupBox37.TabIndex = 122
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "31"
        '
        'lbl37
        '
        Me.lbl37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl37.Location = New System.Drawing.Point(6, 30)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(158, 61)
        Me.lbl37.TabIndex = 169
        '
        'cboDisplay
        '
        Me.cboDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboDisplay.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboDisplay.FormattingEnabled = True
        Me.cboDisplay.Location = New System.Drawing.Point(464, 83)
        Me.cboDisplay.Name = "cboDisplay"
        Me.cboDisplay.Size = New System.Drawing.Size(251, 27)
        Me.cboDisplay.TabIndex = 126
        '
        'btnBank
        '
        Me.btnBank.BackColor = System.Drawing.Color.Transparent
        Me.btnBank.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBank.Location = New System.Drawing.Point(905, 659)
        Me.btnBank.Name = "btnBank"
        Me.btnBank.Size = New System.Drawing.Size(170, 45)
        Me.btnBank.TabIndex = 127
        Me.btnBank.Text = "通帳入力"
        Me.ToolTip1.SetToolTip(Me.btnBank, "銀行のお金の出入りを入力します")
        Me.btnBank.UseVisualStyleBackColor = False
        '
        'MenuYotei
        '
        Me.MenuYotei.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuInput, Me.MenuDelete})
        Me.MenuYotei.Name = "MenuYotei"
        Me.MenuYotei.Size = New System.Drawing.Size(185, 48)
        '
        'MenuInput
        '
        Me.MenuInput.Name = "MenuInput"
        Me.MenuInput.Size = New System.Drawing.Size(184, 22)
        Me.MenuInput.Text = "スケジュールの入力"
        '
        'MenuDelete
        '
        Me.MenuDelete.Name = "MenuDelete"
        Me.MenuDelete.Size = New System.Drawing.Size(184, 22)
        Me.MenuDelete.Text = "スケジュールの削除"
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.Color.White
        Me.picTitle.Image = My.Resources.Resources.タイトル
        Me.picTitle.Location = New System.Drawing.Point(385, 659)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(338, 92)
        Me.picTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTitle.TabIndex = 134
        Me.picTitle.TabStop = False
        '
        'pnlToday
        '
        Me.pnlToday.BackColor = System.Drawing.Color.Transparent
        Me.pnlToday.BackgroundImage = My.Resources.Resources._126_ﾗｲﾝ
        Me.pnlToday.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlToday.Controls.Add(Me.pnlColor)
        Me.pnlToday.Controls.Add(Me.grbToday)
        Me.pnlToday.Location = New System.Drawing.Point(154, 22)
        Me.pnlToday.Name = "pnlToday"
        Me.pnlToday.Size = New System.Drawing.Size(232, 172)
        Me.pnlToday.TabIndex = 132
        '
        'pnlColor
        '
        Me.pnlColor.BackColor = System.Drawing.Color.Transparent
        Me.pnlColor.Controls.Add(Me.btnColor8)
        Me.pnlColor.Controls.Add(Me.btnColor7)
        Me.pnlColor.Controls.Add(Me.btnColor6)
        Me.pnlColor.Controls.Add(Me.btnColor5)
        Me.pnlColor.Controls.Add(Me.btnColor4)
        Me.pnlColor.Controls.Add(Me.btnColor3)
        Me.pnlColor.Controls.Add(Me.btnColor2)
        Me.pnlColor.Controls.Add(Me.btnColor1)
        Me.pnlColor.Location = New System.Drawing.Point(60, 6)
        Me.pnlColor.Name = "pnlColor"
        Me.pnlColor.Size = New System.Drawing.Size(169, 32)
        Me.pnlColor.TabIndex = 133
        Me.ToolTip1.SetToolTip(Me.pnlColor, "背景色を選択してください")
        Me.pnlColor.Visible = False
        '
        'btnColor8
        '
        Me.btnColor8.BackColor = System.Drawing.Color.White
        Me.btnColor8.Location = New System.Drawing.Point(143, 8)
        Me.btnColor8.Name = "btnColor8"
        Me.btnColor8.Size = New System.Drawing.Size(20, 20)
        Me.btnColor8.TabIndex = 143
        Me.ToolTip1.SetToolTip(Me.btnColor8, "背景色を選択してください")
        Me.btnColor8.UseVisualStyleBackColor = False
        '
        'btnColor7
        '
        Me.btnColor7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnColor7.Location = New System.Drawing.Point(123, 8)
        Me.btnColor7.Name = "btnColor7"
        Me.btnColor7.Size = New System.Drawing.Size(20, 20)
        Me.btnColor7.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.btnColor7, "背景色を選択してください")
        Me.btnColor7.UseVisualStyleBackColor = False
        '
        'btnColor6
        '
        Me.btnColor6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnColor6.Location = New System.Drawing.Point(103, 8)
        Me.btnColor6.Name = "btnColor6"
        Me.btnColor6.Size = New System.Drawing.Size(20, 20)
        Me.btnColor6.TabIndex = 141
        Me.ToolTip1.SetToolTip(Me.btnColor6, "背景色を選択してください")
        Me.btnColor6.UseVisualStyleBackColor = False
        '
        'btnColor5
        '
        Me.btnColor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnColor5.Location = New System.Drawing.Point(83, 8)
        Me.btnColor5.Name = "btnColor5"
        Me.btnColor5.Size = New System.Drawing.Size(20, 20)
        Me.btnColor5.TabIndex = 140
        Me.ToolTip1.SetToolTip(Me.btnColor5, "背景色を選択してください")
        Me.btnColor5.UseVisualStyleBackColor = False
        '
        'btnColor4
        '
        Me.btnColor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnColor4.Location = New System.Drawing.Point(63, 8)
        Me.btnColor4.Name = "btnColor4"
        Me.btnColor4.Size = New System.Drawing.Size(20, 20)
        Me.btnColor4.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me.btnColor4, "背景色を選択してください")
        Me.btnColor4.UseVisualStyleBackColor = False
        '
        'btnColor3
        '
        Me.btnColor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnColor3.Location = New System.Drawing.Point(43, 8)
        Me.btnColor3.Name = "btnColor3"
        Me.btnColor3.Size = New System.Drawing.Size(20, 20)
        Me.btnColor3.TabIndex = 138
        Me.ToolTip1.SetToolTip(Me.btnColor3, "背景色を選択してください")
        Me.btnColor3.UseVisualStyleBackColor = False
        '
        'btnColor2
        '
        Me.btnColor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnColor2.Location = New System.Drawing.Point(23, 8)
        Me.btnColor2.Name = "btnColor2"
        Me.btnColor2.Size = New System.Drawing.Size(20, 20)
        Me.btnColor2.TabIndex = 137
        Me.ToolTip1.SetToolTip(Me.btnColor2, "背景色を選択してください")
        Me.btnColor2.UseVisualStyleBackColor = False
        '
        'btnColor1
        '
        Me.btnColor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnColor1.Location = New System.Drawing.Point(3, 8)
        Me.btnColor1.Name = "btnColor1"
        Me.btnColor1.Size = New System.Drawing.Size(20, 20)
        Me.btnColor1.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.btnColor1, "背景色を選択してください")
        Me.btnColor1.UseVisualStyleBackColor = False
        '
        'grbToday
        '
        Me.grbToday.BackColor = System.Drawing.Color.White
        Me.grbToday.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grbToday.Controls.Add(Me.txtToday)
        Me.grbToday.Controls.Add(Me.lblToday)
        Me.grbToday.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grbToday.ForeColor = System.Drawing.Color.Black
        Me.grbToday.Location = New System.Drawing.Point(13, 14)
        Me.grbToday.Name = "grbToday"
        Me.grbToday.Size = New System.Drawing.Size(204, 141)
        Me.grbToday.TabIndex = 132
        Me.grbToday.TabStop = False
        Me.grbToday.Text = "31"
        '
        'txtToday
        '
        Me.txtToday.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToday.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtToday.Location = New System.Drawing.Point(6, 30)
        Me.txtToday.Multiline = True
        Me.txtToday.Name = "txtToday"
        Me.txtToday.Size = New System.Drawing.Size(197, 112)
        Me.txtToday.TabIndex = 139
        Me.ToolTip1.SetToolTip(Me.txtToday, "[Shift]+[Enter]で確定、[Esc]でキャンセル")
        Me.txtToday.Visible = False
        '
        'lblToday
        '
        Me.lblToday.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToday.Location = New System.Drawing.Point(6, 30)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(192, 108)
        Me.lblToday.TabIndex = 135
        '
        'btnRight
        '
        Me.btnRight.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnRight.FlatAppearance.BorderSize = 0
        Me.btnRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRight.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRight.ForeColor = System.Drawing.Color.Red
        Me.btnRight.Image = My.Resources.Resources.三角右向き
        Me.btnRight.Location = New System.Drawing.Point(722, 22)
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(36, 45)
        Me.btnRight.TabIndex = 111
        Me.ToolTip1.SetToolTip(Me.btnRight, "次の月に移動します")
        Me.btnRight.UseVisualStyleBackColor = True
        '
        'btnLeft
        '
        Me.btnLeft.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLeft.FlatAppearance.BorderSize = 0
        Me.btnLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeft.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLeft.ForeColor = System.Drawing.Color.Red
        Me.btnLeft.Image = My.Resources.Resources.三角左向き
        Me.btnLeft.Location = New System.Drawing.Point(423, 22)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(36, 45)
        Me.btnLeft.TabIndex = 110
        Me.ToolTip1.SetToolTip(Me.btnLeft, "前の月に移動します")
        Me.btnLeft.UseVisualStyleBackColor = True
        '
        'picMonth
        '
        Me.picMonth.Image = My.Resources.Resources._145_3月
        Me.picMonth.Location = New System.Drawing.Point(465, 8)
        Me.picMonth.Name = "picMonth"
        Me.picMonth.Size = New System.Drawing.Size(251, 68)
        Me.picMonth.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMonth.TabIndex = 37
        Me.picMonth.TabStop = False
        '
        'picBack
        '
        Me.picBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picBack.Location = New System.Drawing.Point(1, 1)
        Me.picBack.Name = "picBack"
        Me.picBack.Size = New System.Drawing.Size(1267, 769)
        Me.picBack.TabIndex = 135
        Me.picBack.TabStop = False
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.Color.Transparent
        Me.btnNew.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNew.Location = New System.Drawing.Point(728, 659)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(170, 45)
        Me.btnNew.TabIndex = 136
        Me.btnNew.Text = "新規作成"
        Me.ToolTip1.SetToolTip(Me.btnNew, "データを全て消去します")
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.Transparent
        Me.btnHelp.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(729, 706)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(170, 45)
        Me.btnHelp.TabIndex = 137
        Me.btnHelp.Text = "ガイダンス"
        Me.ToolTip1.SetToolTip(Me.btnHelp, "操作説明です")
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1280, 782)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.pnlToday)
        Me.Controls.Add(Me.picTitle)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.cboDisplay)
        Me.Controls.Add(Me.btnBank)
        Me.Controls.Add(Me.cmdForm2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.cmdForm1)
        Me.Controls.Add(Me.GroupBox37)
        Me.Controls.Add(Me.GroupBox36)
        Me.Controls.Add(Me.GroupBox35)
        Me.Controls.Add(Me.GroupBox29)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.btnRight)
        Me.Controls.Add(Me.btnLeft)
        Me.Controls.Add(Me.picMonth)
        Me.Controls.Add(Me.GroupBox34)
        Me.Controls.Add(Me.GroupBox33)
        Me.Controls.Add(Me.GroupBox32)
        Me.Controls.Add(Me.GroupBox31)
        Me.Controls.Add(Me.GroupBox30)
        Me.Controls.Add(Me.GroupBox28)
        Me.Controls.Add(Me.GroupBox27)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.GroupBox24)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.picBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form3"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.MenuYotei.ResumeLayout(False)
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlToday.ResumeLayout(False)
        Me.pnlColor.ResumeLayout(False)
        Me.grbToday.ResumeLayout(False)
        Me.grbToday.PerformLayout()
        CType(Me.picMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
