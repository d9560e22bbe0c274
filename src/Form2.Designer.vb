<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.dgvShishutsu = New System.Windows.Forms.DataGridView()
        Me.colName = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colMeisai = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colKingaku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMemo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblHikidashi = New System.Windows.Forms.Label()
        Me.txtHikidashi = New System.Windows.Forms.TextBox()
        Me.lblAzukeire = New System.Windows.Forms.Label()
        Me.txtAzukeire = New System.Windows.Forms.TextBox()
        Me.lblZandaka = New System.Windows.Forms.Label()
        Me.txtZandaka = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.dgvShishutsu, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTitle.Text = "現金入力"
        '
        'dtpDate
        '
        Me.dtpDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpDate.Location = New System.Drawing.Point(400, 35)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(300, 35)
        Me.dtpDate.TabIndex = 1
        '
        'dgvShishutsu
        '
        Me.dgvShishutsu.BackgroundColor = System.Drawing.Color.White
        Me.dgvShishutsu.ColumnHeadersHeight = 30
        Me.dgvShishutsu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName, Me.colMeisai, Me.colKingaku, Me.colMemo})
        Me.dgvShishutsu.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgvShishutsu.Location = New System.Drawing.Point(40, 100)
        Me.dgvShishutsu.Name = "dgvShishutsu"
        Me.dgvShishutsu.RowTemplate.Height = 30
        Me.dgvShishutsu.Size = New System.Drawing.Size(800, 580)
        Me.dgvShishutsu.TabIndex = 2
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
        'colKingaku
        '
        Me.colKingaku.HeaderText = "支出金額"
        Me.colKingaku.Name = "colKingaku"
        Me.colKingaku.Width = 150
        '
        'colMemo
        '
        Me.colMemo.HeaderText = "メモ"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.Width = 230
        '
        'lblHikidashi
        '
        Me.lblHikidashi.AutoSize = True
        Me.lblHikidashi.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikidashi.Location = New System.Drawing.Point(880, 130)
        Me.lblHikidashi.Name = "lblHikidashi"
        Me.lblHikidashi.TabIndex = 3
        Me.lblHikidashi.Text = "引出"
        '
        'txtHikidashi
        '
        Me.txtHikidashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikidashi.Location = New System.Drawing.Point(980, 125)
        Me.txtHikidashi.Name = "txtHikidashi"
        Me.txtHikidashi.Size = New System.Drawing.Size(220, 31)
        Me.txtHikidashi.TabIndex = 4
        Me.txtHikidashi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAzukeire
        '
        Me.lblAzukeire.AutoSize = True
        Me.lblAzukeire.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAzukeire.Location = New System.Drawing.Point(880, 190)
        Me.lblAzukeire.Name = "lblAzukeire"
        Me.lblAzukeire.TabIndex = 5
        Me.lblAzukeire.Text = "預入"
        '
        'txtAzukeire
        '
        Me.txtAzukeire.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAzukeire.Location = New System.Drawing.Point(980, 185)
        Me.txtAzukeire.Name = "txtAzukeire"
        Me.txtAzukeire.Size = New System.Drawing.Size(220, 31)
        Me.txtAzukeire.TabIndex = 6
        Me.txtAzukeire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZandaka
        '
        Me.lblZandaka.AutoSize = True
        Me.lblZandaka.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZandaka.Location = New System.Drawing.Point(880, 250)
        Me.lblZandaka.Name = "lblZandaka"
        Me.lblZandaka.TabIndex = 7
        Me.lblZandaka.Text = "残高"
        '
        'txtZandaka
        '
        Me.txtZandaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZandaka.Location = New System.Drawing.Point(980, 245)
        Me.txtZandaka.Name = "txtZandaka"
        Me.txtZandaka.Size = New System.Drawing.Size(220, 31)
        Me.txtZandaka.TabIndex = 8
        Me.txtZandaka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(1041, 13)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 30)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "登録"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(1147, 13)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(102, 30)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1264, 763)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.dgvShishutsu)
        Me.Controls.Add(Me.lblHikidashi)
        Me.Controls.Add(Me.txtHikidashi)
        Me.Controls.Add(Me.lblAzukeire)
        Me.Controls.Add(Me.txtAzukeire)
        Me.Controls.Add(Me.lblZandaka)
        Me.Controls.Add(Me.txtZandaka)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2"
        CType(Me.dgvShishutsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvShishutsu As System.Windows.Forms.DataGridView
    Friend WithEvents colName As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colMeisai As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colKingaku As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMemo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblHikidashi As System.Windows.Forms.Label
    Friend WithEvents txtHikidashi As System.Windows.Forms.TextBox
    Friend WithEvents lblAzukeire As System.Windows.Forms.Label
    Friend WithEvents txtAzukeire As System.Windows.Forms.TextBox
    Friend WithEvents lblZandaka As System.Windows.Forms.Label
    Friend WithEvents txtZandaka As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
