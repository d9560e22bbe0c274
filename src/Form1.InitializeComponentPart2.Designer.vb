Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナー を使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        'btn108
        '
        btn108.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn108.FlatAppearance.BorderSize = 0
        btn108.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn108.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn108.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn108.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn108.ForeColor = System.Drawing.Color.Gray
        btn108.Location = New System.Drawing.Point(6, 242)
        btn108.Name = "btn108"
        btn108.Size = New System.Drawing.Size(88, 26)
        btn108.TabIndex = 7
        btn108.TabStop = False
        btn108.UseVisualStyleBackColor = False
        btn108.Visible = False
        '
        'btn107
        '
        btn107.BackColor = System.Drawing.Color.Transparent
        btn107.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn107.FlatAppearance.BorderSize = 0
        btn107.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn107.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn107.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn107.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn107.ForeColor = System.Drawing.Color.Gray
        btn107.Location = New System.Drawing.Point(6, 210)
        btn107.Name = "btn107"
        btn107.Size = New System.Drawing.Size(88, 26)
        btn107.TabIndex = 6
        btn107.TabStop = False
        btn107.UseVisualStyleBackColor = False
        btn107.Visible = False
        '
        'btn106
        '
        btn106.BackColor = System.Drawing.Color.Transparent
        btn106.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn106.FlatAppearance.BorderSize = 0
        btn106.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn106.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn106.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn106.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn106.ForeColor = System.Drawing.Color.Gray
        btn106.Location = New System.Drawing.Point(6, 178)
        btn106.Name = "btn106"
        btn106.Size = New System.Drawing.Size(88, 26)
        btn106.TabIndex = 5
        btn106.TabStop = False
        btn106.UseVisualStyleBackColor = False
        btn106.Visible = False
        '
        'btn105
        '
        btn105.BackColor = System.Drawing.Color.Transparent
        btn105.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn105.FlatAppearance.BorderSize = 0
        btn105.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn105.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn105.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn105.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn105.ForeColor = System.Drawing.Color.Gray
        btn105.Location = New System.Drawing.Point(6, 146)
        btn105.Name = "btn105"
        btn105.Size = New System.Drawing.Size(88, 26)
        btn105.TabIndex = 4
        btn105.TabStop = False
        btn105.UseVisualStyleBackColor = False
        btn105.Visible = False
        '
        'btn104
        '
        btn104.BackColor = System.Drawing.Color.Transparent
        btn104.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn104.FlatAppearance.BorderSize = 0
        btn104.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn104.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn104.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn104.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn104.ForeColor = System.Drawing.Color.Gray
        btn104.Location = New System.Drawing.Point(6, 114)
        btn104.Name = "btn104"
        btn104.Size = New System.Drawing.Size(88, 26)
        btn104.TabIndex = 3
        btn104.TabStop = False
        btn104.UseVisualStyleBackColor = False
        btn104.Visible = False
        '
        'btn103
        '
        btn103.BackColor = System.Drawing.Color.Transparent
        btn103.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn103.FlatAppearance.BorderSize = 0
        btn103.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn103.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn103.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn103.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn103.ForeColor = System.Drawing.Color.Gray
        btn103.Location = New System.Drawing.Point(6, 82)
        btn103.Name = "btn103"
        btn103.Size = New System.Drawing.Size(88, 26)
        btn103.TabIndex = 2
        btn103.TabStop = False
        btn103.UseVisualStyleBackColor = False
        btn103.Visible = False
        '
        'btn102
        '
        btn102.BackColor = System.Drawing.Color.Transparent
        btn102.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn102.FlatAppearance.BorderSize = 0
        btn102.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn102.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn102.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn102.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn102.ForeColor = System.Drawing.Color.Gray
        btn102.Location = New System.Drawing.Point(6, 50)
        btn102.Name = "btn102"
        btn102.Size = New System.Drawing.Size(88, 26)
        btn102.TabIndex = 1
        btn102.TabStop = False
        btn102.UseVisualStyleBackColor = False
        btn102.Visible = False
        '
        'btn101
        '
        btn101.BackColor = System.Drawing.Color.Transparent
        btn101.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn101.FlatAppearance.BorderSize = 0
        btn101.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn101.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn101.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn101.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn101.ForeColor = System.Drawing.Color.Gray
        btn101.Location = New System.Drawing.Point(6, 18)
        btn101.Name = "btn101"
        btn101.Size = New System.Drawing.Size(88, 26)
        btn101.TabIndex = 0
        btn101.TabStop = False
        btn101.UseVisualStyleBackColor = False
        btn101.Visible = False
        '
        'grb10
        '
        grb10.BackgroundImage = My.Resources.Resources._10_保険
        grb10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        grb10.Controls.Add(btn100)
        grb10.Controls.Add(btn99)
        grb10.Controls.Add(btn98)
        grb10.Controls.Add(btn97)
        grb10.Controls.Add(btn96)
        grb10.Controls.Add(btn95)
        grb10.Controls.Add(btn94)
        grb10.Controls.Add(btn93)
        grb10.Controls.Add(btn92)
        grb10.Controls.Add(btn91)
        grb10.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        grb10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        grb10.Location = New System.Drawing.Point(330, 364)
        grb10.Name = "grb10"
        grb10.Size = New System.Drawing.Size(100, 342)
        grb10.TabIndex = 36
        grb10.TabStop = False
        grb10.Text = "GroupBox7"
        '
        'btn100
        '
        btn100.BackColor = System.Drawing.Color.Transparent
        btn100.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn100.FlatAppearance.BorderSize = 0
        btn100.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn100.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn100.ForeColor = System.Drawing.Color.Gray
        btn100.Location = New System.Drawing.Point(6, 306)
        btn100.Name = "btn100"
        btn100.Size = New System.Drawing.Size(88, 26)
        btn100.TabIndex = 9
        btn100.TabStop = False
        btn100.UseVisualStyleBackColor = False
        btn100.Visible = False
        '
        'btn99
        '
        btn99.BackColor = System.Drawing.Color.Transparent
        btn99.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn99.FlatAppearance.BorderSize = 0
        btn99.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn99.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn99.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn99.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn99.ForeColor = System.Drawing.Color.Gray
        btn99.Location = New System.Drawing.Point(6, 274)
        btn99.Name = "btn99"
        btn99.Size = New System.Drawing.Size(88, 26)
        btn99.TabIndex = 8
        btn99.TabStop = False
        btn99.UseVisualStyleBackColor = False
        btn99.Visible = False
        '
        'btn98
        '
        btn98.BackColor = System.Drawing.Color.Transparent
        btn98.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn98.FlatAppearance.BorderSize = 0
        btn98.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn98.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn98.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn98.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn98.ForeColor = System.Drawing.Color.Gray
        btn98.Location = New System.Drawing.Point(6, 242)
        btn98.Name = "btn98"
        btn98.Size = New System.Drawing.Size(88, 26)
        btn98.TabIndex = 7
        btn98.TabStop = False
        btn98.UseVisualStyleBackColor = False
        btn98.Visible = False
        '
        'btn97
        '
        btn97.BackColor = System.Drawing.Color.Transparent
        btn97.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn97.FlatAppearance.BorderSize = 0
        btn97.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn97.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn97.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn97.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn97.ForeColor = System.Drawing.Color.Gray
        btn97.Location = New System.Drawing.Point(6, 210)
        btn97.Name = "btn97"
        btn97.Size = New System.Drawing.Size(88, 26)
        btn97.TabIndex = 6
        btn97.TabStop = False
        btn97.UseVisualStyleBackColor = False
        btn97.Visible = False
        '
        'btn96
        '
        btn96.BackColor = System.Drawing.Color.Transparent
        btn96.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn96.FlatAppearance.BorderSize = 0
        btn96.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn96.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn96.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn96.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn96.ForeColor = System.Drawing.Color.Gray
        btn96.Location = New System.Drawing.Point(6, 178)
        btn96.Name = "btn96"
        btn96.Size = New System.Drawing.Size(88, 26)
        btn96.TabIndex = 5
        btn96.TabStop = False
        btn96.UseVisualStyleBackColor = False
        btn96.Visible = False
        '
        'btn95
        '
        btn95.BackColor = System.Drawing.Color.Transparent
        btn95.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn95.FlatAppearance.BorderSize = 0
        btn95.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn95.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn95.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn95.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn95.ForeColor = System.Drawing.Color.Gray
        btn95.Location = New System.Drawing.Point(6, 146)
        btn95.Name = "btn95"
        btn95.Size = New System.Drawing.Size(88, 26)
        btn95.TabIndex = 4
        btn95.TabStop = False
        btn95.UseVisualStyleBackColor = False
        btn95.Visible = False
        '
        'btn94
        '
        btn94.BackColor = System.Drawing.Color.Transparent
        btn94.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn94.FlatAppearance.BorderSize = 0
        btn94.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn94.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn94.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn94.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn94.ForeColor = System.Drawing.Color.Gray
        btn94.Location = New System.Drawing.Point(6, 114)
        btn94.Name = "btn94"
        btn94.Size = New System.Drawing.Size(88, 26)
        btn94.TabIndex = 3
        btn94.TabStop = False
        btn94.UseVisualStyleBackColor = False
        btn94.Visible = False
        '
        'btn93
        '
        btn93.BackColor = System.Drawing.Color.Transparent
        btn93.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn93.FlatAppearance.BorderSize = 0
        btn93.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn93.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn93.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn93.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn93.ForeColor = System.Drawing.Color.Gray
        btn93.Location = New System.Drawing.Point(6, 82)
        btn93.Name = "btn93"
        btn93.Size = New System.Drawing.Size(88, 26)
        btn93.TabIndex = 2
        btn93.TabStop = False
        btn93.UseVisualStyleBackColor = False
        btn93.Visible = False
        '
        'btn92
        '
        btn92.BackColor = System.Drawing.Color.Transparent
        btn92.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn92.FlatAppearance.BorderSize = 0
        btn92.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn92.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn92.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn92.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn92.ForeColor = System.Drawing.Color.Gray
        btn92.Location = New System.Drawing.Point(6, 50)
        btn92.Name = "btn92"
        btn92.Size = New System.Drawing.Size(88, 26)
        btn92.TabIndex = 1
        btn92.TabStop = False
        btn92.UseVisualStyleBackColor = False
        btn92.Visible = False
        '
        'btn91
        '
        btn91.BackColor = System.Drawing.Color.Transparent
        btn91.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn91.FlatAppearance.BorderSize = 0
        btn91.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn91.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn91.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn91.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn91.ForeColor = System.Drawing.Color.Gray
        btn91.Location = New System.Drawing.Point(6, 18)
        btn91.Name = "btn91"
        btn91.Size = New System.Drawing.Size(88, 26)
        btn91.TabIndex = 0
        btn91.TabStop = False
        btn91.UseVisualStyleBackColor = False
        btn91.Visible = False
        '
        'grb9
        '
        grb9.BackgroundImage = My.Resources.Resources._９_交通
        grb9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        grb9.Controls.Add(btn90)
        grb9.Controls.Add(btn89)
        grb9.Controls.Add(btn88)
        grb9.Controls.Add(btn87)
        grb9.Controls.Add(btn86)
        grb9.Controls.Add(btn85)
        grb9.Controls.Add(btn84)
        grb9.Controls.Add(btn83)
        grb9.Controls.Add(btn82)
        grb9.Controls.Add(btn81)
        grb9.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        grb9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        grb9.Location = New System.Drawing.Point(224, 364)
        grb9.Name = "grb9"
        grb9.Size = New System.Drawing.Size(100, 342)
        grb9.TabIndex = 34
        grb9.TabStop = False
        grb9.Text = "GroupBox5"
        '
        'btn90
        '
        btn90.BackColor = System.Drawing.Color.Transparent
        btn90.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn90.FlatAppearance.BorderSize = 0
        btn90.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn90.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn90.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn90.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn90.ForeColor = System.Drawing.Color.Gray
        btn90.Location = New System.Drawing.Point(6, 306)
        btn90.Name = "btn90"
        btn90.Size = New System.Drawing.Size(88, 26)
        btn90.TabIndex = 9
        btn90.TabStop = False
        btn90.UseVisualStyleBackColor = False
        btn90.Visible = False
        '
        'btn89
        '
        btn89.BackColor = System.Drawing.Color.Transparent
        btn89.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn89.FlatAppearance.BorderSize = 0
        btn89.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn89.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn89.ForeColor = System.Drawing.Color.Gray
        btn89.Location = New System.Drawing.Point(6, 274)
        btn89.Name = "btn89"
        btn89.Size = New System.Drawing.Size(88, 26)
        btn89.TabIndex = 8
        btn89.TabStop = False
        btn89.UseVisualStyleBackColor = False
        btn89.Visible = False
        '
        'btn88
        '
        btn88.BackColor = System.Drawing.Color.Transparent
        btn88.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn88.FlatAppearance.BorderSize = 0
        btn88.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn88.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn88.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn88.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn88.ForeColor = System.Drawing.Color.Gray
        btn88.Location = New System.Drawing.Point(6, 242)
        btn88.Name = "btn88"
        btn88.Size = New System.Drawing.Size(88, 26)
        btn88.TabIndex = 7
        btn88.TabStop = False
        btn88.UseVisualStyleBackColor = False
        btn88.Visible = False
        '
        'btn87
        '
        btn87.BackColor = System.Drawing.Color.Transparent
        btn87.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn87.FlatAppearance.BorderSize = 0
        btn87.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn87.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn87.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn87.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn87.ForeColor = System.Drawing.Color.Gray
        btn87.Location = New System.Drawing.Point(6, 210)
        btn87.Name = "btn87"
        btn87.Size = New System.Drawing.Size(88, 26)
        btn87.TabIndex = 6
        btn87.TabStop = False
        btn87.UseVisualStyleBackColor = False
        btn87.Visible = False
        '
        'btn86
        '
        btn86.BackColor = System.Drawing.Color.Transparent
        btn86.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn86.FlatAppearance.BorderSize = 0
        btn86.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn86.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn86.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn86.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn86.ForeColor = System.Drawing.Color.Gray
        btn86.Location = New System.Drawing.Point(6, 178)
        btn86.Name = "btn86"
        btn86.Size = New System.Drawing.Size(88, 26)
        btn86.TabIndex = 5
        btn86.TabStop = False
        btn86.UseVisualStyleBackColor = False
        btn86.Visible = False
        '
        'btn85
        '
        btn85.BackColor = System.Drawing.Color.Transparent
        btn85.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn85.FlatAppearance.BorderSize = 0
        btn85.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn85.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn85.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn85.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn85.ForeColor = System.Drawing.Color.Gray
        btn85.Location = New System.Drawing.Point(6, 146)
        btn85.Name = "btn85"
        btn85.Size = New System.Drawing.Size(88, 26)
        btn85.TabIndex = 4
        btn85.TabStop = False
        btn85.UseVisualStyleBackColor = False
        btn85.Visible = False
        '
        'btn84
        '
        btn84.BackColor = System.Drawing.Color.Transparent
        btn84.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn84.FlatAppearance.BorderSize = 0
        btn84.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn84.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn84.ForeColor = System.Drawing.Color.Gray
        btn84.Location = New System.Drawing.Point(6, 114)
        btn84.Name = "btn84"
        btn84.Size = New System.Drawing.Size(88, 26)
        btn84.TabIndex = 3
        btn84.TabStop = False
        btn84.UseVisualStyleBackColor = False
        btn84.Visible = False
        '
        'btn83
        '
        btn83.BackColor = System.Drawing.Color.Transparent
        btn83.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn83.FlatAppearance.BorderSize = 0
        btn83.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn83.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn83.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn83.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn83.ForeColor = System.Drawing.Color.Gray
        btn83.Location = New System.Drawing.Point(6, 82)
        btn83.Name = "btn83"
        btn83.Size = New System.Drawing.Size(88, 26)
        btn83.TabIndex = 2
        btn83.TabStop = False
        btn83.UseVisualStyleBackColor = False
        btn83.Visible = False
        '
        'btn82
        '
        btn82.BackColor = System.Drawing.Color.Transparent
        btn82.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn82.FlatAppearance.BorderSize = 0
        btn82.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn82.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn82.ForeColor = System.Drawing.Color.Gray
        btn82.Location = New System.Drawing.Point(6, 50)
        btn82.Name = "btn82"
        btn82.Size = New System.Drawing.Size(88, 26)
        btn82.TabIndex = 1
        btn82.TabStop = False
        btn82.UseVisualStyleBackColor = False
        btn82.Visible = False
        '
        'btn81
        '
        btn81.BackColor = System.Drawing.Color.Transparent
        btn81.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn81.FlatAppearance.BorderSize = 0
        btn81.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn81.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn81.ForeColor = System.Drawing.Color.Gray
        btn81.Location = New System.Drawing.Point(6, 18)
        btn81.Name = "btn81"
        btn81.Size = New System.Drawing.Size(88, 26)
        btn81.TabIndex = 0
        btn81.TabStop = False
        btn81.UseVisualStyleBackColor = False
        btn81.Visible = False
        '
        'grb8
        '
        grb8.BackgroundImage = My.Resources.Resources._8_交際
        grb8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        grb8.Controls.Add(btn80)
        grb8.Controls.Add(btn79)
        grb8.Controls.Add(btn78)
        grb8.Controls.Add(btn77)
        grb8.Controls.Add(btn76)
        grb8.Controls.Add(btn75)
        grb8.Controls.Add(btn74)
        grb8.Controls.Add(btn73)
        grb8.Controls.Add(btn72)
        grb8.Controls.Add(btn71)
        grb8.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        grb8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        grb8.Location = New System.Drawing.Point(118, 364)
        grb8.Name = "grb8"
        grb8.Size = New System.Drawing.Size(100, 342)
        grb8.TabIndex = 35
        grb8.TabStop = False
        grb8.Text = "GroupBox3"
        '
        'btn80
        '
        btn80.BackColor = System.Drawing.Color.Transparent
        btn80.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn80.FlatAppearance.BorderSize = 0
        btn80.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn80.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn80.ForeColor = System.Drawing.Color.Gray
        btn80.Location = New System.Drawing.Point(6, 306)
        btn80.Name = "btn80"
        btn80.Size = New System.Drawing.Size(88, 26)
        btn80.TabIndex = 9
        btn80.TabStop = False
        btn80.UseVisualStyleBackColor = False
        btn80.Visible = False
        '
        'btn79
        '
        btn79.BackColor = System.Drawing.Color.Transparent
        btn79.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn79.FlatAppearance.BorderSize = 0
        btn79.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn79.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn79.ForeColor = System.Drawing.Color.Gray
        btn79.Location = New System.Drawing.Point(6, 274)
        btn79.Name = "btn79"
        btn79.Size = New System.Drawing.Size(88, 26)
        btn79.TabIndex = 8
        btn79.TabStop = False
        btn79.UseVisualStyleBackColor = False
        btn79.Visible = False
        '
        'btn78
        '
        btn78.BackColor = System.Drawing.Color.Transparent
        btn78.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn78.FlatAppearance.BorderSize = 0
        btn78.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn78.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn78.ForeColor = System.Drawing.Color.Gray
        btn78.Location = New System.Drawing.Point(6, 242)
        btn78.Name = "btn78"
        btn78.Size = New System.Drawing.Size(88, 26)
        btn78.TabIndex = 7
        btn78.TabStop = False
        btn78.UseVisualStyleBackColor = False
        btn78.Visible = False
        '
        'btn77
        '
        btn77.BackColor = System.Drawing.Color.Transparent
        btn77.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn77.FlatAppearance.BorderSize = 0
        btn77.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn77.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn77.ForeColor = System.Drawing.Color.Gray
        btn77.Location = New System.Drawing.Point(6, 210)
        btn77.Name = "btn77"
        btn77.Size = New System.Drawing.Size(88, 26)
        btn77.TabIndex = 6
        btn77.TabStop = False
        btn77.UseVisualStyleBackColor = False
        btn77.Visible = False
        '
        'btn76
        '
        btn76.BackColor = System.Drawing.Color.Transparent
        btn76.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn76.FlatAppearance.BorderSize = 0
        btn76.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn76.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn76.ForeColor = System.Drawing.Color.Gray
        btn76.Location = New System.Drawing.Point(6, 178)
        btn76.Name = "btn76"
        btn76.Size = New System.Drawing.Size(88, 26)
        btn76.TabIndex = 5
        btn76.TabStop = False
        btn76.UseVisualStyleBackColor = False
        btn76.Visible = False
        '
        'btn75
        '
        btn75.BackColor = System.Drawing.Color.Transparent
        btn75.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn75.FlatAppearance.BorderSize = 0
        btn75.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn75.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn75.ForeColor = System.Drawing.Color.Gray
        btn75.Location = New System.Drawing.Point(6, 146)
        btn75.Name = "btn75"
        btn75.Size = New System.Drawing.Size(88, 26)
        btn75.TabIndex = 4
        btn75.TabStop = False
        btn75.UseVisualStyleBackColor = False
        btn75.Visible = False
        '
        'btn74
        '
        btn74.BackColor = System.Drawing.Color.Transparent
        btn74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        btn74.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn74.FlatAppearance.BorderSize = 0
        btn74.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn74.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn74.ForeColor = System.Drawing.Color.Gray
        btn74.Location = New System.Drawing.Point(6, 114)
        btn74.Name = "btn74"
        btn74.Size = New System.Drawing.Size(88, 26)
        btn74.TabIndex = 3
        btn74.TabStop = False
        btn74.UseVisualStyleBackColor = False
        btn74.Visible = False
        '
        'btn73
        '
        btn73.BackColor = System.Drawing.Color.Transparent
        btn73.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn73.FlatAppearance.BorderSize = 0
        btn73.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn73.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn73.ForeColor = System.Drawing.Color.Gray
        btn73.Location = New System.Drawing.Point(6, 82)
        btn73.Name = "btn73"
        btn73.Size = New System.Drawing.Size(88, 26)
        btn73.TabIndex = 2
        btn73.TabStop = False
        btn73.UseVisualStyleBackColor = False
        btn73.Visible = False
        '
        'btn72
        '
        btn72.BackColor = System.Drawing.Color.Transparent
        btn72.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn72.FlatAppearance.BorderSize = 0
        btn72.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn72.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn72.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn72.ForeColor = System.Drawing.Color.Gray
        btn72.Location = New System.Drawing.Point(6, 50)
        btn72.Name = "btn72"
        btn72.Size = New System.Drawing.Size(88, 26)
        btn72.TabIndex = 1
        btn72.TabStop = False
        btn72.UseVisualStyleBackColor = False
        btn72.Visible = False
        '
        'btn71
        '
        btn71.BackColor = System.Drawing.Color.Transparent
        btn71.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn71.FlatAppearance.BorderSize = 0
        btn71.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn71.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn71.ForeColor = System.Drawing.Color.Gray
        btn71.Location = New System.Drawing.Point(6, 18)
        btn71.Name = "btn71"
        btn71.Size = New System.Drawing.Size(88, 26)
        btn71.TabIndex = 0
        btn71.TabStop = False
        btn71.UseVisualStyleBackColor = False
        btn71.Visible = False
        '
        'grb7
        '
        grb7.BackgroundImage = My.Resources.Resources._7_教養娯楽
        grb7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        grb7.Controls.Add(btn70)
        grb7.Controls.Add(btn69)
        grb7.Controls.Add(btn68)
        grb7.Controls.Add(btn67)
        grb7.Controls.Add(btn66)
        grb7.Controls.Add(btn65)
        grb7.Controls.Add(btn64)
        grb7.Controls.Add(btn63)
        grb7.Controls.Add(btn62)
        grb7.Controls.Add(btn61)
        grb7.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        grb7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        grb7.Location = New System.Drawing.Point(12, 364)
        grb7.Name = "grb7"
        grb7.Size = New System.Drawing.Size(100, 342)
        grb7.TabIndex = 33
        grb7.TabStop = False
        grb7.Text = "GroupBox2"
        '
        'btn70
        '
        btn70.BackColor = System.Drawing.Color.Transparent
        btn70.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn70.FlatAppearance.BorderSize = 0
        btn70.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn70.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn70.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn70.ForeColor = System.Drawing.Color.Gray
        btn70.Location = New System.Drawing.Point(6, 306)
        btn70.Name = "btn70"
        btn70.Size = New System.Drawing.Size(88, 26)
        btn70.TabIndex = 9
        btn70.TabStop = False
        btn70.UseVisualStyleBackColor = False
        btn70.Visible = False
        '
        'btn69
        '
        btn69.BackColor = System.Drawing.Color.Transparent
        btn69.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn69.FlatAppearance.BorderSize = 0
        btn69.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn69.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn69.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn69.ForeColor = System.Drawing.Color.Gray
        btn69.Location = New System.Drawing.Point(6, 274)
        btn69.Name = "btn69"
        btn69.Size = New System.Drawing.Size(88, 26)
        btn69.TabIndex = 8
        btn69.TabStop = False
        btn69.UseVisualStyleBackColor = False
        btn69.Visible = False
        '
        'btn68
        '
        btn68.BackColor = System.Drawing.Color.Transparent
        btn68.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn68.FlatAppearance.BorderSize = 0
        btn68.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn68.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn68.ForeColor = System.Drawing.Color.Gray
        btn68.Location = New System.Drawing.Point(6, 242)
        btn68.Name = "btn68"
        btn68.Size = New System.Drawing.Size(88, 26)
        btn68.TabIndex = 7
        btn68.TabStop = False
        btn68.UseVisualStyleBackColor = False
        btn68.Visible = False
        '
        'btn67
        '
        btn67.BackColor = System.Drawing.Color.Transparent
        btn67.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn67.FlatAppearance.BorderSize = 0
        btn67.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn67.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn67.ForeColor = System.Drawing.Color.Gray
        btn67.Location = New System.Drawing.Point(6, 210)
        btn67.Name = "btn67"
        btn67.Size = New System.Drawing.Size(88, 26)
        btn67.TabIndex = 6
        btn67.TabStop = False
        btn67.UseVisualStyleBackColor = False
        btn67.Visible = False
        '
        'btn66
        '
        btn66.BackColor = System.Drawing.Color.Transparent
        btn66.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn66.FlatAppearance.BorderSize = 0
        btn66.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn66.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn66.ForeColor = System.Drawing.Color.Gray
        btn66.Location = New System.Drawing.Point(6, 178)
        btn66.Name = "btn66"
        btn66.Size = New System.Drawing.Size(88, 26)
        btn66.TabIndex = 5
        btn66.TabStop = False
        btn66.UseVisualStyleBackColor = False
        btn66.Visible = False
        '
        'btn65
        '
        btn65.BackColor = System.Drawing.Color.Transparent
        btn65.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn65.FlatAppearance.BorderSize = 0
        btn65.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn65.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn65.ForeColor = System.Drawing.Color.Gray
        btn65.Location = New System.Drawing.Point(6, 146)
        btn65.Name = "btn65"
        btn65.Size = New System.Drawing.Size(88, 26)
        btn65.TabIndex = 4
        btn65.TabStop = False
        btn65.UseVisualStyleBackColor = False
        btn65.Visible = False
        '
        'btn64
        '
        btn64.BackColor = System.Drawing.Color.Transparent
        btn64.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn64.FlatAppearance.BorderSize = 0
        btn64.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn64.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn64.ForeColor = System.Drawing.Color.Gray
        btn64.Location = New System.Drawing.Point(6, 114)
        btn64.Name = "btn64"
        btn64.Size = New System.Drawing.Size(88, 26)
        btn64.TabIndex = 3
        btn64.TabStop = False
        btn64.UseVisualStyleBackColor = False
        btn64.Visible = False
        '
        'btn63
        '
        btn63.BackColor = System.Drawing.Color.Transparent
        btn63.FlatAppearance.BorderColor = System.Drawing.Color.White
        btn63.FlatAppearance.BorderSize = 0
        btn63.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        btn63.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        btn63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        btn63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btn63.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btn63.ForeColor = System.Drawing.Color.Gray
        btn63.Location = New System.Drawing.Point(6, 82)
        btn63.Name = "btn63"
        btn63.Size = New System.Drawing.Size(88, 26)
        btn63.TabIndex = 2
        btn63.TabStop = False
        btn63.UseVisualStyleBackColor = False
        btn63.Visible = False
        '
        'btn62
        '
        btn62.BackColor = System.Drawing.Color.Transparent
        btn62.FlatAppearance.BorderColor = System.Drawing.Color.White
    End Sub

End Class
