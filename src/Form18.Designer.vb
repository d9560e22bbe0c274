<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form18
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.cboBank = New System.Windows.Forms.ComboBox()
        Me.lblBankName = New System.Windows.Forms.Label()
        Me.txtBankName = New System.Windows.Forms.TextBox()
        Me.dtpMonth = New System.Windows.Forms.DateTimePicker()
        Me.lblZandaka = New System.Windows.Forms.Label()
        Me.txtZandaka = New System.Windows.Forms.TextBox()
        Me.lblHikidashi = New System.Windows.Forms.Label()
        Me.txtHikidashi = New System.Windows.Forms.TextBox()
        Me.lblAzukeire = New System.Windows.Forms.Label()
        Me.txtAzukeire = New System.Windows.Forms.TextBox()
        Me.dgvTsucho = New System.Windows.Forms.DataGridView()
        Me.dgvHikiotoshi = New System.Windows.Forms.DataGridView()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.colName = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colMeisai = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colKingaku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvTsucho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvHikiotoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 36.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(34, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "通帳入力"
        '
        'cboBank
        '
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBank.Location = New System.Drawing.Point(40, 100)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(220, 32)
        Me.cboBank.TabIndex = 1
        '
        'lblBankName
        '
        Me.lblBankName.AutoSize = True
        Me.lblBankName.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBankName.Location = New System.Drawing.Point(280, 105)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.TabIndex = 2
        Me.lblBankName.Text = "銀行名"
        '
        'txtBankName
        '
        Me.txtBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBankName.Location = New System.Drawing.Point(370, 100)
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Size = New System.Drawing.Size(220, 31)
        Me.txtBankName.TabIndex = 3
        '
        'dtpMonth
        '
        Me.dtpMonth.CustomFormat = "yyyy年M月"
        Me.dtpMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMonth.Location = New System.Drawing.Point(620, 100)
        Me.dtpMonth.Name = "dtpMonth"
        Me.dtpMonth.ShowUpDown = True
        Me.dtpMonth.Size = New System.Drawing.Size(220, 31)
        Me.dtpMonth.TabIndex = 4
        '
        'lblZandaka
        '
        Me.lblZandaka.AutoSize = True
        Me.lblZandaka.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZandaka.Location = New System.Drawing.Point(880, 105)
        Me.lblZandaka.Name = "lblZandaka"
        Me.lblZandaka.TabIndex = 5
        Me.lblZandaka.Text = "残高"
        '
        'txtZandaka
        '
        Me.txtZandaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZandaka.Location = New System.Drawing.Point(980, 100)
        Me.txtZandaka.Name = "txtZandaka"
        Me.txtZandaka.Size = New System.Drawing.Size(220, 31)
        Me.txtZandaka.TabIndex = 6
        Me.txtZandaka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHikidashi
        '
        Me.lblHikidashi.AutoSize = True
        Me.lblHikidashi.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikidashi.Location = New System.Drawing.Point(880, 155)
        Me.lblHikidashi.Name = "lblHikidashi"
        Me.lblHikidashi.TabIndex = 7
        Me.lblHikidashi.Text = "引出"
        '
        'txtHikidashi
        '
        Me.txtHikidashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikidashi.Location = New System.Drawing.Point(980, 150)
        Me.txtHikidashi.Name = "txtHikidashi"
        Me.txtHikidashi.Size = New System.Drawing.Size(220, 31)
        Me.txtHikidashi.TabIndex = 8
        Me.txtHikidashi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAzukeire
        '
        Me.lblAzukeire.AutoSize = True
        Me.lblAzukeire.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAzukeire.Location = New System.Drawing.Point(880, 205)
        Me.lblAzukeire.Name = "lblAzukeire"
        Me.lblAzukeire.TabIndex = 9
        Me.lblAzukeire.Text = "預入"
        '
        'txtAzukeire
        '
        Me.txtAzukeire.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAzukeire.Location = New System.Drawing.Point(980, 200)
        Me.txtAzukeire.Name = "txtAzukeire"
        Me.txtAzukeire.Size = New System.Drawing.Size(220, 31)
        Me.txtAzukeire.TabIndex = 10
        Me.txtAzukeire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvTsucho
        '
        Me.dgvTsucho.AllowUserToAddRows = False
        Me.dgvTsucho.AllowUserToDeleteRows = False
        Me.dgvTsucho.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvTsucho.BackgroundColor = System.Drawing.Color.White
        Me.dgvTsucho.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgvTsucho.Location = New System.Drawing.Point(880, 260)
        Me.dgvTsucho.Name = "dgvTsucho"
        Me.dgvTsucho.ReadOnly = True
        Me.dgvTsucho.RowHeadersVisible = False
        Me.dgvTsucho.Size = New System.Drawing.Size(370, 420)
        Me.dgvTsucho.TabIndex = 11
        '
        'dgvHikiotoshi
        '
        Me.dgvHikiotoshi.BackgroundColor = System.Drawing.Color.White
        Me.dgvHikiotoshi.ColumnHeadersHeight = 30
        Me.dgvHikiotoshi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName, Me.colMeisai, Me.colDay, Me.colKingaku})
        Me.dgvHikiotoshi.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgvHikiotoshi.Location = New System.Drawing.Point(40, 160)
        Me.dgvHikiotoshi.Name = "dgvHikiotoshi"
        Me.dgvHikiotoshi.RowTemplate.Height = 30
        Me.dgvHikiotoshi.Size = New System.Drawing.Size(800, 520)
        Me.dgvHikiotoshi.TabIndex = 12
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(1041, 13)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 30)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "登録"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(1147, 13)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(102, 30)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'colName
        '
        Me.colName.HeaderText = "支出名"
        Me.colName.Name = "colName"
        Me.colName.Width = 180
        '
        'colMeisai
        '
        Me.colMeisai.HeaderText = "支出明細名"
        Me.colMeisai.Name = "colMeisai"
        Me.colMeisai.Width = 180
        '
        'colDay
        '
        Me.colDay.HeaderText = "日"
        Me.colDay.Name = "colDay"
        Me.colDay.Width = 80
        '
        'colKingaku
        '
        Me.colKingaku.HeaderText = "引落金額"
        Me.colKingaku.Name = "colKingaku"
        Me.colKingaku.Width = 150
        '
        'Form18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1264, 763)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.cboBank)
        Me.Controls.Add(Me.lblBankName)
        Me.Controls.Add(Me.txtBankName)
        Me.Controls.Add(Me.dtpMonth)
        Me.Controls.Add(Me.lblZandaka)
        Me.Controls.Add(Me.txtZandaka)
        Me.Controls.Add(Me.lblHikidashi)
        Me.Controls.Add(Me.txtHikidashi)
        Me.Controls.Add(Me.lblAzukeire)
        Me.Controls.Add(Me.txtAzukeire)
        Me.Controls.Add(Me.dgvTsucho)
        Me.Controls.Add(Me.dgvHikiotoshi)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form18"
        CType(Me.dgvTsucho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvHikiotoshi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents cboBank As System.Windows.Forms.ComboBox
    Friend WithEvents lblBankName As System.Windows.Forms.Label
    Friend WithEvents txtBankName As System.Windows.Forms.TextBox
    Friend WithEvents dtpMonth As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblZandaka As System.Windows.Forms.Label
    Friend WithEvents txtZandaka As System.Windows.Forms.TextBox
    Friend WithEvents lblHikidashi As System.Windows.Forms.Label
    Friend WithEvents txtHikidashi As System.Windows.Forms.TextBox
    Friend WithEvents lblAzukeire As System.Windows.Forms.Label
    Friend WithEvents txtAzukeire As System.Windows.Forms.TextBox
    Friend WithEvents dgvTsucho As System.Windows.Forms.DataGridView
    Friend WithEvents dgvHikiotoshi As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents colName As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colMeisai As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colKingaku As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
