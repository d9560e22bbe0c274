Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'btn62
        '
        Me.btn62.FlatAppearance.BorderSize = 0
        Me.btn62.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn62.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn62.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn62.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn62.ForeColor = System.Drawing.Color.Gray
        Me.btn62.Location = New System.Drawing.Point(6, 50)
        Me.btn62.Name = "btn62"
        Me.btn62.Size = New System.Drawing.Size(88, 26)
        Me.btn62.TabIndex = 1
        Me.btn62.TabStop = False
        Me.btn62.UseVisualStyleBackColor = False
        Me.btn62.Visible = False
        '
        'btn61
        '
        Me.btn61.BackColor = System.Drawing.Color.Transparent
        Me.btn61.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn61.FlatAppearance.BorderSize = 0
        Me.btn61.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn61.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn61.ForeColor = System.Drawing.Color.Gray
        Me.btn61.Location = New System.Drawing.Point(6, 18)
        Me.btn61.Name = "btn61"
        Me.btn61.Size = New System.Drawing.Size(88, 26)
        Me.btn61.TabIndex = 0
        Me.btn61.TabStop = False
        Me.btn61.UseVisualStyleBackColor = False
        Me.btn61.Visible = False
        '
        'grb6
        '
        Me.grb6.BackgroundImage = My.Resources.Resources._6_教育
        Me.grb6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb6.Controls.Add(Me.btn60)
        Me.grb6.Controls.Add(Me.btn59)
        Me.grb6.Controls.Add(Me.btn58)
        Me.grb6.Controls.Add(Me.btn57)
        Me.grb6.Controls.Add(Me.btn56)
        Me.grb6.Controls.Add(Me.btn55)
        Me.grb6.Controls.Add(Me.btn54)
        Me.grb6.Controls.Add(Me.btn53)
        Me.grb6.Controls.Add(Me.btn52)
        Me.grb6.Controls.Add(Me.btn51)
        Me.grb6.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grb6.Location = New System.Drawing.Point(542, 16)
        Me.grb6.Name = "grb6"
        Me.grb6.Size = New System.Drawing.Size(100, 342)
        Me.grb6.TabIndex = 32
        Me.grb6.TabStop = False
        Me.grb6.Text = "GroupBox12"
        '
        'btn60
        '
        Me.btn60.BackColor = System.Drawing.Color.Transparent
        Me.btn60.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn60.FlatAppearance.BorderSize = 0
        Me.btn60.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn60.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn60.ForeColor = System.Drawing.Color.Gray
        Me.btn60.Location = New System.Drawing.Point(6, 306)
        Me.btn60.Name = "btn60"
        Me.btn60.Size = New System.Drawing.Size(88, 26)
        Me.btn60.TabIndex = 9
        Me.btn60.TabStop = False
        Me.btn60.UseVisualStyleBackColor = False
        Me.btn60.Visible = False
        '
        'btn59
        '
        Me.btn59.BackColor = System.Drawing.Color.Transparent
        Me.btn59.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn59.FlatAppearance.BorderSize = 0
        Me.btn59.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn59.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn59.ForeColor = System.Drawing.Color.Gray
        Me.btn59.Location = New System.Drawing.Point(6, 274)
        Me.btn59.Name = "btn59"
        Me.btn59.Size = New System.Drawing.Size(88, 26)
        Me.btn59.TabIndex = 8
        Me.btn59.TabStop = False
        Me.btn59.UseVisualStyleBackColor = False
        Me.btn59.Visible = False
        '
        'btn58
        '
        Me.btn58.BackColor = System.Drawing.Color.Transparent
        Me.btn58.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn58.FlatAppearance.BorderSize = 0
        Me.btn58.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn58.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn58.ForeColor = System.Drawing.Color.Gray
        Me.btn58.Location = New System.Drawing.Point(6, 242)
        Me.btn58.Name = "btn58"
        Me.btn58.Size = New System.Drawing.Size(88, 26)
        Me.btn58.TabIndex = 7
        Me.btn58.TabStop = False
        Me.btn58.UseVisualStyleBackColor = False
        Me.btn58.Visible = False
        '
        'btn57
        '
        Me.btn57.BackColor = System.Drawing.Color.Transparent
        Me.btn57.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn57.FlatAppearance.BorderSize = 0
        Me.btn57.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn57.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn57.ForeColor = System.Drawing.Color.Gray
        Me.btn57.Location = New System.Drawing.Point(6, 210)
        Me.btn57.Name = "btn57"
        Me.btn57.Size = New System.Drawing.Size(88, 26)
        Me.btn57.TabIndex = 6
        Me.btn57.TabStop = False
        Me.btn57.UseVisualStyleBackColor = False
        Me.btn57.Visible = False
        '
        'btn56
        '
        Me.btn56.BackColor = System.Drawing.Color.Transparent
        Me.btn56.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn56.FlatAppearance.BorderSize = 0
        Me.btn56.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn56.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn56.ForeColor = System.Drawing.Color.Gray
        Me.btn56.Location = New System.Drawing.Point(6, 178)
        Me.btn56.Name = "btn56"
        Me.btn56.Size = New System.Drawing.Size(88, 26)
        Me.btn56.TabIndex = 5
        Me.btn56.TabStop = False
        Me.btn56.UseVisualStyleBackColor = False
        Me.btn56.Visible = False
        '
        'btn55
        '
        Me.btn55.BackColor = System.Drawing.Color.Transparent
        Me.btn55.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn55.FlatAppearance.BorderSize = 0
        Me.btn55.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn55.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn55.ForeColor = System.Drawing.Color.Gray
        Me.btn55.Location = New System.Drawing.Point(6, 146)
        Me.btn55.Name = "btn55"
        Me.btn55.Size = New System.Drawing.Size(88, 26)
        Me.btn55.TabIndex = 4
        Me.btn55.TabStop = False
        Me.btn55.UseVisualStyleBackColor = False
        Me.btn55.Visible = False
        '
        'btn54
        '
        Me.btn54.BackColor = System.Drawing.Color.Transparent
        Me.btn54.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn54.FlatAppearance.BorderSize = 0
        Me.btn54.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn54.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn54.ForeColor = System.Drawing.Color.Gray
        Me.btn54.Location = New System.Drawing.Point(6, 114)
        Me.btn54.Name = "btn54"
        Me.btn54.Size = New System.Drawing.Size(88, 26)
        Me.btn54.TabIndex = 3
        Me.btn54.TabStop = False
        Me.btn54.UseVisualStyleBackColor = False
        Me.btn54.Visible = False
        '
        'btn53
        '
        Me.btn53.BackColor = System.Drawing.Color.Transparent
        Me.btn53.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn53.FlatAppearance.BorderSize = 0
        Me.btn53.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn53.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn53.ForeColor = System.Drawing.Color.Gray
        Me.btn53.Location = New System.Drawing.Point(6, 82)
        Me.btn53.Name = "btn53"
        Me.btn53.Size = New System.Drawing.Size(88, 26)
        Me.btn53.TabIndex = 2
        Me.btn53.TabStop = False
        Me.btn53.UseVisualStyleBackColor = False
        Me.btn53.Visible = False
        '
        'btn52
        '
        Me.btn52.BackColor = System.Drawing.Color.Transparent
        Me.btn52.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn52.FlatAppearance.BorderSize = 0
        Me.btn52.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn52.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn52.ForeColor = System.Drawing.Color.Gray
        Me.btn52.Location = New System.Drawing.Point(6, 50)
        Me.btn52.Name = "btn52"
        Me.btn52.Size = New System.Drawing.Size(88, 26)
        Me.btn52.TabIndex = 1
        Me.btn52.TabStop = False
        Me.btn52.UseVisualStyleBackColor = False
        Me.btn52.Visible = False
        '
        'btn51
        '
        Me.btn51.BackColor = System.Drawing.Color.Transparent
        Me.btn51.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn51.FlatAppearance.BorderSize = 0
        Me.btn51.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn51.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn51.ForeColor = System.Drawing.Color.Gray
        Me.btn51.Location = New System.Drawing.Point(6, 18)
        Me.btn51.Name = "btn51"
        Me.btn51.Size = New System.Drawing.Size(88, 26)
        Me.btn51.TabIndex = 0
        Me.btn51.TabStop = False
        Me.btn51.UseVisualStyleBackColor = False
        Me.btn51.Visible = False
        '
        'grb5
        '
        Me.grb5.BackgroundImage = My.Resources.Resources._5_医療2
        Me.grb5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb5.Controls.Add(Me.btn50)
        Me.grb5.Controls.Add(Me.btn49)
        Me.grb5.Controls.Add(Me.btn48)
        Me.grb5.Controls.Add(Me.btn47)
        Me.grb5.Controls.Add(Me.btn46)
        Me.grb5.Controls.Add(Me.btn45)
        Me.grb5.Controls.Add(Me.btn44)
        Me.grb5.Controls.Add(Me.btn43)
        Me.grb5.Controls.Add(Me.btn42)
        Me.grb5.Controls.Add(Me.btn41)
        Me.grb5.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grb5.Location = New System.Drawing.Point(436, 16)
        Me.grb5.Name = "grb5"
        Me.grb5.Size = New System.Drawing.Size(100, 342)
        Me.grb5.TabIndex = 31
        Me.grb5.TabStop = False
        Me.grb5.Text = "GroupBox10"
        '
        'btn50
        '
        Me.btn50.BackColor = System.Drawing.Color.Transparent
        Me.btn50.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn50.FlatAppearance.BorderSize = 0
        Me.btn50.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn50.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn50.ForeColor = System.Drawing.Color.Gray
        Me.btn50.Location = New System.Drawing.Point(6, 306)
        Me.btn50.Name = "btn50"
        Me.btn50.Size = New System.Drawing.Size(88, 26)
        Me.btn50.TabIndex = 9
        Me.btn50.TabStop = False
        Me.btn50.UseVisualStyleBackColor = False
        Me.btn50.Visible = False
        '
        'btn49
        '
        Me.btn49.BackColor = System.Drawing.Color.Transparent
        Me.btn49.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn49.FlatAppearance.BorderSize = 0
        Me.btn49.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn49.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn49.ForeColor = System.Drawing.Color.Gray
        Me.btn49.Location = New System.Drawing.Point(6, 274)
        Me.btn49.Name = "btn49"
        Me.btn49.Size = New System.Drawing.Size(88, 26)
        Me.btn49.TabIndex = 8
        Me.btn49.TabStop = False
        Me.btn49.UseVisualStyleBackColor = False
        Me.btn49.Visible = False
        '
        'btn48
        '
        Me.btn48.BackColor = System.Drawing.Color.Transparent
        Me.btn48.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn48.FlatAppearance.BorderSize = 0
        Me.btn48.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn48.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn48.ForeColor = System.Drawing.Color.Gray
        Me.btn48.Location = New System.Drawing.Point(6, 242)
        Me.btn48.Name = "btn48"
        Me.btn48.Size = New System.Drawing.Size(88, 26)
        Me.btn48.TabIndex = 7
        Me.btn48.TabStop = False
        Me.btn48.UseVisualStyleBackColor = False
        Me.btn48.Visible = False
        '
        'btn47
        '
        Me.btn47.BackColor = System.Drawing.Color.Transparent
        Me.btn47.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn47.FlatAppearance.BorderSize = 0
        Me.btn47.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn47.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn47.ForeColor = System.Drawing.Color.Gray
        Me.btn47.Location = New System.Drawing.Point(6, 210)
        Me.btn47.Name = "btn47"
        Me.btn47.Size = New System.Drawing.Size(88, 26)
        Me.btn47.TabIndex = 6
        Me.btn47.TabStop = False
        Me.btn47.UseVisualStyleBackColor = False
        Me.btn47.Visible = False
        '
        'btn46
        '
        Me.btn46.BackColor = System.Drawing.Color.Transparent
        Me.btn46.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn46.FlatAppearance.BorderSize = 0
        Me.btn46.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn46.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn46.ForeColor = System.Drawing.Color.Gray
        Me.btn46.Location = New System.Drawing.Point(6, 178)
        Me.btn46.Name = "btn46"
        Me.btn46.Size = New System.Drawing.Size(88, 26)
        Me.btn46.TabIndex = 5
        Me.btn46.TabStop = False
        Me.btn46.UseVisualStyleBackColor = False
        Me.btn46.Visible = False
        '
        'btn45
        '
        Me.btn45.BackColor = System.Drawing.Color.Transparent
        Me.btn45.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn45.FlatAppearance.BorderSize = 0
        Me.btn45.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn45.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn45.ForeColor = System.Drawing.Color.Gray
        Me.btn45.Location = New System.Drawing.Point(6, 146)
        Me.btn45.Name = "btn45"
        Me.btn45.Size = New System.Drawing.Size(88, 26)
        Me.btn45.TabIndex = 4
        Me.btn45.TabStop = False
        Me.btn45.UseVisualStyleBackColor = False
        Me.btn45.Visible = False
        '
        'btn44
        '
        Me.btn44.BackColor = System.Drawing.Color.Transparent
        Me.btn44.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn44.FlatAppearance.BorderSize = 0
        Me.btn44.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn44.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn44.ForeColor = System.Drawing.Color.Gray
        Me.btn44.Location = New System.Drawing.Point(6, 114)
        Me.btn44.Name = "btn44"
        Me.btn44.Size = New System.Drawing.Size(88, 26)
        Me.btn44.TabIndex = 3
        Me.btn44.TabStop = False
        Me.btn44.UseVisualStyleBackColor = False
        Me.btn44.Visible = False
        '
        'btn43
        '
        Me.btn43.BackColor = System.Drawing.Color.Transparent
        Me.btn43.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn43.FlatAppearance.BorderSize = 0
        Me.btn43.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn43.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn43.ForeColor = System.Drawing.Color.Gray
        Me.btn43.Location = New System.Drawing.Point(6, 82)
        Me.btn43.Name = "btn43"
        Me.btn43.Size = New System.Drawing.Size(88, 26)
        Me.btn43.TabIndex = 2
        Me.btn43.TabStop = False
        Me.btn43.UseVisualStyleBackColor = False
        Me.btn43.Visible = False
        '
        'btn42
        '
        Me.btn42.BackColor = System.Drawing.Color.Transparent
        Me.btn42.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn42.FlatAppearance.BorderSize = 0
        Me.btn42.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn42.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn42.ForeColor = System.Drawing.Color.Gray
        Me.btn42.Location = New System.Drawing.Point(6, 50)
        Me.btn42.Name = "btn42"
        Me.btn42.Size = New System.Drawing.Size(88, 26)
        Me.btn42.TabIndex = 1
        Me.btn42.TabStop = False
        Me.btn42.UseVisualStyleBackColor = False
        Me.btn42.Visible = False
        '
        'btn41
        '
        Me.btn41.BackColor = System.Drawing.Color.Transparent
        Me.btn41.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn41.FlatAppearance.BorderSize = 0
        Me.btn41.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn41.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn41.ForeColor = System.Drawing.Color.Gray
        Me.btn41.Location = New System.Drawing.Point(6, 18)
        Me.btn41.Name = "btn41"
        Me.btn41.Size = New System.Drawing.Size(88, 26)
        Me.btn41.TabIndex = 0
        Me.btn41.TabStop = False
        Me.btn41.UseVisualStyleBackColor = False
        Me.btn41.Visible = False
        '
        'grb4
        '
        Me.grb4.BackgroundImage = My.Resources.Resources._4_衣服
        Me.grb4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb4.Controls.Add(Me.btn40)
        Me.grb4.Controls.Add(Me.btn39)
        Me.grb4.Controls.Add(Me.btn38)
        Me.grb4.Controls.Add(Me.btn37)
        Me.grb4.Controls.Add(Me.btn36)
        Me.grb4.Controls.Add(Me.btn35)
        Me.grb4.Controls.Add(Me.btn34)
        Me.grb4.Controls.Add(Me.btn33)
        Me.grb4.Controls.Add(Me.btn32)
        Me.grb4.Controls.Add(Me.btn31)
        Me.grb4.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grb4.Location = New System.Drawing.Point(330, 16)
        Me.grb4.Name = "grb4"
        Me.grb4.Size = New System.Drawing.Size(100, 342)
        Me.grb4.TabIndex = 30
        Me.grb4.TabStop = False
        Me.grb4.Text = "GroupBox8"
        '
        'btn40
        '
        Me.btn40.BackColor = System.Drawing.Color.Transparent
        Me.btn40.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn40.FlatAppearance.BorderSize = 0
        Me.btn40.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn40.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn40.ForeColor = System.Drawing.Color.Gray
        Me.btn40.Location = New System.Drawing.Point(6, 306)
        Me.btn40.Name = "btn40"
        Me.btn40.Size = New System.Drawing.Size(88, 26)
        Me.btn40.TabIndex = 9
        Me.btn40.TabStop = False
        Me.btn40.UseVisualStyleBackColor = False
        Me.btn40.Visible = False
        '
        'btn39
        '
        Me.btn39.BackColor = System.Drawing.Color.Transparent
        Me.btn39.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn39.FlatAppearance.BorderSize = 0
        Me.btn39.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn39.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn39.ForeColor = System.Drawing.Color.Gray
        Me.btn39.Location = New System.Drawing.Point(6, 274)
        Me.btn39.Name = "btn39"
        Me.btn39.Size = New System.Drawing.Size(88, 26)
        Me.btn39.TabIndex = 8
        Me.btn39.TabStop = False
        Me.btn39.UseVisualStyleBackColor = False
        Me.btn39.Visible = False
        '
        'btn38
        '
        Me.btn38.BackColor = System.Drawing.Color.Transparent
        Me.btn38.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn38.FlatAppearance.BorderSize = 0
        Me.btn38.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn38.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn38.ForeColor = System.Drawing.Color.Gray
        Me.btn38.Location = New System.Drawing.Point(6, 242)
        Me.btn38.Name = "btn38"
        Me.btn38.Size = New System.Drawing.Size(88, 26)
        Me.btn38.TabIndex = 7
        Me.btn38.TabStop = False
        Me.btn38.UseVisualStyleBackColor = False
        Me.btn38.Visible = False
        '
        'btn37
        '
        Me.btn37.BackColor = System.Drawing.Color.Transparent
        Me.btn37.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn37.FlatAppearance.BorderSize = 0
        Me.btn37.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn37.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn37.ForeColor = System.Drawing.Color.Gray
        Me.btn37.Location = New System.Drawing.Point(6, 210)
        Me.btn37.Name = "btn37"
        Me.btn37.Size = New System.Drawing.Size(88, 26)
        Me.btn37.TabIndex = 6
        Me.btn37.TabStop = False
        Me.btn37.UseVisualStyleBackColor = False
        Me.btn37.Visible = False
        '
        'btn36
        '
        Me.btn36.BackColor = System.Drawing.Color.Transparent
        Me.btn36.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn36.FlatAppearance.BorderSize = 0
        Me.btn36.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn36.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn36.ForeColor = System.Drawing.Color.Gray
        Me.btn36.Location = New System.Drawing.Point(6, 178)
        Me.btn36.Name = "btn36"
        Me.btn36.Size = New System.Drawing.Size(88, 26)
        Me.btn36.TabIndex = 5
        Me.btn36.TabStop = False
        Me.btn36.UseVisualStyleBackColor = False
        Me.btn36.Visible = False
        '
        'btn35
        '
        Me.btn35.BackColor = System.Drawing.Color.Transparent
        Me.btn35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn35.FlatAppearance.BorderSize = 0
        Me.btn35.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn35.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn35.ForeColor = System.Drawing.Color.Gray
        Me.btn35.Location = New System.Drawing.Point(6, 146)
        Me.btn35.Name = "btn35"
        Me.btn35.Size = New System.Drawing.Size(88, 26)
        Me.btn35.TabIndex = 4
        Me.btn35.TabStop = False
        Me.btn35.UseVisualStyleBackColor = False
        Me.btn35.Visible = False
        '
        'btn34
        '
        Me.btn34.BackColor = System.Drawing.Color.Transparent
        Me.btn34.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn34.FlatAppearance.BorderSize = 0
        Me.btn34.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn34.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn34.ForeColor = System.Drawing.Color.Gray
        Me.btn34.Location = New System.Drawing.Point(6, 114)
        Me.btn34.Name = "btn34"
        Me.btn34.Size = New System.Drawing.Size(88, 26)
        Me.btn34.TabIndex = 3
        Me.btn34.TabStop = False
        Me.btn34.UseVisualStyleBackColor = False
        Me.btn34.Visible = False
        '
        'btn33
        '
        Me.btn33.BackColor = System.Drawing.Color.Transparent
        Me.btn33.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn33.FlatAppearance.BorderSize = 0
        Me.btn33.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn33.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn33.ForeColor = System.Drawing.Color.Gray
        Me.btn33.Location = New System.Drawing.Point(6, 82)
        Me.btn33.Name = "btn33"
        Me.btn33.Size = New System.Drawing.Size(88, 26)
        Me.btn33.TabIndex = 2
        Me.btn33.TabStop = False
        Me.btn33.UseVisualStyleBackColor = False
        Me.btn33.Visible = False
        '
        'btn32
        '
        Me.btn32.BackColor = System.Drawing.Color.Transparent
        Me.btn32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn32.FlatAppearance.BorderSize = 0
        Me.btn32.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn32.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn32.ForeColor = System.Drawing.Color.Gray
        Me.btn32.Location = New System.Drawing.Point(6, 50)
        Me.btn32.Name = "btn32"
        Me.btn32.Size = New System.Drawing.Size(88, 26)
        Me.btn32.TabIndex = 1
        Me.btn32.TabStop = False
        Me.btn32.UseVisualStyleBackColor = False
        Me.btn32.Visible = False
        '
        'btn31
        '
        Me.btn31.BackColor = System.Drawing.Color.Transparent
        Me.btn31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn31.FlatAppearance.BorderSize = 0
        Me.btn31.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn31.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn31.ForeColor = System.Drawing.Color.Gray
        Me.btn31.Location = New System.Drawing.Point(6, 18)
        Me.btn31.Name = "btn31"
        Me.btn31.Size = New System.Drawing.Size(88, 26)
        Me.btn31.TabIndex = 0
        Me.btn31.TabStop = False
        Me.btn31.UseVisualStyleBackColor = False
        Me.btn31.Visible = False
        '
        'grb3
        '
        Me.grb3.BackgroundImage = My.Resources.Resources._3_光熱
        Me.grb3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb3.Controls.Add(Me.btn30)
        Me.grb3.Controls.Add(Me.btn29)
        Me.grb3.Controls.Add(Me.btn28)
        Me.grb3.Controls.Add(Me.btn27)
        Me.grb3.Controls.Add(Me.btn26)
        Me.grb3.Controls.Add(Me.btn25)
        Me.grb3.Controls.Add(Me.btn24)
        Me.grb3.Controls.Add(Me.btn23)
        Me.grb3.Controls.Add(Me.btn22)
        Me.grb3.Controls.Add(Me.btn21)
        Me.grb3.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grb3.Location = New System.Drawing.Point(224, 16)
        Me.grb3.Name = "grb3"
        Me.grb3.Size = New System.Drawing.Size(100, 342)
        Me.grb3.TabIndex = 28
        Me.grb3.TabStop = False
        Me.grb3.Text = "GroupBox6"
        '
        'btn30
        '
        Me.btn30.BackColor = System.Drawing.Color.Transparent
        Me.btn30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn30.FlatAppearance.BorderSize = 0
        Me.btn30.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn30.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn30.ForeColor = System.Drawing.Color.Gray
        Me.btn30.Location = New System.Drawing.Point(6, 306)
        Me.btn30.Name = "btn30"
        Me.btn30.Size = New System.Drawing.Size(88, 26)
        Me.btn30.TabIndex = 9
        Me.btn30.TabStop = False
        Me.btn30.UseVisualStyleBackColor = False
        Me.btn30.Visible = False
        '
        'btn29
        '
        Me.btn29.BackColor = System.Drawing.Color.Transparent
        Me.btn29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn29.FlatAppearance.BorderSize = 0
        Me.btn29.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn29.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn29.ForeColor = System.Drawing.Color.Gray
        Me.btn29.Location = New System.Drawing.Point(6, 274)
        Me.btn29.Name = "btn29"
        Me.btn29.Size = New System.Drawing.Size(88, 26)
        Me.btn29.TabIndex = 8
        Me.btn29.TabStop = False
        Me.btn29.UseVisualStyleBackColor = False
        Me.btn29.Visible = False
        '
        'btn28
        '
        Me.btn28.BackColor = System.Drawing.Color.Transparent
        Me.btn28.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn28.FlatAppearance.BorderSize = 0
        Me.btn28.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn28.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn28.ForeColor = System.Drawing.Color.Gray
        Me.btn28.Location = New System.Drawing.Point(6, 242)
        Me.btn28.Name = "btn28"
        Me.btn28.Size = New System.Drawing.Size(88, 26)
        Me.btn28.TabIndex = 7
        Me.btn28.TabStop = False
        Me.btn28.UseVisualStyleBackColor = False
        Me.btn28.Visible = False
        '
        'btn27
        '
        Me.btn27.BackColor = System.Drawing.Color.Transparent
        Me.btn27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn27.FlatAppearance.BorderSize = 0
        Me.btn27.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn27.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn27.ForeColor = System.Drawing.Color.Gray
        Me.btn27.Location = New System.Drawing.Point(6, 210)
        Me.btn27.Name = "btn27"
        Me.btn27.Size = New System.Drawing.Size(88, 26)
        Me.btn27.TabIndex = 6
        Me.btn27.TabStop = False
        Me.btn27.UseVisualStyleBackColor = False
        Me.btn27.Visible = False
        '
        'btn26
        '
        Me.btn26.BackColor = System.Drawing.Color.Transparent
        Me.btn26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn26.FlatAppearance.BorderSize = 0
        Me.btn26.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn26.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn26.ForeColor = System.Drawing.Color.Gray
        Me.btn26.Location = New System.Drawing.Point(6, 178)
        Me.btn26.Name = "btn26"
        Me.btn26.Size = New System.Drawing.Size(88, 26)
        Me.btn26.TabIndex = 5
        Me.btn26.TabStop = False
        Me.btn26.UseVisualStyleBackColor = False
        Me.btn26.Visible = False
        '
        'btn25
        '
        Me.btn25.BackColor = System.Drawing.Color.Transparent
        Me.btn25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn25.FlatAppearance.BorderSize = 0
        Me.btn25.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn25.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn25.ForeColor = System.Drawing.Color.Gray
        Me.btn25.Location = New System.Drawing.Point(6, 146)
        Me.btn25.Name = "btn25"
        Me.btn25.Size = New System.Drawing.Size(88, 26)
        Me.btn25.TabIndex = 4
        Me.btn25.TabStop = False
        Me.btn25.UseVisualStyleBackColor = False
        Me.btn25.Visible = False
        '
        'btn24
        '
        Me.btn24.BackColor = System.Drawing.Color.Transparent
        Me.btn24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn24.FlatAppearance.BorderSize = 0
        Me.btn24.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn24.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn24.ForeColor = System.Drawing.Color.Gray
        Me.btn24.Location = New System.Drawing.Point(6, 114)
        Me.btn24.Name = "btn24"
        Me.btn24.Size = New System.Drawing.Size(88, 26)
        Me.btn24.TabIndex = 3
        Me.btn24.TabStop = False
        Me.btn24.UseVisualStyleBackColor = False
        Me.btn24.Visible = False
        '
        'btn23
        '
        Me.btn23.BackColor = System.Drawing.Color.Transparent
        Me.btn23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn23.FlatAppearance.BorderSize = 0
        Me.btn23.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn23.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn23.ForeColor = System.Drawing.Color.Gray
        Me.btn23.Location = New System.Drawing.Point(6, 82)
        Me.btn23.Name = "btn23"
        Me.btn23.Size = New System.Drawing.Size(88, 26)
        Me.btn23.TabIndex = 2
        Me.btn23.TabStop = False
        Me.btn23.UseVisualStyleBackColor = False
        Me.btn23.Visible = False
        '
        'btn22
        '
        Me.btn22.BackColor = System.Drawing.Color.Transparent
        Me.btn22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn22.FlatAppearance.BorderSize = 0
        Me.btn22.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn22.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn22.ForeColor = System.Drawing.Color.Gray
        Me.btn22.Location = New System.Drawing.Point(6, 50)
        Me.btn22.Name = "btn22"
        Me.btn22.Size = New System.Drawing.Size(88, 26)
        Me.btn22.TabIndex = 1
        Me.btn22.TabStop = False
        Me.btn22.UseVisualStyleBackColor = False
        Me.btn22.Visible = False
        '
        'btn21
        '
        Me.btn21.BackColor = System.Drawing.Color.Transparent
        Me.btn21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn21.FlatAppearance.BorderSize = 0
        Me.btn21.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn21.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn21.ForeColor = System.Drawing.Color.Gray
        Me.btn21.Location = New System.Drawing.Point(6, 18)
        Me.btn21.Name = "btn21"
        Me.btn21.Size = New System.Drawing.Size(88, 26)
        Me.btn21.TabIndex = 0
        Me.btn21.TabStop = False
        Me.btn21.UseVisualStyleBackColor = False
        Me.btn21.Visible = False
        '
        'grb2
        '
        Me.grb2.BackgroundImage = My.Resources.Resources._2＿家財
        Me.grb2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb2.Controls.Add(Me.btn20)
        Me.grb2.Controls.Add(Me.btn19)
        Me.grb2.Controls.Add(Me.btn18)
        Me.grb2.Controls.Add(Me.btn17)
        Me.grb2.Controls.Add(Me.btn16)
        Me.grb2.Controls.Add(Me.btn15)
        Me.grb2.Controls.Add(Me.btn14)
        Me.grb2.Controls.Add(Me.btn13)
        Me.grb2.Controls.Add(Me.btn12)
        Me.grb2.Controls.Add(Me.btn11)
        Me.grb2.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grb2.Location = New System.Drawing.Point(118, 16)
        Me.grb2.Name = "grb2"
        Me.grb2.Size = New System.Drawing.Size(100, 342)
        Me.grb2.TabIndex = 29
        Me.grb2.TabStop = False
        Me.grb2.Text = "GroupBox4"
        '
        'btn20
        '
        Me.btn20.BackColor = System.Drawing.Color.Transparent
        Me.btn20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn20.FlatAppearance.BorderSize = 0
        Me.btn20.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn20.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn20.ForeColor = System.Drawing.Color.Gray
        Me.btn20.Location = New System.Drawing.Point(6, 306)
        Me.btn20.Name = "btn20"
        Me.btn20.Size = New System.Drawing.Size(88, 26)
        Me.btn20.TabIndex = 9
        Me.btn20.TabStop = False
        Me.btn20.UseVisualStyleBackColor = False
        Me.btn20.Visible = False
        '
        'btn19
        '
        Me.btn19.BackColor = System.Drawing.Color.Transparent
        Me.btn19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn19.FlatAppearance.BorderSize = 0
        Me.btn19.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn19.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn19.ForeColor = System.Drawing.Color.Gray
        Me.btn19.Location = New System.Drawing.Point(6, 274)
        Me.btn19.Name = "btn19"
        Me.btn19.Size = New System.Drawing.Size(88, 26)
        Me.btn19.TabIndex = 8
        Me.btn19.TabStop = False
        Me.btn19.UseVisualStyleBackColor = False
        Me.btn19.Visible = False
        '
        'btn18
        '
        Me.btn18.BackColor = System.Drawing.Color.Transparent
        Me.btn18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn18.FlatAppearance.BorderSize = 0
        Me.btn18.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn18.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn18.ForeColor = System.Drawing.Color.Gray
        Me.btn18.Location = New System.Drawing.Point(6, 242)
        Me.btn18.Name = "btn18"
        Me.btn18.Size = New System.Drawing.Size(88, 26)
        Me.btn18.TabIndex = 7
        Me.btn18.TabStop = False
        Me.btn18.UseVisualStyleBackColor = False
        Me.btn18.Visible = False
        '
        'btn17
        '
        Me.btn17.BackColor = System.Drawing.Color.Transparent
        Me.btn17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn17.FlatAppearance.BorderSize = 0
        End Sub

End Class
