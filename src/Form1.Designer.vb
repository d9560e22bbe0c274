Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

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

    Public Sub New()
        InitializeComponent()
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvMain = New System.Windows.Forms.DataGridView()
        Me.dgvMeisai = New System.Windows.Forms.DataGridView()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblPrePage = New System.Windows.Forms.Label()
        Me.lblNextPage = New System.Windows.Forms.Label()
        Me.btnLeft = New System.Windows.Forms.Button()
        Me.btnRight = New System.Windows.Forms.Button()
        Me.btnPrePage = New System.Windows.Forms.Button()
        Me.btnNextPage = New System.Windows.Forms.Button()
        Me.pnlMokuji = New System.Windows.Forms.Panel()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnMokuji6 = New System.Windows.Forms.Button()
        Me.btnMokuji5 = New System.Windows.Forms.Button()
        Me.btnMokuji4 = New System.Windows.Forms.Button()
        Me.btnMokuji3 = New System.Windows.Forms.Button()
        Me.btnMokuji2 = New System.Windows.Forms.Button()
        Me.btnMokuji1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblPage = New System.Windows.Forms.Label()
        Me.btnMokuji = New System.Windows.Forms.Button()
        Me.pnlMeisai = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.btnPageSetUp = New System.Windows.Forms.Button()
        Me.btnPreview = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpE = New System.Windows.Forms.DateTimePicker()
        Me.dtpS = New System.Windows.Forms.DateTimePicker()
        Me.rctMeisai = New System.Windows.Forms.RichTextBox()
        Me.zg1 = New ZedGraph.ZedGraphControl()
        Me.pnlMeisaiName = New System.Windows.Forms.Panel()
        Me.grb12 = New System.Windows.Forms.GroupBox()
        Me.btn120 = New System.Windows.Forms.Button()
        Me.btn119 = New System.Windows.Forms.Button()
        Me.btn118 = New System.Windows.Forms.Button()
        Me.btn117 = New System.Windows.Forms.Button()
        Me.btn116 = New System.Windows.Forms.Button()
        Me.btn115 = New System.Windows.Forms.Button()
        Me.btn114 = New System.Windows.Forms.Button()
        Me.btn113 = New System.Windows.Forms.Button()
        Me.btn112 = New System.Windows.Forms.Button()
        Me.btn111 = New System.Windows.Forms.Button()
        Me.grb11 = New System.Windows.Forms.GroupBox()
        Me.btn110 = New System.Windows.Forms.Button()
        Me.btn109 = New System.Windows.Forms.Button()
        Me.btn108 = New System.Windows.Forms.Button()
        Me.btn107 = New System.Windows.Forms.Button()
        Me.btn106 = New System.Windows.Forms.Button()
        Me.btn105 = New System.Windows.Forms.Button()
        Me.btn104 = New System.Windows.Forms.Button()
        Me.btn103 = New System.Windows.Forms.Button()
        Me.btn102 = New System.Windows.Forms.Button()
        Me.btn101 = New System.Windows.Forms.Button()
        Me.grb10 = New System.Windows.Forms.GroupBox()
        Me.btn100 = New System.Windows.Forms.Button()
        Me.btn99 = New System.Windows.Forms.Button()
        Me.btn98 = New System.Windows.Forms.Button()
        Me.btn97 = New System.Windows.Forms.Button()
        Me.btn96 = New System.Windows.Forms.Button()
        Me.btn95 = New System.Windows.Forms.Button()
        Me.btn94 = New System.Windows.Forms.Button()
        Me.btn93 = New System.Windows.Forms.Button()
        Me.btn92 = New System.Windows.Forms.Button()
        Me.btn91 = New System.Windows.Forms.Button()
        Me.grb9 = New System.Windows.Forms.GroupBox()
        Me.btn90 = New System.Windows.Forms.Button()
        Me.btn89 = New System.Windows.Forms.Button()
        Me.btn88 = New System.Windows.Forms.Button()
        Me.btn87 = New System.Windows.Forms.Button()
        Me.btn86 = New System.Windows.Forms.Button()
        Me.btn85 = New System.Windows.Forms.Button()
        Me.btn84 = New System.Windows.Forms.Button()
        Me.btn83 = New System.Windows.Forms.Button()
        Me.btn82 = New System.Windows.Forms.Button()
        Me.btn81 = New System.Windows.Forms.Button()
        Me.grb8 = New System.Windows.Forms.GroupBox()
        Me.btn80 = New System.Windows.Forms.Button()
        Me.btn79 = New System.Windows.Forms.Button()
        Me.btn78 = New System.Windows.Forms.Button()
        Me.btn77 = New System.Windows.Forms.Button()
        Me.btn76 = New System.Windows.Forms.Button()
        Me.btn75 = New System.Windows.Forms.Button()
        Me.btn74 = New System.Windows.Forms.Button()
        Me.btn73 = New System.Windows.Forms.Button()
        Me.btn72 = New System.Windows.Forms.Button()
        Me.btn71 = New System.Windows.Forms.Button()
        Me.grb7 = New System.Windows.Forms.GroupBox()
        Me.btn70 = New System.Windows.Forms.Button()
        Me.btn69 = New System.Windows.Forms.Button()
        Me.btn68 = New System.Windows.Forms.Button()
        Me.btn67 = New System.Windows.Forms.Button()
        Me.btn66 = New System.Windows.Forms.Button()
        Me.btn65 = New System.Windows.Forms.Button()
        Me.btn64 = New System.Windows.Forms.Button()
        Me.btn63 = New System.Windows.Forms.Button()
        Me.btn62 = New System.Windows.Forms.Button()
        Me.btn61 = New System.Windows.Forms.Button()
        Me.grb6 = New System.Windows.Forms.GroupBox()
        Me.btn60 = New System.Windows.Forms.Button()
        Me.btn59 = New System.Windows.Forms.Button()
        Me.btn58 = New System.Windows.Forms.Button()
        Me.btn57 = New System.Windows.Forms.Button()
        Me.btn56 = New System.Windows.Forms.Button()
        Me.btn55 = New System.Windows.Forms.Button()
        Me.btn54 = New System.Windows.Forms.Button()
        Me.btn53 = New System.Windows.Forms.Button()
        Me.btn52 = New System.Windows.Forms.Button()
        Me.btn51 = New System.Windows.Forms.Button()
        Me.grb5 = New System.Windows.Forms.GroupBox()
        Me.btn50 = New System.Windows.Forms.Button()
        Me.btn49 = New System.Windows.Forms.Button()
        Me.btn48 = New System.Windows.Forms.Button()
        Me.btn47 = New System.Windows.Forms.Button()
        Me.btn46 = New System.Windows.Forms.Button()
        Me.btn45 = New System.Windows.Forms.Button()
        Me.btn44 = New System.Windows.Forms.Button()
        Me.btn43 = New System.Windows.Forms.Button()
        Me.btn42 = New System.Windows.Forms.Button()
        Me.btn41 = New System.Windows.Forms.Button()
        Me.grb4 = New System.Windows.Forms.GroupBox()
        Me.btn40 = New System.Windows.Forms.Button()
        Me.btn39 = New System.Windows.Forms.Button()
        Me.btn38 = New System.Windows.Forms.Button()
        Me.btn37 = New System.Windows.Forms.Button()
        Me.btn36 = New System.Windows.Forms.Button()
        Me.btn35 = New System.Windows.Forms.Button()
        Me.btn34 = New System.Windows.Forms.Button()
        Me.btn33 = New System.Windows.Forms.Button()
        Me.btn32 = New System.Windows.Forms.Button()
        Me.btn31 = New System.Windows.Forms.Button()
        Me.grb3 = New System.Windows.Forms.GroupBox()
        Me.btn30 = New System.Windows.Forms.Button()
        Me.btn29 = New System.Windows.Forms.Button()
        Me.btn28 = New System.Windows.Forms.Button()
        Me.btn27 = New System.Windows.Forms.Button()
        Me.btn26 = New System.Windows.Forms.Button()
        Me.btn25 = New System.Windows.Forms.Button()
        Me.btn24 = New System.Windows.Forms.Button()
        Me.btn23 = New System.Windows.Forms.Button()
        Me.btn22 = New System.Windows.Forms.Button()
        Me.btn21 = New System.Windows.Forms.Button()
        Me.grb2 = New System.Windows.Forms.GroupBox()
        Me.btn20 = New System.Windows.Forms.Button()
        Me.btn19 = New System.Windows.Forms.Button()
        Me.btn18 = New System.Windows.Forms.Button()
        Me.btn17 = New System.Windows.Forms.Button()
        Me.btn16 = New System.Windows.Forms.Button()
        Me.btn15 = New System.Windows.Forms.Button()
        Me.btn14 = New System.Windows.Forms.Button()
        Me.btn13 = New System.Windows.Forms.Button()
        Me.btn12 = New System.Windows.Forms.Button()
        Me.btn11 = New System.Windows.Forms.Button()
        Me.grb1 = New System.Windows.Forms.GroupBox()
        Me.btn10 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.btnItem = New System.Windows.Forms.Button()
        Me.pnlItem = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblItem8 = New System.Windows.Forms.Label()
        Me.lblItem7 = New System.Windows.Forms.Label()
        Me.lblItem6 = New System.Windows.Forms.Label()
        Me.btnItemDelete = New System.Windows.Forms.Button()
        Me.btnItemClose = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblItem5 = New System.Windows.Forms.Label()
        Me.lblItem4 = New System.Windows.Forms.Label()
        Me.lblItem3 = New System.Windows.Forms.Label()
        Me.lblItem2 = New System.Windows.Forms.Label()
        Me.lblItem1 = New System.Windows.Forms.Label()
        Me.zg2 = New ZedGraph.ZedGraphControl()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnGraph = New System.Windows.Forms.Button()
        CType(Me.dgvMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMokuji.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMeisai.SuspendLayout()
        Me.pnlMeisaiName.SuspendLayout()
        Me.grb12.SuspendLayout()
        Me.grb11.SuspendLayout()
        Me.grb10.SuspendLayout()
        Me.grb9.SuspendLayout()
        Me.grb8.SuspendLayout()
        Me.grb7.SuspendLayout()
        Me.grb6.SuspendLayout()
        Me.grb5.SuspendLayout()
        Me.grb4.SuspendLayout()
        Me.grb3.SuspendLayout()
        Me.grb2.SuspendLayout()
        Me.grb1.SuspendLayout()
        Me.pnlItem.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvMain
        '
        Me.dgvMain.AllowUserToAddRows = False
        Me.dgvMain.AllowUserToResizeColumns = False
        Me.dgvMain.AllowUserToResizeRows = False
        Me.dgvMain.BackgroundColor = System.Drawing.Color.White
        Me.dgvMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMain.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvMain.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMain.ColumnHeadersHeight = 30
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMain.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvMain.Location = New System.Drawing.Point(111, 75)
        Me.dgvMain.MultiSelect = False
        Me.dgvMain.Name = "dgvMain"
        Me.dgvMain.ReadOnly = True
        Me.dgvMain.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMain.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMain.RowHeadersWidth = 120
        Me.dgvMain.RowTemplate.Height = 32
        Me.dgvMain.RowTemplate.ReadOnly = True
        Me.dgvMain.Size = New System.Drawing.Size(950, 562)
        Me.dgvMain.TabIndex = 0
        '
        'dgvMeisai
        '
        Me.dgvMeisai.AllowUserToAddRows = False
        Me.dgvMeisai.AllowUserToDeleteRows = False
        Me.dgvMeisai.AllowUserToResizeColumns = False
        Me.dgvMeisai.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMeisai.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvMeisai.ColumnHeadersHeight = 32
        Me.dgvMeisai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMeisai.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvMeisai.Location = New System.Drawing.Point(193, 323)
        Me.dgvMeisai.MultiSelect = False
        Me.dgvMeisai.Name = "dgvMeisai"
        Me.dgvMeisai.ReadOnly = True
        Me.dgvMeisai.RowHeadersWidth = 200
        Me.dgvMeisai.RowTemplate.Height = 32
        Me.dgvMeisai.RowTemplate.ReadOnly = True
        Me.dgvMeisai.Size = New System.Drawing.Size(310, 88)
        Me.dgvMeisai.TabIndex = 1
        Me.dgvMeisai.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblTitle.Location = New System.Drawing.Point(294, 37)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(189, 30)
        Me.lblTitle.TabIndex = 6
        Me.lblTitle.Text = "週計"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(862, 28)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 30)
        Me.btnClose.TabIndex = 128
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblPrePage
        '
        Me.lblPrePage.AutoSize = True
        Me.lblPrePage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPrePage.Location = New System.Drawing.Point(77, 614)
        Me.lblPrePage.Name = "lblPrePage"
        Me.lblPrePage.Size = New System.Drawing.Size(70, 12)
        Me.lblPrePage.TabIndex = 132
        Me.lblPrePage.Tag = ""
        Me.lblPrePage.Text = "前のページ"
        '
        'lblNextPage
        '
        Me.lblNextPage.AutoSize = True
        Me.lblNextPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNextPage.Location = New System.Drawing.Point(1047, 614)
        Me.lblNextPage.Name = "lblNextPage"
        Me.lblNextPage.Size = New System.Drawing.Size(70, 12)
        Me.lblNextPage.TabIndex = 134
        Me.lblNextPage.Tag = ""
        Me.lblNextPage.Text = "次のページ"
        '
        'btnLeft
        '
        Me.btnLeft.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLeft.FlatAppearance.BorderSize = 0
        Me.btnLeft.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeft.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLeft.ForeColor = System.Drawing.Color.Red
        Me.btnLeft.Image = My.Resources.Resources.三角左向き
        Me.btnLeft.Location = New System.Drawing.Point(253, 32)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(43, 41)
        Me.btnLeft.TabIndex = 135
        Me.ToolTip1.SetToolTip(Me.btnLeft, "日付を移動します")
        Me.btnLeft.UseVisualStyleBackColor = True
        '
        'btnRight
        '
        Me.btnRight.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnRight.FlatAppearance.BorderSize = 0
        Me.btnRight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRight.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRight.ForeColor = System.Drawing.Color.Red
        Me.btnRight.Image = My.Resources.Resources.三角右向き
        Me.btnRight.Location = New System.Drawing.Point(479, 29)
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(43, 44)
        Me.btnRight.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.btnRight, "日付を移動します")
        Me.btnRight.UseVisualStyleBackColor = True
        '
        'btnPrePage
        '
        Me.btnPrePage.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPrePage.FlatAppearance.BorderSize = 0
        Me.btnPrePage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrePage.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrePage.ForeColor = System.Drawing.Color.Red
        Me.btnPrePage.Image = My.Resources.Resources.前のページ2
        Me.btnPrePage.Location = New System.Drawing.Point(71, 635)
        Me.btnPrePage.Name = "btnPrePage"
        Me.btnPrePage.Size = New System.Drawing.Size(74, 33)
        Me.btnPrePage.TabIndex = 137
        Me.btnPrePage.UseVisualStyleBackColor = True
        '
        'btnNextPage
        '
        Me.btnNextPage.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnNextPage.FlatAppearance.BorderSize = 0
        Me.btnNextPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextPage.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNextPage.ForeColor = System.Drawing.Color.Red
        Me.btnNextPage.Image = My.Resources.Resources.次のページ2
        Me.btnNextPage.Location = New System.Drawing.Point(1037, 633)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(78, 35)
        Me.btnNextPage.TabIndex = 138
        Me.btnNextPage.UseVisualStyleBackColor = True
        '
        'pnlMokuji
        '
        Me.pnlMokuji.BackColor = System.Drawing.Color.Transparent
        Me.pnlMokuji.Controls.Add(Me.btnLoad)
        Me.pnlMokuji.Controls.Add(Me.btnSave)
        Me.pnlMokuji.Controls.Add(Me.btnMokuji6)
        Me.pnlMokuji.Controls.Add(Me.btnMokuji5)
        Me.pnlMokuji.Controls.Add(Me.btnMokuji4)
        Me.pnlMokuji.Controls.Add(Me.btnMokuji3)
        Me.pnlMokuji.Controls.Add(Me.btnMokuji2)
        Me.pnlMokuji.Controls.Add(Me.btnMokuji1)
        Me.pnlMokuji.Controls.Add(Me.Label3)
        Me.pnlMokuji.Controls.Add(Me.PictureBox1)
        Me.pnlMokuji.Controls.Add(Me.PictureBox2)
        Me.pnlMokuji.Controls.Add(Me.PictureBox4)
        Me.pnlMokuji.Controls.Add(Me.PictureBox3)
        Me.pnlMokuji.Location = New System.Drawing.Point(318, 102)
        Me.pnlMokuji.Name = "pnlMokuji"
        Me.pnlMokuji.Size = New System.Drawing.Size(576, 500)
        Me.pnlMokuji.TabIndex = 139
        Me.pnlMokuji.Visible = False
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.Transparent
        Me.btnLoad.FlatAppearance.BorderSize = 0
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLoad.Location = New System.Drawing.Point(137, 422)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(301, 40)
        Me.btnLoad.TabIndex = 12
        Me.btnLoad.Text = "バックアップデータ読み込み"
        Me.btnLoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(137, 372)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(301, 40)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "バックアップデータの作成"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnMokuji6
        '
        Me.btnMokuji6.BackColor = System.Drawing.Color.Transparent
        Me.btnMokuji6.FlatAppearance.BorderSize = 0
        Me.btnMokuji6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMokuji6.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMokuji6.Location = New System.Drawing.Point(137, 322)
        Me.btnMokuji6.Name = "btnMokuji6"
        Me.btnMokuji6.Size = New System.Drawing.Size(301, 40)
        Me.btnMokuji6.TabIndex = 10
        Me.btnMokuji6.Text = "支出内訳円グラフ　　・・・6"
        Me.btnMokuji6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMokuji6.UseVisualStyleBackColor = False
        '
        'btnMokuji5
        '
        Me.btnMokuji5.BackColor = System.Drawing.Color.Transparent
        Me.btnMokuji5.FlatAppearance.BorderSize = 0
        Me.btnMokuji5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMokuji5.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMokuji5.Location = New System.Drawing.Point(137, 276)
        Me.btnMokuji5.Name = "btnMokuji5"
        Me.btnMokuji5.Size = New System.Drawing.Size(301, 40)
        Me.btnMokuji5.TabIndex = 5
        Me.btnMokuji5.Text = "最低残高推移グラフ　・・・5"
        Me.btnMokuji5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMokuji5.UseVisualStyleBackColor = False
        '
        'btnMokuji4
        '
        Me.btnMokuji4.BackColor = System.Drawing.Color.Transparent
        Me.btnMokuji4.FlatAppearance.BorderSize = 0
        Me.btnMokuji4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMokuji4.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMokuji4.Location = New System.Drawing.Point(137, 230)
        Me.btnMokuji4.Name = "btnMokuji4"
        Me.btnMokuji4.Size = New System.Drawing.Size(301, 40)
        Me.btnMokuji4.TabIndex = 4
        Me.btnMokuji4.Text = "光熱費等推移グラフ　・・・4"
        Me.btnMokuji4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMokuji4.UseVisualStyleBackColor = False
        '
        'btnMokuji3
        '
        Me.btnMokuji3.BackColor = System.Drawing.Color.Transparent
        Me.btnMokuji3.FlatAppearance.BorderSize = 0
        Me.btnMokuji3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMokuji3.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMokuji3.Location = New System.Drawing.Point(137, 184)
        Me.btnMokuji3.Name = "btnMokuji3"
        Me.btnMokuji3.Size = New System.Drawing.Size(301, 40)
        Me.btnMokuji3.TabIndex = 3
        Me.btnMokuji3.Text = "支出明細表　　　　　・・・3"
        Me.btnMokuji3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMokuji3.UseVisualStyleBackColor = False
        '
        'btnMokuji2
        '
        Me.btnMokuji2.BackColor = System.Drawing.Color.Transparent
        Me.btnMokuji2.FlatAppearance.BorderSize = 0
        Me.btnMokuji2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMokuji2.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMokuji2.Location = New System.Drawing.Point(137, 138)
        Me.btnMokuji2.Name = "btnMokuji2"
        Me.btnMokuji2.Size = New System.Drawing.Size(311, 40)
        Me.btnMokuji2.TabIndex = 2
        Me.btnMokuji2.Text = "月次収支比較表　　　・・・2"
        Me.btnMokuji2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMokuji2.UseVisualStyleBackColor = False
        '
        'btnMokuji1
        '
        Me.btnMokuji1.BackColor = System.Drawing.Color.Transparent
        Me.btnMokuji1.FlatAppearance.BorderSize = 0
        Me.btnMokuji1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMokuji1.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMokuji1.Location = New System.Drawing.Point(137, 92)
        Me.btnMokuji1.Name = "btnMokuji1"
        Me.btnMokuji1.Size = New System.Drawing.Size(301, 40)
        Me.btnMokuji1.TabIndex = 1
        Me.btnMokuji1.Text = "現金週計表　　　　　・・・1"
        Me.btnMokuji1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMokuji1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(197, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 41)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "目次"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._087_唐草
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(188, 176)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources._088_唐草
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(388, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(188, 176)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources._090_唐草
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(385, 321)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(188, 176)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources._089_唐草
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(3, 323)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(188, 176)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'lblPage
        '
        Me.lblPage.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPage.Location = New System.Drawing.Point(590, 647)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(46, 33)
        Me.lblPage.TabIndex = 140
        Me.lblPage.Text = "1"
        Me.lblPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMokuji
        '
        Me.btnMokuji.Location = New System.Drawing.Point(756, 28)
        Me.btnMokuji.Name = "btnMokuji"
        Me.btnMokuji.Size = New System.Drawing.Size(100, 30)
        Me.btnMokuji.TabIndex = 141
        Me.btnMokuji.Text = "目次へ"
        Me.btnMokuji.UseVisualStyleBackColor = True
        '
        'pnlMeisai
        '
        Me.pnlMeisai.BackColor = System.Drawing.Color.Transparent
        Me.pnlMeisai.Controls.Add(Me.ComboBox1)
        Me.pnlMeisai.Controls.Add(Me.btnPageSetUp)
        Me.pnlMeisai.Controls.Add(Me.btnPreview)
        Me.pnlMeisai.Controls.Add(Me.Label1)
        Me.pnlMeisai.Controls.Add(Me.dtpE)
        Me.pnlMeisai.Controls.Add(Me.dtpS)
        Me.pnlMeisai.Controls.Add(Me.rctMeisai)
        Me.pnlMeisai.Location = New System.Drawing.Point(172, 70)
        Me.pnlMeisai.Name = "pnlMeisai"
        Me.pnlMeisai.Size = New System.Drawing.Size(877, 551)
        Me.pnlMeisai.TabIndex = 142
        Me.pnlMeisai.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(431, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(216, 21)
        Me.ComboBox1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "印刷するプリンタを設定してください")
        '
        'btnPageSetUp
        '
        Me.btnPageSetUp.Location = New System.Drawing.Point(653, 16)
        Me.btnPageSetUp.Name = "btnPageSetUp"
        Me.btnPageSetUp.Size = New System.Drawing.Size(102, 24)
        Me.btnPageSetUp.TabIndex = 5
        Me.btnPageSetUp.Text = "ページ設定"
        Me.btnPageSetUp.UseVisualStyleBackColor = True
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(761, 16)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(102, 24)
        Me.btnPreview.TabIndex = 4
        Me.btnPreview.Text = "印刷"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(201, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "～"
        '
        'dtpE
        '
        Me.dtpE.CustomFormat = ""
        Me.dtpE.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpE.Location = New System.Drawing.Point(236, 12)
        Me.dtpE.Name = "dtpE"
        Me.dtpE.Size = New System.Drawing.Size(176, 26)
        Me.dtpE.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.dtpE, "集計終了日を指定してください")
        '
        'dtpS
        '
        Me.dtpS.CustomFormat = ""
        Me.dtpS.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpS.Location = New System.Drawing.Point(18, 12)
        Me.dtpS.Name = "dtpS"
        Me.dtpS.Size = New System.Drawing.Size(176, 26)
        Me.dtpS.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.dtpS, "集計開始日を指定してください")
        '
        'rctMeisai
        '
        Me.rctMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rctMeisai.ForeColor = System.Drawing.Color.Black
        Me.rctMeisai.Location = New System.Drawing.Point(18, 43)
        Me.rctMeisai.Name = "rctMeisai"
        Me.rctMeisai.Size = New System.Drawing.Size(845, 498)
        Me.rctMeisai.TabIndex = 3
        Me.rctMeisai.Text = ""
        '
        'zg1
        '
        Me.zg1.Location = New System.Drawing.Point(205, 95)
        Me.zg1.Name = "zg1"
        Me.zg1.ScrollGrace = 0.0R
        Me.zg1.ScrollMaxX = 0.0R
        Me.zg1.ScrollMaxY = 0.0R
        Me.zg1.ScrollMaxY2 = 0.0R
        Me.zg1.ScrollMinX = 0.0R
        Me.zg1.ScrollMinY = 0.0R
        Me.zg1.ScrollMinY2 = 0.0R
        Me.zg1.Size = New System.Drawing.Size(844, 544)
        Me.zg1.TabIndex = 143
        Me.zg1.Visible = False
        '
        'pnlMeisaiName
        '
        Me.pnlMeisaiName.Controls.Add(Me.grb12)
        Me.pnlMeisaiName.Controls.Add(Me.grb11)
        Me.pnlMeisaiName.Controls.Add(Me.grb10)
        Me.pnlMeisaiName.Controls.Add(Me.grb9)
        Me.pnlMeisaiName.Controls.Add(Me.grb8)
        Me.pnlMeisaiName.Controls.Add(Me.grb7)
        Me.pnlMeisaiName.Controls.Add(Me.grb6)
        Me.pnlMeisaiName.Controls.Add(Me.grb5)
        Me.pnlMeisaiName.Controls.Add(Me.grb4)
        Me.pnlMeisaiName.Controls.Add(Me.grb3)
        Me.pnlMeisaiName.Controls.Add(Me.grb2)
        Me.pnlMeisaiName.Controls.Add(Me.grb1)
        Me.pnlMeisaiName.Location = New System.Drawing.Point(479, 28)
        Me.pnlMeisaiName.Name = "pnlMeisaiName"
        Me.pnlMeisaiName.Size = New System.Drawing.Size(653, 714)
        Me.pnlMeisaiName.TabIndex = 144
        Me.pnlMeisaiName.Visible = False
        '
        'grb12
        '
        Me.grb12.BackgroundImage = My.Resources.Resources._11_利息
        Me.grb12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb12.Controls.Add(Me.btn120)
        Me.grb12.Controls.Add(Me.btn119)
        Me.grb12.Controls.Add(Me.btn118)
        Me.grb12.Controls.Add(Me.btn117)
        Me.grb12.Controls.Add(Me.btn116)
        Me.grb12.Controls.Add(Me.btn115)
        Me.grb12.Controls.Add(Me.btn114)
        Me.grb12.Controls.Add(Me.btn113)
        Me.grb12.Controls.Add(Me.btn112)
        Me.grb12.Controls.Add(Me.btn111)
        Me.grb12.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grb12.Location = New System.Drawing.Point(542, 364)
        Me.grb12.Name = "grb12"
        Me.grb12.Size = New System.Drawing.Size(100, 342)
        Me.grb12.TabIndex = 38
        Me.grb12.TabStop = False
        Me.grb12.Text = "GroupBox11"
        '
        'btn120
        '
        Me.btn120.BackColor = System.Drawing.Color.Transparent
        Me.btn120.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn120.FlatAppearance.BorderSize = 0
        Me.btn120.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn120.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn120.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn120.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn120.ForeColor = System.Drawing.Color.Gray
        Me.btn120.Location = New System.Drawing.Point(6, 306)
        Me.btn120.Name = "btn120"
        Me.btn120.Size = New System.Drawing.Size(88, 26)
        Me.btn120.TabIndex = 9
        Me.btn120.TabStop = False
        Me.btn120.UseVisualStyleBackColor = False
        Me.btn120.Visible = False
        '
        'btn119
        '
        Me.btn119.BackColor = System.Drawing.Color.Transparent
        Me.btn119.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn119.FlatAppearance.BorderSize = 0
        Me.btn119.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn119.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn119.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn119.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn119.ForeColor = System.Drawing.Color.Gray
        Me.btn119.Location = New System.Drawing.Point(6, 274)
        Me.btn119.Name = "btn119"
        Me.btn119.Size = New System.Drawing.Size(88, 26)
        Me.btn119.TabIndex = 8
        Me.btn119.TabStop = False
        Me.btn119.UseVisualStyleBackColor = False
        Me.btn119.Visible = False
        '
        'btn118
        '
        Me.btn118.BackColor = System.Drawing.Color.Transparent
        Me.btn118.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn118.FlatAppearance.BorderSize = 0
        Me.btn118.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn118.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn118.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn118.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn118.ForeColor = System.Drawing.Color.Gray
        Me.btn118.Location = New System.Drawing.Point(6, 242)
        Me.btn118.Name = "btn118"
        Me.btn118.Size = New System.Drawing.Size(88, 26)
        Me.btn118.TabIndex = 7
        Me.btn118.TabStop = False
        Me.btn118.UseVisualStyleBackColor = False
        Me.btn118.Visible = False
        '
        'btn117
        '
        Me.btn117.BackColor = System.Drawing.Color.Transparent
        Me.btn117.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn117.FlatAppearance.BorderSize = 0
        Me.btn117.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn117.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn117.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn117.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn117.ForeColor = System.Drawing.Color.Gray
        Me.btn117.Location = New System.Drawing.Point(6, 210)
        Me.btn117.Name = "btn117"
        Me.btn117.Size = New System.Drawing.Size(88, 26)
        Me.btn117.TabIndex = 6
        Me.btn117.TabStop = False
        Me.btn117.UseVisualStyleBackColor = False
        Me.btn117.Visible = False
        '
        'btn116
        '
        Me.btn116.BackColor = System.Drawing.Color.Transparent
        Me.btn116.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn116.FlatAppearance.BorderSize = 0
        Me.btn116.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn116.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn116.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn116.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn116.ForeColor = System.Drawing.Color.Gray
        Me.btn116.Location = New System.Drawing.Point(6, 178)
        Me.btn116.Name = "btn116"
        Me.btn116.Size = New System.Drawing.Size(88, 26)
        Me.btn116.TabIndex = 5
        Me.btn116.TabStop = False
        Me.btn116.UseVisualStyleBackColor = False
        Me.btn116.Visible = False
        '
        'btn115
        '
        Me.btn115.BackColor = System.Drawing.Color.Transparent
        Me.btn115.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn115.FlatAppearance.BorderSize = 0
        Me.btn115.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn115.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn115.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn115.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn115.ForeColor = System.Drawing.Color.Gray
        Me.btn115.Location = New System.Drawing.Point(6, 146)
        Me.btn115.Name = "btn115"
        Me.btn115.Size = New System.Drawing.Size(88, 26)
        Me.btn115.TabIndex = 4
        Me.btn115.TabStop = False
        Me.btn115.UseVisualStyleBackColor = False
        Me.btn115.Visible = False
        '
        'btn114
        '
        Me.btn114.BackColor = System.Drawing.Color.Transparent
        Me.btn114.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn114.FlatAppearance.BorderSize = 0
        Me.btn114.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn114.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn114.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn114.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn114.ForeColor = System.Drawing.Color.Gray
        Me.btn114.Location = New System.Drawing.Point(6, 114)
        Me.btn114.Name = "btn114"
        Me.btn114.Size = New System.Drawing.Size(88, 26)
        Me.btn114.TabIndex = 3
        Me.btn114.TabStop = False
        Me.btn114.UseVisualStyleBackColor = False
        Me.btn114.Visible = False
        '
        'btn113
        '
        Me.btn113.BackColor = System.Drawing.Color.Transparent
        Me.btn113.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn113.FlatAppearance.BorderSize = 0
        Me.btn113.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn113.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn113.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn113.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn113.ForeColor = System.Drawing.Color.Gray
        Me.btn113.Location = New System.Drawing.Point(6, 82)
        Me.btn113.Name = "btn113"
        Me.btn113.Size = New System.Drawing.Size(88, 26)
        Me.btn113.TabIndex = 2
        Me.btn113.TabStop = False
        Me.btn113.UseVisualStyleBackColor = False
        Me.btn113.Visible = False
        '
        'btn112
        '
        Me.btn112.BackColor = System.Drawing.Color.Transparent
        Me.btn112.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn112.FlatAppearance.BorderSize = 0
        Me.btn112.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn112.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn112.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn112.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn112.ForeColor = System.Drawing.Color.Gray
        Me.btn112.Location = New System.Drawing.Point(6, 50)
        Me.btn112.Name = "btn112"
        Me.btn112.Size = New System.Drawing.Size(88, 26)
        Me.btn112.TabIndex = 1
        Me.btn112.TabStop = False
        Me.btn112.UseVisualStyleBackColor = False
        Me.btn112.Visible = False
        '
        'btn111
        '
        Me.btn111.BackColor = System.Drawing.Color.Transparent
        Me.btn111.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn111.FlatAppearance.BorderSize = 0
        Me.btn111.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn111.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn111.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn111.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn111.ForeColor = System.Drawing.Color.Gray
        Me.btn111.Location = New System.Drawing.Point(6, 18)
        Me.btn111.Name = "btn111"
        Me.btn111.Size = New System.Drawing.Size(88, 26)
        Me.btn111.TabIndex = 0
        Me.btn111.TabStop = False
        Me.btn111.UseVisualStyleBackColor = False
        Me.btn111.Visible = False
        '
        'grb11
        '
        Me.grb11.BackgroundImage = My.Resources.Resources._12_授受
        Me.grb11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb11.Controls.Add(Me.btn110)
        Me.grb11.Controls.Add(Me.btn109)
        Me.grb11.Controls.Add(Me.btn108)
        Me.grb11.Controls.Add(Me.btn107)
        Me.grb11.Controls.Add(Me.btn106)
        Me.grb11.Controls.Add(Me.btn105)
        Me.grb11.Controls.Add(Me.btn104)
        Me.grb11.Controls.Add(Me.btn103)
        Me.grb11.Controls.Add(Me.btn102)
        Me.grb11.Controls.Add(Me.btn101)
        Me.grb11.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grb11.Location = New System.Drawing.Point(436, 364)
        Me.grb11.Name = "grb11"
        Me.grb11.Size = New System.Drawing.Size(100, 342)
        Me.grb11.TabIndex = 37
        Me.grb11.TabStop = False
        Me.grb11.Text = "GroupBox9"
        '
        'btn110
        '
        Me.btn110.BackColor = System.Drawing.Color.Transparent
        Me.btn110.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn110.FlatAppearance.BorderSize = 0
        Me.btn110.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn110.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn110.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn110.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn110.ForeColor = System.Drawing.Color.Gray
        Me.btn110.Location = New System.Drawing.Point(6, 306)
        Me.btn110.Name = "btn110"
        Me.btn110.Size = New System.Drawing.Size(88, 26)
        Me.btn110.TabIndex = 9
        Me.btn110.TabStop = False
        Me.btn110.UseVisualStyleBackColor = False
        Me.btn110.Visible = False
        '
        'btn109
        '
        Me.btn109.BackColor = System.Drawing.Color.Transparent
        Me.btn109.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn109.FlatAppearance.BorderSize = 0
        Me.btn109.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn109.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn109.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn109.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn109.ForeColor = System.Drawing.Color.Gray
        Me.btn109.Location = New System.Drawing.Point(6, 274)
        Me.btn109.Name = "btn109"
        Me.btn109.Size = New System.Drawing.Size(88, 26)
        Me.btn109.TabIndex = 8
        Me.btn109.TabStop = False
        Me.btn109.UseVisualStyleBackColor = False
        Me.btn109.Visible = False
        '
        'btn108
        '
        Me.btn108.BackColor = System.Drawing.Color.Transparent
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()

    End Sub


End Class
