Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'btn17
        '
        Me.btn17.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn17.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn17.ForeColor = System.Drawing.Color.Gray
        Me.btn17.Location = New System.Drawing.Point(6, 210)
        Me.btn17.Name = "btn17"
        Me.btn17.Size = New System.Drawing.Size(88, 26)
        Me.btn17.TabIndex = 6
        Me.btn17.TabStop = False
        Me.btn17.UseVisualStyleBackColor = False
        Me.btn17.Visible = False
        '
        'btn16
        '
        Me.btn16.BackColor = System.Drawing.Color.Transparent
        Me.btn16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn16.FlatAppearance.BorderSize = 0
        Me.btn16.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn16.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn16.ForeColor = System.Drawing.Color.Gray
        Me.btn16.Location = New System.Drawing.Point(6, 178)
        Me.btn16.Name = "btn16"
        Me.btn16.Size = New System.Drawing.Size(88, 26)
        Me.btn16.TabIndex = 5
        Me.btn16.TabStop = False
        Me.btn16.UseVisualStyleBackColor = False
        Me.btn16.Visible = False
        '
        'btn15
        '
        Me.btn15.BackColor = System.Drawing.Color.Transparent
        Me.btn15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn15.FlatAppearance.BorderSize = 0
        Me.btn15.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn15.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn15.ForeColor = System.Drawing.Color.Gray
        Me.btn15.Location = New System.Drawing.Point(6, 146)
        Me.btn15.Name = "btn15"
        Me.btn15.Size = New System.Drawing.Size(88, 26)
        Me.btn15.TabIndex = 4
        Me.btn15.TabStop = False
        Me.btn15.UseVisualStyleBackColor = False
        Me.btn15.Visible = False
        '
        'btn14
        '
        Me.btn14.BackColor = System.Drawing.Color.Transparent
        Me.btn14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn14.FlatAppearance.BorderSize = 0
        Me.btn14.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn14.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn14.ForeColor = System.Drawing.Color.Gray
        Me.btn14.Location = New System.Drawing.Point(6, 114)
        Me.btn14.Name = "btn14"
        Me.btn14.Size = New System.Drawing.Size(88, 26)
        Me.btn14.TabIndex = 3
        Me.btn14.TabStop = False
        Me.btn14.UseVisualStyleBackColor = False
        Me.btn14.Visible = False
        '
        'btn13
        '
        Me.btn13.BackColor = System.Drawing.Color.Transparent
        Me.btn13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn13.FlatAppearance.BorderSize = 0
        Me.btn13.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn13.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn13.ForeColor = System.Drawing.Color.Gray
        Me.btn13.Location = New System.Drawing.Point(6, 82)
        Me.btn13.Name = "btn13"
        Me.btn13.Size = New System.Drawing.Size(88, 26)
        Me.btn13.TabIndex = 2
        Me.btn13.TabStop = False
        Me.btn13.UseVisualStyleBackColor = False
        Me.btn13.Visible = False
        '
        'btn12
        '
        Me.btn12.BackColor = System.Drawing.Color.Transparent
        Me.btn12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn12.FlatAppearance.BorderSize = 0
        Me.btn12.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn12.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12.ForeColor = System.Drawing.Color.Gray
        Me.btn12.Location = New System.Drawing.Point(6, 50)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(88, 26)
        Me.btn12.TabIndex = 1
        Me.btn12.TabStop = False
        Me.btn12.UseVisualStyleBackColor = False
        Me.btn12.Visible = False
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.Color.Transparent
        Me.btn11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn11.FlatAppearance.BorderSize = 0
        Me.btn11.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn11.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11.ForeColor = System.Drawing.Color.Gray
        Me.btn11.Location = New System.Drawing.Point(6, 18)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(88, 26)
        Me.btn11.TabIndex = 0
        Me.btn11.TabStop = False
        Me.btn11.UseVisualStyleBackColor = False
        Me.btn11.Visible = False
        '
        'grb1
        '
        Me.grb1.BackgroundImage = My.Resources.Resources._1_食費
        Me.grb1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.grb1.Controls.Add(Me.btn10)
        Me.grb1.Controls.Add(Me.btn9)
        Me.grb1.Controls.Add(Me.btn8)
        Me.grb1.Controls.Add(Me.btn7)
        Me.grb1.Controls.Add(Me.btn6)
        Me.grb1.Controls.Add(Me.btn5)
        Me.grb1.Controls.Add(Me.btn4)
        Me.grb1.Controls.Add(Me.btn3)
        Me.grb1.Controls.Add(Me.btn2)
        Me.grb1.Controls.Add(Me.btn1)
        Me.grb1.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grb1.Location = New System.Drawing.Point(12, 16)
        Me.grb1.Name = "grb1"
        Me.grb1.Size = New System.Drawing.Size(100, 342)
        Me.grb1.TabIndex = 27
        Me.grb1.TabStop = False
        Me.grb1.Text = "GroupBox1"
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.Color.Transparent
        Me.btn10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn10.FlatAppearance.BorderSize = 0
        Me.btn10.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn10.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10.ForeColor = System.Drawing.Color.Gray
        Me.btn10.Location = New System.Drawing.Point(6, 306)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(88, 26)
        Me.btn10.TabIndex = 9
        Me.btn10.TabStop = False
        Me.btn10.UseVisualStyleBackColor = False
        Me.btn10.Visible = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.Color.Transparent
        Me.btn9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn9.FlatAppearance.BorderSize = 0
        Me.btn9.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn9.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn9.ForeColor = System.Drawing.Color.Gray
        Me.btn9.Location = New System.Drawing.Point(6, 274)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(88, 26)
        Me.btn9.TabIndex = 8
        Me.btn9.TabStop = False
        Me.btn9.UseVisualStyleBackColor = False
        Me.btn9.Visible = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.Color.Transparent
        Me.btn8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn8.FlatAppearance.BorderSize = 0
        Me.btn8.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn8.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn8.ForeColor = System.Drawing.Color.Gray
        Me.btn8.Location = New System.Drawing.Point(6, 242)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(88, 26)
        Me.btn8.TabIndex = 7
        Me.btn8.TabStop = False
        Me.btn8.UseVisualStyleBackColor = False
        Me.btn8.Visible = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.Color.Transparent
        Me.btn7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn7.FlatAppearance.BorderSize = 0
        Me.btn7.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn7.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn7.ForeColor = System.Drawing.Color.Gray
        Me.btn7.Location = New System.Drawing.Point(6, 210)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(88, 26)
        Me.btn7.TabIndex = 6
        Me.btn7.TabStop = False
        Me.btn7.UseVisualStyleBackColor = False
        Me.btn7.Visible = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.Color.Transparent
        Me.btn6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn6.FlatAppearance.BorderSize = 0
        Me.btn6.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn6.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn6.ForeColor = System.Drawing.Color.Gray
        Me.btn6.Location = New System.Drawing.Point(6, 178)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(88, 26)
        Me.btn6.TabIndex = 5
        Me.btn6.TabStop = False
        Me.btn6.UseVisualStyleBackColor = False
        Me.btn6.Visible = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.Transparent
        Me.btn5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn5.FlatAppearance.BorderSize = 0
        Me.btn5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn5.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn5.ForeColor = System.Drawing.Color.Gray
        Me.btn5.Location = New System.Drawing.Point(6, 146)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(88, 26)
        Me.btn5.TabIndex = 4
        Me.btn5.TabStop = False
        Me.btn5.UseVisualStyleBackColor = False
        Me.btn5.Visible = False
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.Transparent
        Me.btn4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn4.FlatAppearance.BorderSize = 0
        Me.btn4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn4.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn4.ForeColor = System.Drawing.Color.Gray
        Me.btn4.Location = New System.Drawing.Point(6, 114)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(88, 26)
        Me.btn4.TabIndex = 3
        Me.btn4.TabStop = False
        Me.btn4.UseVisualStyleBackColor = False
        Me.btn4.Visible = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.Transparent
        Me.btn3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn3.FlatAppearance.BorderSize = 0
        Me.btn3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn3.ForeColor = System.Drawing.Color.Gray
        Me.btn3.Location = New System.Drawing.Point(6, 82)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(88, 26)
        Me.btn3.TabIndex = 2
        Me.btn3.TabStop = False
        Me.btn3.UseVisualStyleBackColor = False
        Me.btn3.Visible = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.Transparent
        Me.btn2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn2.FlatAppearance.BorderSize = 0
        Me.btn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.Gray
        Me.btn2.Location = New System.Drawing.Point(6, 50)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(88, 26)
        Me.btn2.TabIndex = 1
        Me.btn2.TabStop = False
        Me.btn2.UseVisualStyleBackColor = False
        Me.btn2.Visible = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.Transparent
        Me.btn1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn1.FlatAppearance.BorderSize = 0
        Me.btn1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.Gray
        Me.btn1.Location = New System.Drawing.Point(6, 18)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(88, 26)
        Me.btn1.TabIndex = 0
        Me.btn1.TabStop = False
        Me.btn1.UseVisualStyleBackColor = False
        Me.btn1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1139, 24)
        Me.MenuStrip1.TabIndex = 145
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'btnItem
        '
        Me.btnItem.Location = New System.Drawing.Point(225, 119)
        Me.btnItem.Name = "btnItem"
        Me.btnItem.Size = New System.Drawing.Size(106, 24)
        Me.btnItem.TabIndex = 146
        Me.btnItem.Text = "表示項目の編集"
        Me.btnItem.UseVisualStyleBackColor = True
        Me.btnItem.Visible = False
        '
        'pnlItem
        '
        Me.pnlItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlItem.Controls.Add(Me.Label2)
        Me.pnlItem.Controls.Add(Me.btnCancel)
        Me.pnlItem.Controls.Add(Me.lblItem8)
        Me.pnlItem.Controls.Add(Me.lblItem7)
        Me.pnlItem.Controls.Add(Me.lblItem6)
        Me.pnlItem.Controls.Add(Me.btnItemDelete)
        Me.pnlItem.Controls.Add(Me.btnItemClose)
        Me.pnlItem.Controls.Add(Me.lblItem5)
        Me.pnlItem.Controls.Add(Me.lblItem4)
        Me.pnlItem.Controls.Add(Me.lblItem3)
        Me.pnlItem.Controls.Add(Me.lblItem2)
        Me.pnlItem.Controls.Add(Me.lblItem1)
        Me.pnlItem.Location = New System.Drawing.Point(71, 28)
        Me.pnlItem.Name = "pnlItem"
        Me.pnlItem.Size = New System.Drawing.Size(414, 714)
        Me.pnlItem.TabIndex = 153
        Me.pnlItem.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(279, 679)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(123, 27)
        Me.btnCancel.TabIndex = 158
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblItem8
        '
        Me.lblItem8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem8.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem8.Location = New System.Drawing.Point(9, 264)
        Me.lblItem8.Name = "lblItem8"
        Me.lblItem8.Size = New System.Drawing.Size(394, 25)
        Me.lblItem8.TabIndex = 157
        Me.lblItem8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem7
        '
        Me.lblItem7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem7.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem7.Location = New System.Drawing.Point(8, 234)
        Me.lblItem7.Name = "lblItem7"
        Me.lblItem7.Size = New System.Drawing.Size(394, 25)
        Me.lblItem7.TabIndex = 156
        Me.lblItem7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem6
        '
        Me.lblItem6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem6.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem6.Location = New System.Drawing.Point(8, 204)
        Me.lblItem6.Name = "lblItem6"
        Me.lblItem6.Size = New System.Drawing.Size(394, 25)
        Me.lblItem6.TabIndex = 155
        Me.lblItem6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnItemDelete
        '
        Me.btnItemDelete.Location = New System.Drawing.Point(16, 679)
        Me.btnItemDelete.Name = "btnItemDelete"
        Me.btnItemDelete.Size = New System.Drawing.Size(123, 27)
        Me.btnItemDelete.TabIndex = 154
        Me.btnItemDelete.Text = "削除"
        Me.btnItemDelete.UseVisualStyleBackColor = True
        '
        'btnItemClose
        '
        Me.btnItemClose.Location = New System.Drawing.Point(145, 679)
        Me.btnItemClose.Name = "btnItemClose"
        Me.btnItemClose.Size = New System.Drawing.Size(123, 27)
        Me.btnItemClose.TabIndex = 153
        Me.btnItemClose.Text = "OK"
        Me.btnItemClose.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 29)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "表示項目の編集"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblItem5
        '
        Me.lblItem5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem5.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem5.Location = New System.Drawing.Point(8, 174)
        Me.lblItem5.Name = "lblItem5"
        Me.lblItem5.Size = New System.Drawing.Size(394, 25)
        Me.lblItem5.TabIndex = 151
        Me.lblItem5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem4
        '
        Me.lblItem4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem4.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem4.Location = New System.Drawing.Point(8, 144)
        Me.lblItem4.Name = "lblItem4"
        Me.lblItem4.Size = New System.Drawing.Size(394, 25)
        Me.lblItem4.TabIndex = 150
        Me.lblItem4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem3
        '
        Me.lblItem3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem3.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem3.Location = New System.Drawing.Point(8, 114)
        Me.lblItem3.Name = "lblItem3"
        Me.lblItem3.Size = New System.Drawing.Size(394, 25)
        Me.lblItem3.TabIndex = 149
        Me.lblItem3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem2
        '
        Me.lblItem2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem2.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem2.Location = New System.Drawing.Point(8, 84)
        Me.lblItem2.Name = "lblItem2"
        Me.lblItem2.Size = New System.Drawing.Size(394, 25)
        Me.lblItem2.TabIndex = 148
        Me.lblItem2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItem1
        '
        Me.lblItem1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblItem1.Font = New System.Drawing.Font("HGP創英角ﾎﾟｯﾌﾟ体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItem1.Location = New System.Drawing.Point(8, 54)
        Me.lblItem1.Name = "lblItem1"
        Me.lblItem1.Size = New System.Drawing.Size(394, 25)
        Me.lblItem1.TabIndex = 147
        Me.lblItem1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zg2
        '
        Me.zg2.Location = New System.Drawing.Point(205, 95)
        Me.zg2.Name = "zg2"
        Me.zg2.ScrollGrace = 0.0R
        Me.zg2.ScrollMaxX = 0.0R
        Me.zg2.ScrollMaxY = 0.0R
        Me.zg2.ScrollMaxY2 = 0.0R
        Me.zg2.ScrollMinX = 0.0R
        Me.zg2.ScrollMinY = 0.0R
        Me.zg2.ScrollMinY2 = 0.0R
        Me.zg2.Size = New System.Drawing.Size(844, 542)
        Me.zg2.TabIndex = 155
        Me.zg2.Visible = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'btnGraph
        '
        Me.btnGraph.Location = New System.Drawing.Point(933, -1)
        Me.btnGraph.Name = "btnGraph"
        Me.btnGraph.Size = New System.Drawing.Size(102, 23)
        Me.btnGraph.TabIndex = 156
        Me.btnGraph.Text = "積層グラフ"
        Me.btnGraph.UseVisualStyleBackColor = True
        Me.btnGraph.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources._052_ﾉｰﾄ
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1280, 783)
        Me.Controls.Add(Me.pnlItem)
        Me.Controls.Add(Me.pnlMeisaiName)
        Me.Controls.Add(Me.btnGraph)
        Me.Controls.Add(Me.btnItem)
        Me.Controls.Add(Me.btnMokuji)
        Me.Controls.Add(Me.btnNextPage)
        Me.Controls.Add(Me.btnPrePage)
        Me.Controls.Add(Me.btnRight)
        Me.Controls.Add(Me.btnLeft)
        Me.Controls.Add(Me.lblNextPage)
        Me.Controls.Add(Me.lblPrePage)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgvMeisai)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlMokuji)
        Me.Controls.Add(Me.pnlMeisai)
        Me.Controls.Add(Me.zg1)
        Me.Controls.Add(Me.zg2)
        Me.Controls.Add(Me.dgvMain)
        Me.Controls.Add(Me.lblPage)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.dgvMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMokuji.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMeisai.ResumeLayout(False)
        Me.pnlMeisaiName.ResumeLayout(False)
        Me.grb12.ResumeLayout(False)
        Me.grb11.ResumeLayout(False)
        Me.grb10.ResumeLayout(False)
        Me.grb9.ResumeLayout(False)
        Me.grb8.ResumeLayout(False)
        Me.grb7.ResumeLayout(False)
        Me.grb6.ResumeLayout(False)
        Me.grb5.ResumeLayout(False)
        Me.grb4.ResumeLayout(False)
        Me.grb3.ResumeLayout(False)
        Me.grb2.ResumeLayout(False)
        Me.grb1.ResumeLayout(False)
        Me.pnlItem.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
