Partial Class Form23
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'damage_ins_sub_chk
        '
        Me.damage_ins_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.damage_ins_sub_chk.Name = "damage_ins_sub_chk"
        Me.damage_ins_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.damage_ins_sub_chk.TabIndex = 21
        Me.damage_ins_sub_chk.UseVisualStyleBackColor = True
        '
        'damage_ins_label_panel
        '
        Me.damage_ins_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.damage_ins_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.damage_ins_label_panel.Controls.Add(Me.damage_ins_label)
        Me.damage_ins_label_panel.Location = New System.Drawing.Point(60, 123)
        Me.damage_ins_label_panel.Name = "damage_ins_label_panel"
        Me.damage_ins_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.damage_ins_label_panel.TabIndex = 46
        '
        'damage_ins_label
        '
        Me.damage_ins_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.damage_ins_label.ForeColor = System.Drawing.Color.Black
        Me.damage_ins_label.Location = New System.Drawing.Point(10, 6)
        Me.damage_ins_label.Name = "damage_ins_label"
        Me.damage_ins_label.Size = New System.Drawing.Size(112, 14)
        Me.damage_ins_label.TabIndex = 23
        Me.damage_ins_label.Text = "損害保険"
        '
        'all_income_all_panel
        '
        Me.all_income_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.all_income_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.all_income_all_panel.Location = New System.Drawing.Point(3, 153)
        Me.all_income_all_panel.Name = "all_income_all_panel"
        Me.all_income_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.all_income_all_panel.TabIndex = 44
        '
        'all_income_sub_panel
        '
        Me.all_income_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.all_income_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.all_income_sub_panel.Controls.Add(Me.all_income_sub_chk)
        Me.all_income_sub_panel.Location = New System.Drawing.Point(32, 153)
        Me.all_income_sub_panel.Name = "all_income_sub_panel"
        Me.all_income_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.all_income_sub_panel.TabIndex = 45
        '
        'all_income_sub_chk
        '
        Me.all_income_sub_chk.AutoSize = True
        Me.all_income_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.all_income_sub_chk.Name = "all_income_sub_chk"
        Me.all_income_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.all_income_sub_chk.TabIndex = 21
        Me.all_income_sub_chk.UseVisualStyleBackColor = True
        '
        'all_income_label_panel
        '
        Me.all_income_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.all_income_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.all_income_label_panel.Controls.Add(Me.all_income_label)
        Me.all_income_label_panel.Location = New System.Drawing.Point(60, 153)
        Me.all_income_label_panel.Name = "all_income_label_panel"
        Me.all_income_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.all_income_label_panel.TabIndex = 46
        '
        'all_income_label
        '
        Me.all_income_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.all_income_label.ForeColor = System.Drawing.Color.Black
        Me.all_income_label.Location = New System.Drawing.Point(10, 6)
        Me.all_income_label.Name = "all_income_label"
        Me.all_income_label.Size = New System.Drawing.Size(168, 13)
        Me.all_income_label.TabIndex = 23
        Me.all_income_label.Text = "人が働く＜給与・事業所得＞"
        '
        'oth_income_all_panel
        '
        Me.oth_income_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.oth_income_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oth_income_all_panel.Location = New System.Drawing.Point(3, 183)
        Me.oth_income_all_panel.Name = "oth_income_all_panel"
        Me.oth_income_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.oth_income_all_panel.TabIndex = 44
        '
        'oth_income_sub_panel
        '
        Me.oth_income_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.oth_income_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oth_income_sub_panel.Controls.Add(Me.oth_income_sub_chk)
        Me.oth_income_sub_panel.Location = New System.Drawing.Point(32, 183)
        Me.oth_income_sub_panel.Name = "oth_income_sub_panel"
        Me.oth_income_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.oth_income_sub_panel.TabIndex = 45
        '
        'oth_income_sub_chk
        '
        Me.oth_income_sub_chk.AutoSize = True
        Me.oth_income_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.oth_income_sub_chk.Name = "oth_income_sub_chk"
        Me.oth_income_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.oth_income_sub_chk.TabIndex = 21
        Me.oth_income_sub_chk.UseVisualStyleBackColor = True
        '
        'oth_income_label_panel
        '
        Me.oth_income_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.oth_income_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oth_income_label_panel.Controls.Add(Me.oth_income_label)
        Me.oth_income_label_panel.Location = New System.Drawing.Point(60, 183)
        Me.oth_income_label_panel.Name = "oth_income_label_panel"
        Me.oth_income_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.oth_income_label_panel.TabIndex = 46
        '
        'oth_income_label
        '
        Me.oth_income_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.oth_income_label.ForeColor = System.Drawing.Color.Black
        Me.oth_income_label.Location = New System.Drawing.Point(10, 6)
        Me.oth_income_label.Name = "oth_income_label"
        Me.oth_income_label.Size = New System.Drawing.Size(168, 13)
        Me.oth_income_label.TabIndex = 23
        Me.oth_income_label.Text = "人が働く・資産が働く＜雑所得＞"
        '
        'reint_all_panel
        '
        Me.reint_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.reint_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.reint_all_panel.Location = New System.Drawing.Point(3, 213)
        Me.reint_all_panel.Name = "reint_all_panel"
        Me.reint_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.reint_all_panel.TabIndex = 44
        '
        'reint_sub_panel
        '
        Me.reint_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reint_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.reint_sub_panel.Controls.Add(Me.reint_sub_chk)
        Me.reint_sub_panel.Location = New System.Drawing.Point(32, 213)
        Me.reint_sub_panel.Name = "reint_sub_panel"
        Me.reint_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.reint_sub_panel.TabIndex = 45
        '
        'reint_sub_chk
        '
        Me.reint_sub_chk.AutoSize = True
        Me.reint_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.reint_sub_chk.Name = "reint_sub_chk"
        Me.reint_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.reint_sub_chk.TabIndex = 21
        Me.reint_sub_chk.UseVisualStyleBackColor = True
        '
        'reint_label_panel
        '
        Me.reint_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.reint_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.reint_label_panel.Controls.Add(Me.reint_label)
        Me.reint_label_panel.Location = New System.Drawing.Point(60, 213)
        Me.reint_label_panel.Name = "reint_label_panel"
        Me.reint_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.reint_label_panel.TabIndex = 46
        '
        'reint_label
        '
        Me.reint_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.reint_label.ForeColor = System.Drawing.Color.Black
        Me.reint_label.Location = New System.Drawing.Point(10, 6)
        Me.reint_label.Name = "reint_label"
        Me.reint_label.Size = New System.Drawing.Size(193, 13)
        Me.reint_label.TabIndex = 23
        Me.reint_label.Text = "資産が働く＜利子・配当・不動産所得＞"
        '
        'tmp_income_all_panel
        '
        Me.tmp_income_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.tmp_income_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tmp_income_all_panel.Location = New System.Drawing.Point(3, 243)
        Me.tmp_income_all_panel.Name = "tmp_income_all_panel"
        Me.tmp_income_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.tmp_income_all_panel.TabIndex = 44
        '
        'tmp_income_sub_panel
        '
        Me.tmp_income_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tmp_income_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tmp_income_sub_panel.Controls.Add(Me.tmp_income_sub_chk)
        Me.tmp_income_sub_panel.Location = New System.Drawing.Point(32, 243)
        Me.tmp_income_sub_panel.Name = "tmp_income_sub_panel"
        Me.tmp_income_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.tmp_income_sub_panel.TabIndex = 45
        '
        'tmp_income_sub_chk
        '
        Me.tmp_income_sub_chk.AutoSize = True
        Me.tmp_income_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.tmp_income_sub_chk.Name = "tmp_income_sub_chk"
        Me.tmp_income_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.tmp_income_sub_chk.TabIndex = 21
        Me.tmp_income_sub_chk.UseVisualStyleBackColor = True
        '
        'tmp_income_label_panel
        '
        Me.tmp_income_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tmp_income_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tmp_income_label_panel.Controls.Add(Me.tmp_income_label)
        Me.tmp_income_label_panel.Location = New System.Drawing.Point(60, 243)
        Me.tmp_income_label_panel.Name = "tmp_income_label_panel"
        Me.tmp_income_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.tmp_income_label_panel.TabIndex = 46
        '
        'tmp_income_label
        '
        Me.tmp_income_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tmp_income_label.ForeColor = System.Drawing.Color.Black
        Me.tmp_income_label.Location = New System.Drawing.Point(10, 6)
        Me.tmp_income_label.Name = "tmp_income_label"
        Me.tmp_income_label.Size = New System.Drawing.Size(193, 13)
        Me.tmp_income_label.TabIndex = 23
        Me.tmp_income_label.Text = "資産が働く＜一時的な所得＞"
        '
        'ano_income_all_panel
        '
        Me.ano_income_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.ano_income_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ano_income_all_panel.Location = New System.Drawing.Point(3, 273)
        Me.ano_income_all_panel.Name = "ano_income_all_panel"
        Me.ano_income_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.ano_income_all_panel.TabIndex = 44
        '
        'ano_income_sub_panel
        '
        Me.ano_income_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ano_income_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ano_income_sub_panel.Controls.Add(Me.ano_income_sub_chk)
        Me.ano_income_sub_panel.Location = New System.Drawing.Point(32, 273)
        Me.ano_income_sub_panel.Name = "ano_income_sub_panel"
        Me.ano_income_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.ano_income_sub_panel.TabIndex = 45
        '
        'ano_income_sub_chk
        '
        Me.ano_income_sub_chk.AutoSize = True
        Me.ano_income_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.ano_income_sub_chk.Name = "ano_income_sub_chk"
        Me.ano_income_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.ano_income_sub_chk.TabIndex = 21
        Me.ano_income_sub_chk.UseVisualStyleBackColor = True
        '
        'ano_income_label_panel
        '
        Me.ano_income_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ano_income_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ano_income_label_panel.Controls.Add(Me.ano_income_label)
        Me.ano_income_label_panel.Location = New System.Drawing.Point(60, 273)
        Me.ano_income_label_panel.Name = "ano_income_label_panel"
        Me.ano_income_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.ano_income_label_panel.TabIndex = 46
        '
        'ano_income_label
        '
        Me.ano_income_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ano_income_label.ForeColor = System.Drawing.Color.Black
        Me.ano_income_label.Location = New System.Drawing.Point(10, 6)
        Me.ano_income_label.Name = "ano_income_label"
        Me.ano_income_label.Size = New System.Drawing.Size(112, 14)
        Me.ano_income_label.TabIndex = 23
        Me.ano_income_label.Text = "その他所得"
        '
        'soc_ins_all_panel
        '
        Me.soc_ins_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.soc_ins_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.soc_ins_all_panel.Location = New System.Drawing.Point(3, 303)
        Me.soc_ins_all_panel.Name = "soc_ins_all_panel"
        Me.soc_ins_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.soc_ins_all_panel.TabIndex = 44
        '
        'soc_ins_sub_panel
        '
        Me.soc_ins_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.soc_ins_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.soc_ins_sub_panel.Controls.Add(Me.soc_ins_sub_chk)
        Me.soc_ins_sub_panel.Location = New System.Drawing.Point(32, 303)
        Me.soc_ins_sub_panel.Name = "soc_ins_sub_panel"
        Me.soc_ins_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.soc_ins_sub_panel.TabIndex = 45
        '
        'soc_ins_sub_chk
        '
        Me.soc_ins_sub_chk.AutoSize = True
        Me.soc_ins_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.soc_ins_sub_chk.Name = "soc_ins_sub_chk"
        Me.soc_ins_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.soc_ins_sub_chk.TabIndex = 21
        Me.soc_ins_sub_chk.UseVisualStyleBackColor = True
        '
        'soc_ins_label_panel
        '
        Me.soc_ins_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.soc_ins_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.soc_ins_label_panel.Controls.Add(Me.soc_ins_label)
        Me.soc_ins_label_panel.Location = New System.Drawing.Point(60, 303)
        Me.soc_ins_label_panel.Name = "soc_ins_label_panel"
        Me.soc_ins_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.soc_ins_label_panel.TabIndex = 46
        '
        'soc_ins_label
        '
        Me.soc_ins_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.soc_ins_label.ForeColor = System.Drawing.Color.Black
        Me.soc_ins_label.Location = New System.Drawing.Point(10, 6)
        Me.soc_ins_label.Name = "soc_ins_label"
        Me.soc_ins_label.Size = New System.Drawing.Size(112, 14)
        Me.soc_ins_label.TabIndex = 23
        Me.soc_ins_label.Text = "社会保険"
        '
        'tax_all_panel
        '
        Me.tax_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.tax_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tax_all_panel.Location = New System.Drawing.Point(3, 333)
        Me.tax_all_panel.Name = "tax_all_panel"
        Me.tax_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.tax_all_panel.TabIndex = 44
        '
        'tax_sub_panel
        '
        Me.tax_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tax_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tax_sub_panel.Controls.Add(Me.tax_sub_chk)
        Me.tax_sub_panel.Location = New System.Drawing.Point(32, 333)
        Me.tax_sub_panel.Name = "tax_sub_panel"
        Me.tax_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.tax_sub_panel.TabIndex = 45
        '
        'tax_sub_chk
        '
        Me.tax_sub_chk.AutoSize = True
        Me.tax_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.tax_sub_chk.Name = "tax_sub_chk"
        Me.tax_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.tax_sub_chk.TabIndex = 21
        Me.tax_sub_chk.UseVisualStyleBackColor = True
        '
        'tax_label_panel
        '
        Me.tax_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tax_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tax_label_panel.Controls.Add(Me.tax_label)
        Me.tax_label_panel.Location = New System.Drawing.Point(60, 333)
        Me.tax_label_panel.Name = "tax_label_panel"
        Me.tax_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.tax_label_panel.TabIndex = 46
        '
        'tax_label
        '
        Me.tax_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tax_label.ForeColor = System.Drawing.Color.Black
        Me.tax_label.Location = New System.Drawing.Point(10, 6)
        Me.tax_label.Name = "tax_label"
        Me.tax_label.Size = New System.Drawing.Size(168, 13)
        Me.tax_label.TabIndex = 23
        Me.tax_label.Text = "税金"
        '
        'payment_all_panel
        '
        Me.payment_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.payment_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.payment_all_panel.Location = New System.Drawing.Point(3, 363)
        Me.payment_all_panel.Name = "payment_all_panel"
        Me.payment_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.payment_all_panel.TabIndex = 44
        '
        'payment_sub_panel
        '
        Me.payment_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.payment_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.payment_sub_panel.Controls.Add(Me.payment_sub_chk)
        Me.payment_sub_panel.Location = New System.Drawing.Point(32, 363)
        Me.payment_sub_panel.Name = "payment_sub_panel"
        Me.payment_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.payment_sub_panel.TabIndex = 45
        '
        'payment_sub_chk
        '
        Me.payment_sub_chk.AutoSize = True
        Me.payment_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.payment_sub_chk.Name = "payment_sub_chk"
        Me.payment_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.payment_sub_chk.TabIndex = 21
        Me.payment_sub_chk.UseVisualStyleBackColor = True
        '
        'payment_label_panel
        '
        Me.payment_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.payment_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.payment_label_panel.Controls.Add(Me.payment_label)
        Me.payment_label_panel.Location = New System.Drawing.Point(60, 363)
        Me.payment_label_panel.Name = "payment_label_panel"
        Me.payment_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.payment_label_panel.TabIndex = 46
        '
        'payment_label
        '
        Me.payment_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.payment_label.ForeColor = System.Drawing.Color.Black
        Me.payment_label.Location = New System.Drawing.Point(10, 6)
        Me.payment_label.Name = "payment_label"
        Me.payment_label.Size = New System.Drawing.Size(168, 13)
        Me.payment_label.TabIndex = 23
        Me.payment_label.Text = "基本となる生活費＜住宅費を除く＞"
        '
        'house_all_panel
        '
        Me.house_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.house_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.house_all_panel.Location = New System.Drawing.Point(3, 393)
        Me.house_all_panel.Name = "house_all_panel"
        Me.house_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.house_all_panel.TabIndex = 44
        '
        'house_sub_panel
        '
        Me.house_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.house_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.house_sub_panel.Controls.Add(Me.house_sub_chk)
        Me.house_sub_panel.Location = New System.Drawing.Point(32, 393)
        Me.house_sub_panel.Name = "house_sub_panel"
        Me.house_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.house_sub_panel.TabIndex = 45
        '
        'house_sub_chk
        '
        Me.house_sub_chk.AutoSize = True
        Me.house_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.house_sub_chk.Name = "house_sub_chk"
        Me.house_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.house_sub_chk.TabIndex = 21
        Me.house_sub_chk.UseVisualStyleBackColor = True
        '
        'house_label_panel
        '
        Me.house_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.house_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.house_label_panel.Controls.Add(Me.house_label)
        Me.house_label_panel.Location = New System.Drawing.Point(60, 393)
        Me.house_label_panel.Name = "house_label_panel"
        Me.house_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.house_label_panel.TabIndex = 46
        '
        'house_label
        '
        Me.house_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.house_label.ForeColor = System.Drawing.Color.Black
        Me.house_label.Location = New System.Drawing.Point(10, 6)
        Me.house_label.Name = "house_label"
        Me.house_label.Size = New System.Drawing.Size(96, 14)
        Me.house_label.TabIndex = 23
        Me.house_label.Text = "住宅"
        '
        'durable_all_panel
        '
        Me.durable_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.durable_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.durable_all_panel.Location = New System.Drawing.Point(3, 423)
        Me.durable_all_panel.Name = "durable_all_panel"
        Me.durable_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.durable_all_panel.TabIndex = 44
        '
        'durable_sub_panel
        '
        Me.durable_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.durable_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.durable_sub_panel.Controls.Add(Me.durable_sub_chk)
        Me.durable_sub_panel.Location = New System.Drawing.Point(32, 423)
        Me.durable_sub_panel.Name = "durable_sub_panel"
        Me.durable_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.durable_sub_panel.TabIndex = 45
        '
        'durable_sub_chk
        '
        Me.durable_sub_chk.AutoSize = True
        Me.durable_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.durable_sub_chk.Name = "durable_sub_chk"
        Me.durable_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.durable_sub_chk.TabIndex = 21
        Me.durable_sub_chk.UseVisualStyleBackColor = True
        '
        'durable_label_panel
        '
        Me.durable_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.durable_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.durable_label_panel.Controls.Add(Me.durable_label)
        Me.durable_label_panel.Location = New System.Drawing.Point(60, 423)
        Me.durable_label_panel.Name = "durable_label_panel"
        Me.durable_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.durable_label_panel.TabIndex = 46
        '
        'durable_label
        '
        Me.durable_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.durable_label.ForeColor = System.Drawing.Color.Black
        Me.durable_label.Location = New System.Drawing.Point(10, 6)
        Me.durable_label.Name = "durable_label"
        Me.durable_label.Size = New System.Drawing.Size(112, 14)
        Me.durable_label.TabIndex = 23
        Me.durable_label.Text = "耐久消費財"
        '
        'leisure_all_panel
        '
        Me.leisure_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.leisure_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.leisure_all_panel.Location = New System.Drawing.Point(3, 453)
        Me.leisure_all_panel.Name = "leisure_all_panel"
        Me.leisure_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.leisure_all_panel.TabIndex = 44
        '
        'leisure_sub_panel
        '
        Me.leisure_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.leisure_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.leisure_sub_panel.Controls.Add(Me.leisure_sub_chk)
        Me.leisure_sub_panel.Location = New System.Drawing.Point(32, 453)
        Me.leisure_sub_panel.Name = "leisure_sub_panel"
        Me.leisure_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.leisure_sub_panel.TabIndex = 45
        '
        'leisure_sub_chk
        '
        Me.leisure_sub_chk.AutoSize = True
        Me.leisure_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.leisure_sub_chk.Name = "leisure_sub_chk"
        Me.leisure_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.leisure_sub_chk.TabIndex = 21
        Me.leisure_sub_chk.UseVisualStyleBackColor = True
        '
        'leisure_label_panel
        '
        Me.leisure_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.leisure_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.leisure_label_panel.Controls.Add(Me.leisure_label)
        Me.leisure_label_panel.Location = New System.Drawing.Point(60, 453)
        Me.leisure_label_panel.Name = "leisure_label_panel"
        Me.leisure_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.leisure_label_panel.TabIndex = 46
        '
        'leisure_label
        '
        Me.leisure_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.leisure_label.ForeColor = System.Drawing.Color.Black
        Me.leisure_label.Location = New System.Drawing.Point(10, 6)
        Me.leisure_label.Name = "leisure_label"
        Me.leisure_label.Size = New System.Drawing.Size(112, 14)
        Me.leisure_label.TabIndex = 23
        Me.leisure_label.Text = "レジャー資金"
        '
        'second_life_all_panel
        '
        Me.second_life_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.second_life_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.second_life_all_panel.Location = New System.Drawing.Point(3, 483)
        Me.second_life_all_panel.Name = "second_life_all_panel"
        Me.second_life_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.second_life_all_panel.TabIndex = 44
        '
        'second_life_sub_panel
        '
        Me.second_life_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.second_life_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.second_life_sub_panel.Controls.Add(Me.second_life_sub_chk)
        Me.second_life_sub_panel.Location = New System.Drawing.Point(32, 483)
        Me.second_life_sub_panel.Name = "second_life_sub_panel"
        Me.second_life_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.second_life_sub_panel.TabIndex = 45
        '
        'second_life_sub_chk
        '
        Me.second_life_sub_chk.AutoSize = True
        Me.second_life_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.second_life_sub_chk.Name = "second_life_sub_chk"
        Me.second_life_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.second_life_sub_chk.TabIndex = 21
        Me.second_life_sub_chk.UseVisualStyleBackColor = True
        '
        'second_life_label_panel
        '
        Me.second_life_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.second_life_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.second_life_label_panel.Controls.Add(Me.second_life_label)
        Me.second_life_label_panel.Location = New System.Drawing.Point(60, 483)
        Me.second_life_label_panel.Name = "second_life_label_panel"
        Me.second_life_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.second_life_label_panel.TabIndex = 46
        '
        'second_life_label
        '
        Me.second_life_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.second_life_label.ForeColor = System.Drawing.Color.Black
        Me.second_life_label.Location = New System.Drawing.Point(10, 6)
        Me.second_life_label.Name = "second_life_label"
        Me.second_life_label.Size = New System.Drawing.Size(112, 14)
        Me.second_life_label.TabIndex = 23
        Me.second_life_label.Text = "セカンドライフ"
        '
        'child_edu_all_panel
        '
        Me.child_edu_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.child_edu_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.child_edu_all_panel.Location = New System.Drawing.Point(3, 513)
        Me.child_edu_all_panel.Name = "child_edu_all_panel"
        Me.child_edu_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.child_edu_all_panel.TabIndex = 44
        '
        'child_edu_sub_panel
        '
        Me.child_edu_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.child_edu_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.child_edu_sub_panel.Controls.Add(Me.child_edu_sub_chk)
        Me.child_edu_sub_panel.Location = New System.Drawing.Point(32, 513)
        Me.child_edu_sub_panel.Name = "child_edu_sub_panel"
        Me.child_edu_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.child_edu_sub_panel.TabIndex = 45
        '
        'child_edu_sub_chk
        '
        Me.child_edu_sub_chk.AutoSize = True
        Me.child_edu_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.child_edu_sub_chk.Name = "child_edu_sub_chk"
        Me.child_edu_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.child_edu_sub_chk.TabIndex = 21
        Me.child_edu_sub_chk.UseVisualStyleBackColor = True
        '
        'child_edu_label_panel
        '
        Me.child_edu_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.child_edu_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.child_edu_label_panel.Controls.Add(Me.child_edu_label)
        Me.child_edu_label_panel.Location = New System.Drawing.Point(60, 513)
        Me.child_edu_label_panel.Name = "child_edu_label_panel"
        Me.child_edu_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.child_edu_label_panel.TabIndex = 46
        '
        'child_edu_label
        '
        Me.child_edu_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.child_edu_label.ForeColor = System.Drawing.Color.Black
        Me.child_edu_label.Location = New System.Drawing.Point(10, 6)
        Me.child_edu_label.Name = "child_edu_label"
        Me.child_edu_label.Size = New System.Drawing.Size(168, 13)
        Me.child_edu_label.TabIndex = 23
        Me.child_edu_label.Text = "お子様の教育"
        '
        'child_mar_all_panel
        '
        Me.child_mar_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.child_mar_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.child_mar_all_panel.Location = New System.Drawing.Point(3, 543)
        Me.child_mar_all_panel.Name = "child_mar_all_panel"
        Me.child_mar_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.child_mar_all_panel.TabIndex = 44
        '
        'child_mar_sub_panel
        '
        Me.child_mar_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.child_mar_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.child_mar_sub_panel.Controls.Add(Me.child_mar_sub_chk)
        Me.child_mar_sub_panel.Location = New System.Drawing.Point(32, 543)
        Me.child_mar_sub_panel.Name = "child_mar_sub_panel"
        Me.child_mar_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.child_mar_sub_panel.TabIndex = 45
        '
        'child_mar_sub_chk
        '
        Me.child_mar_sub_chk.AutoSize = True
        Me.child_mar_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.child_mar_sub_chk.Name = "child_mar_sub_chk"
        Me.child_mar_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.child_mar_sub_chk.TabIndex = 21
        Me.child_mar_sub_chk.UseVisualStyleBackColor = True
        '
        'child_mar_label_panel
        '
        Me.child_mar_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.child_mar_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.child_mar_label_panel.Controls.Add(Me.child_mar_label)
        Me.child_mar_label_panel.Location = New System.Drawing.Point(60, 543)
        Me.child_mar_label_panel.Name = "child_mar_label_panel"
        Me.child_mar_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.child_mar_label_panel.TabIndex = 46
        '
        'child_mar_label
        '
        Me.child_mar_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.child_mar_label.ForeColor = System.Drawing.Color.Black
        Me.child_mar_label.Location = New System.Drawing.Point(10, 6)
        Me.child_mar_label.Name = "child_mar_label"
        Me.child_mar_label.Size = New System.Drawing.Size(168, 13)
        Me.child_mar_label.TabIndex = 23
        Me.child_mar_label.Text = "お子様への援助"
        '
        'emergency_pattern_all_panel
        '
        Me.emergency_pattern_all_panel.BackColor = System.Drawing.Color.Lime
        Me.emergency_pattern_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.emergency_pattern_all_panel.Controls.Add(Me.emergency_pattern_all_chk)
        Me.emergency_pattern_all_panel.Location = New System.Drawing.Point(266, 3)
        Me.emergency_pattern_all_panel.Name = "emergency_pattern_all_panel"
        Me.emergency_pattern_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.emergency_pattern_all_panel.TabIndex = 47
        '
        'emergency_pattern_all_chk
        '
        Me.emergency_pattern_all_chk.AutoSize = True
        Me.emergency_pattern_all_chk.Location = New System.Drawing.Point(6, 6)
        Me.emergency_pattern_all_chk.Name = "emergency_pattern_all_chk"
        Me.emergency_pattern_all_chk.Size = New System.Drawing.Size(15, 14)
        Me.emergency_pattern_all_chk.TabIndex = 20
        Me.emergency_pattern_all_chk.UseVisualStyleBackColor = True
        '
        'emergency_pattern_sub_panel
        '
        Me.emergency_pattern_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.emergency_pattern_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.emergency_pattern_sub_panel.Location = New System.Drawing.Point(295, 3)
        Me.emergency_pattern_sub_panel.Name = "emergency_pattern_sub_panel"
        Me.emergency_pattern_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.emergency_pattern_sub_panel.TabIndex = 48
        '
        'emergency_pattern_label_panel
        '
        Me.emergency_pattern_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.emergency_pattern_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.emergency_pattern_label_panel.Controls.Add(Me.emergency_pattern_label)
        Me.emergency_pattern_label_panel.Location = New System.Drawing.Point(323, 3)
        Me.emergency_pattern_label_panel.Name = "emergency_pattern_label_panel"
        Me.emergency_pattern_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.emergency_pattern_label_panel.TabIndex = 49
        '
        'emergency_pattern_label
        '
        Me.emergency_pattern_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.emergency_pattern_label.ForeColor = System.Drawing.Color.Black
        Me.emergency_pattern_label.Location = New System.Drawing.Point(10, 6)
        Me.emergency_pattern_label.Name = "emergency_pattern_label"
        Me.emergency_pattern_label.Size = New System.Drawing.Size(96, 14)
        Me.emergency_pattern_label.TabIndex = 23
        Me.emergency_pattern_label.Text = "もしもの時"
        '
        'surpen_fai_all_panel
        '
        Me.surpen_fai_all_panel.BackColor = System.Drawing.Color.Lime
        Me.surpen_fai_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.surpen_fai_all_panel.Location = New System.Drawing.Point(266, 33)
        Me.surpen_fai_all_panel.Name = "surpen_fai_all_panel"
        Me.surpen_fai_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.surpen_fai_all_panel.TabIndex = 44
        '
        'surpen_fai_sub_panel
        '
        Me.surpen_fai_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.surpen_fai_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.surpen_fai_sub_panel.Controls.Add(Me.surpen_fai_sub_chk)
        Me.surpen_fai_sub_panel.Location = New System.Drawing.Point(295, 33)
        Me.surpen_fai_sub_panel.Name = "surpen_fai_sub_panel"
        Me.surpen_fai_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.surpen_fai_sub_panel.TabIndex = 45
        '
        'surpen_fai_sub_chk
        '
        Me.surpen_fai_sub_chk.AutoSize = True
        Me.surpen_fai_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.surpen_fai_sub_chk.Name = "surpen_fai_sub_chk"
        Me.surpen_fai_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.surpen_fai_sub_chk.TabIndex = 21
        Me.surpen_fai_sub_chk.UseVisualStyleBackColor = True
        '
        'surpen_fai_label_panel
        '
        Me.surpen_fai_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.surpen_fai_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.surpen_fai_label_panel.Controls.Add(Me.surpen_fai_label)
        Me.surpen_fai_label_panel.Location = New System.Drawing.Point(323, 33)
        Me.surpen_fai_label_panel.Name = "surpen_fai_label_panel"
        Me.surpen_fai_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.surpen_fai_label_panel.TabIndex = 46
        '
        'surpen_fai_label
        '
        Me.surpen_fai_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.surpen_fai_label.ForeColor = System.Drawing.Color.Black
        Me.surpen_fai_label.Location = New System.Drawing.Point(10, 6)
        Me.surpen_fai_label.Name = "surpen_fai_label"
        Me.surpen_fai_label.Size = New System.Drawing.Size(168, 13)
        Me.surpen_fai_label.TabIndex = 23
        Me.surpen_fai_label.Text = "障害＆遺族厚生年金"
        '
        'bene_bus_all_panel
        '
        Me.bene_bus_all_panel.BackColor = System.Drawing.Color.Lime
        Me.bene_bus_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bene_bus_all_panel.Location = New System.Drawing.Point(266, 63)
        Me.bene_bus_all_panel.Name = "bene_bus_all_panel"
        Me.bene_bus_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.bene_bus_all_panel.TabIndex = 44
        '
        'bene_bus_sub_panel
        '
        Me.bene_bus_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bene_bus_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bene_bus_sub_panel.Controls.Add(Me.bene_bus_sub_chk)
        Me.bene_bus_sub_panel.Location = New System.Drawing.Point(295, 63)
        Me.bene_bus_sub_panel.Name = "bene_bus_sub_panel"
        Me.bene_bus_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.bene_bus_sub_panel.TabIndex = 45
        '
        'bene_bus_sub_chk
        '
        Me.bene_bus_sub_chk.AutoSize = True
        Me.bene_bus_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.bene_bus_sub_chk.Name = "bene_bus_sub_chk"
        Me.bene_bus_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.bene_bus_sub_chk.TabIndex = 21
        Me.bene_bus_sub_chk.UseVisualStyleBackColor = True
        '
        'bene_bus_label_panel
        '
        Me.bene_bus_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bene_bus_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bene_bus_label_panel.Controls.Add(Me.bene_bus_label)
        Me.bene_bus_label_panel.Location = New System.Drawing.Point(323, 63)
        Me.bene_bus_label_panel.Name = "bene_bus_label_panel"
        Me.bene_bus_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.bene_bus_label_panel.TabIndex = 46
        '
        'bene_bus_label
        '
        Me.bene_bus_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bene_bus_label.ForeColor = System.Drawing.Color.Black
        Me.bene_bus_label.Location = New System.Drawing.Point(10, 6)
        Me.bene_bus_label.Name = "bene_bus_label"
        Me.bene_bus_label.Size = New System.Drawing.Size(168, 13)
        Me.bene_bus_label.TabIndex = 23
        Me.bene_bus_label.Text = "企業手当て"
        '
        'eme_reint_all_panel
        '
        Me.eme_reint_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_reint_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_reint_all_panel.Location = New System.Drawing.Point(266, 93)
        Me.eme_reint_all_panel.Name = "eme_reint_all_panel"
        Me.eme_reint_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_reint_all_panel.TabIndex = 44
        '
        'eme_reint_sub_panel
        '
        Me.eme_reint_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_reint_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_reint_sub_panel.Controls.Add(Me.eme_reint_sub_chk)
        Me.eme_reint_sub_panel.Location = New System.Drawing.Point(295, 93)
        Me.eme_reint_sub_panel.Name = "eme_reint_sub_panel"
        Me.eme_reint_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_reint_sub_panel.TabIndex = 45
        '
        'eme_reint_sub_chk
        '
        Me.eme_reint_sub_chk.AutoSize = True
        Me.eme_reint_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_reint_sub_chk.Name = "eme_reint_sub_chk"
        Me.eme_reint_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_reint_sub_chk.TabIndex = 21
        Me.eme_reint_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_reint_label_panel
        '
        Me.eme_reint_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_reint_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_reint_label_panel.Controls.Add(Me.eme_reint_label)
        Me.eme_reint_label_panel.Location = New System.Drawing.Point(323, 93)
        Me.eme_reint_label_panel.Name = "eme_reint_label_panel"
        Me.eme_reint_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_reint_label_panel.TabIndex = 46
        '
        'eme_reint_label
        '
        Me.eme_reint_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_reint_label.ForeColor = System.Drawing.Color.Black
        Me.eme_reint_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_reint_label.Name = "eme_reint_label"
        Me.eme_reint_label.Size = New System.Drawing.Size(193, 13)
        Me.eme_reint_label.TabIndex = 23
        Me.eme_reint_label.Text = "資産が働く＜利子・配当・不動産所得＞"
        '
        'eme_tmp_income_all_panel
        '
        Me.eme_tmp_income_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_tmp_income_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_tmp_income_all_panel.Location = New System.Drawing.Point(266, 123)
        Me.eme_tmp_income_all_panel.Name = "eme_tmp_income_all_panel"
        Me.eme_tmp_income_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_tmp_income_all_panel.TabIndex = 44
        '
        'eme_tmp_income_sub_panel
        '
        Me.eme_tmp_income_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_tmp_income_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_tmp_income_sub_panel.Controls.Add(Me.eme_tmp_income_sub_chk)
        Me.eme_tmp_income_sub_panel.Location = New System.Drawing.Point(295, 123)
        Me.eme_tmp_income_sub_panel.Name = "eme_tmp_income_sub_panel"
        Me.eme_tmp_income_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_tmp_income_sub_panel.TabIndex = 45
        '
        'eme_tmp_income_sub_chk
        '
        Me.eme_tmp_income_sub_chk.AutoSize = True
        Me.eme_tmp_income_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_tmp_income_sub_chk.Name = "eme_tmp_income_sub_chk"
        Me.eme_tmp_income_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_tmp_income_sub_chk.TabIndex = 21
        Me.eme_tmp_income_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_tmp_income_label_panel
        '
        Me.eme_tmp_income_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_tmp_income_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_tmp_income_label_panel.Controls.Add(Me.eme_tmp_income_label)
        Me.eme_tmp_income_label_panel.Location = New System.Drawing.Point(323, 123)
        Me.eme_tmp_income_label_panel.Name = "eme_tmp_income_label_panel"
        Me.eme_tmp_income_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_tmp_income_label_panel.TabIndex = 46
        '
        'eme_tmp_income_label
        '
        Me.eme_tmp_income_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_tmp_income_label.ForeColor = System.Drawing.Color.Black
        Me.eme_tmp_income_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_tmp_income_label.Name = "eme_tmp_income_label"
        Me.eme_tmp_income_label.Size = New System.Drawing.Size(193, 13)
        Me.eme_tmp_income_label.TabIndex = 23
        Me.eme_tmp_income_label.Text = "資産が働く＜一時的な所得＞"
        '
        'eme_ano_income_all_panel
        '
        Me.eme_ano_income_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_ano_income_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_ano_income_all_panel.Location = New System.Drawing.Point(266, 153)
        Me.eme_ano_income_all_panel.Name = "eme_ano_income_all_panel"
        Me.eme_ano_income_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_ano_income_all_panel.TabIndex = 44
        '
        'eme_ano_income_sub_panel
        '
        Me.eme_ano_income_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_ano_income_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_ano_income_sub_panel.Controls.Add(Me.eme_ano_income_sub_chk)
        Me.eme_ano_income_sub_panel.Location = New System.Drawing.Point(295, 153)
        Me.eme_ano_income_sub_panel.Name = "eme_ano_income_sub_panel"
        Me.eme_ano_income_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_ano_income_sub_panel.TabIndex = 45
        '
        'eme_ano_income_sub_chk
        '
        Me.eme_ano_income_sub_chk.AutoSize = True
        Me.eme_ano_income_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_ano_income_sub_chk.Name = "eme_ano_income_sub_chk"
        Me.eme_ano_income_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_ano_income_sub_chk.TabIndex = 21
        Me.eme_ano_income_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_ano_income_label_panel
        '
        Me.eme_ano_income_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_ano_income_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_ano_income_label_panel.Controls.Add(Me.eme_ano_income_label)
        Me.eme_ano_income_label_panel.Location = New System.Drawing.Point(323, 153)
        Me.eme_ano_income_label_panel.Name = "eme_ano_income_label_panel"
        Me.eme_ano_income_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_ano_income_label_panel.TabIndex = 46
        '
        'eme_ano_income_label
        '
        Me.eme_ano_income_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_ano_income_label.ForeColor = System.Drawing.Color.Black
        Me.eme_ano_income_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_ano_income_label.Name = "eme_ano_income_label"
        Me.eme_ano_income_label.Size = New System.Drawing.Size(112, 14)
        Me.eme_ano_income_label.TabIndex = 23
        Me.eme_ano_income_label.Text = "その他所得"
        '
        'eme_soc_ins_all_panel
        '
        Me.eme_soc_ins_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_soc_ins_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_soc_ins_all_panel.Location = New System.Drawing.Point(266, 183)
        Me.eme_soc_ins_all_panel.Name = "eme_soc_ins_all_panel"
        Me.eme_soc_ins_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_soc_ins_all_panel.TabIndex = 44
        '
        'eme_soc_ins_sub_panel
        '
        Me.eme_soc_ins_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_soc_ins_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_soc_ins_sub_panel.Controls.Add(Me.eme_soc_ins_sub_chk)
        Me.eme_soc_ins_sub_panel.Location = New System.Drawing.Point(295, 183)
        Me.eme_soc_ins_sub_panel.Name = "eme_soc_ins_sub_panel"
        Me.eme_soc_ins_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_soc_ins_sub_panel.TabIndex = 45
        '
        'eme_soc_ins_sub_chk
        '
        Me.eme_soc_ins_sub_chk.AutoSize = True
        Me.eme_soc_ins_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_soc_ins_sub_chk.Name = "eme_soc_ins_sub_chk"
        Me.eme_soc_ins_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_soc_ins_sub_chk.TabIndex = 21
        Me.eme_soc_ins_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_soc_ins_label_panel
        '
        Me.eme_soc_ins_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_soc_ins_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_soc_ins_label_panel.Controls.Add(Me.eme_soc_ins_label)
        Me.eme_soc_ins_label_panel.Location = New System.Drawing.Point(323, 183)
        Me.eme_soc_ins_label_panel.Name = "eme_soc_ins_label_panel"
        Me.eme_soc_ins_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_soc_ins_label_panel.TabIndex = 46
        '
        'eme_soc_ins_label
        '
        Me.eme_soc_ins_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_soc_ins_label.ForeColor = System.Drawing.Color.Black
        Me.eme_soc_ins_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_soc_ins_label.Name = "eme_soc_ins_label"
        Me.eme_soc_ins_label.Size = New System.Drawing.Size(112, 14)
        Me.eme_soc_ins_label.TabIndex = 23
        Me.eme_soc_ins_label.Text = "社会保険"
        '
        'eme_tax_all_panel
        '
        Me.eme_tax_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_tax_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_tax_all_panel.Location = New System.Drawing.Point(266, 213)
        Me.eme_tax_all_panel.Name = "eme_tax_all_panel"
        Me.eme_tax_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_tax_all_panel.TabIndex = 44
        '
        'eme_tax_sub_panel
        '
        Me.eme_tax_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_tax_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_tax_sub_panel.Controls.Add(Me.eme_tax_sub_chk)
        Me.eme_tax_sub_panel.Location = New System.Drawing.Point(295, 213)
        Me.eme_tax_sub_panel.Name = "eme_tax_sub_panel"
        Me.eme_tax_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_tax_sub_panel.TabIndex = 45
        '
        'eme_tax_sub_chk
        '
        Me.eme_tax_sub_chk.AutoSize = True
        Me.eme_tax_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_tax_sub_chk.Name = "eme_tax_sub_chk"
        Me.eme_tax_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_tax_sub_chk.TabIndex = 21
        Me.eme_tax_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_tax_label_panel
        '
        Me.eme_tax_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_tax_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_tax_label_panel.Controls.Add(Me.eme_tax_label)
        Me.eme_tax_label_panel.Location = New System.Drawing.Point(323, 213)
        Me.eme_tax_label_panel.Name = "eme_tax_label_panel"
        Me.eme_tax_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_tax_label_panel.TabIndex = 46
        '
        'eme_tax_label
        '
        Me.eme_tax_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_tax_label.ForeColor = System.Drawing.Color.Black
        Me.eme_tax_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_tax_label.Name = "eme_tax_label"
        Me.eme_tax_label.Size = New System.Drawing.Size(168, 13)
        Me.eme_tax_label.TabIndex = 23
        Me.eme_tax_label.Text = "税金"
        '
        'eme_loan_all_panel
        '
        Me.eme_loan_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_loan_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_loan_all_panel.Location = New System.Drawing.Point(266, 243)
        Me.eme_loan_all_panel.Name = "eme_loan_all_panel"
        Me.eme_loan_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_loan_all_panel.TabIndex = 44
        '
        'eme_loan_sub_panel
        '
        Me.eme_loan_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_loan_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_loan_sub_panel.Controls.Add(Me.eme_loan_sub_chk)
        Me.eme_loan_sub_panel.Location = New System.Drawing.Point(295, 243)
        Me.eme_loan_sub_panel.Name = "eme_loan_sub_panel"
        Me.eme_loan_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_loan_sub_panel.TabIndex = 45
        '
        'eme_loan_sub_chk
        '
        Me.eme_loan_sub_chk.AutoSize = True
        Me.eme_loan_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_loan_sub_chk.Name = "eme_loan_sub_chk"
        Me.eme_loan_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_loan_sub_chk.TabIndex = 21
        Me.eme_loan_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_loan_label_panel
        '
        Me.eme_loan_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_loan_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_loan_label_panel.Controls.Add(Me.eme_loan_label)
        Me.eme_loan_label_panel.Location = New System.Drawing.Point(323, 243)
        Me.eme_loan_label_panel.Name = "eme_loan_label_panel"
        Me.eme_loan_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_loan_label_panel.TabIndex = 46
        '
        'eme_loan_label
        '
        Me.eme_loan_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_loan_label.ForeColor = System.Drawing.Color.Black
        Me.eme_loan_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_loan_label.Name = "eme_loan_label"
        Me.eme_loan_label.Size = New System.Drawing.Size(112, 14)
        Me.eme_loan_label.TabIndex = 23
        Me.eme_loan_label.Text = "住宅ローン以外のローン"
        '
        'eme_life_ins_all_panel
        '
        Me.eme_life_ins_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_life_ins_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_life_ins_all_panel.Location = New System.Drawing.Point(266, 273)
        Me.eme_life_ins_all_panel.Name = "eme_life_ins_all_panel"
        Me.eme_life_ins_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_life_ins_all_panel.TabIndex = 44
        '
        'eme_life_ins_sub_panel
        '
        Me.eme_life_ins_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_life_ins_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_life_ins_sub_panel.Controls.Add(Me.eme_life_ins_sub_chk)
        Me.eme_life_ins_sub_panel.Location = New System.Drawing.Point(295, 273)
        Me.eme_life_ins_sub_panel.Name = "eme_life_ins_sub_panel"
        Me.eme_life_ins_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_life_ins_sub_panel.TabIndex = 45
        '
        'eme_life_ins_sub_chk
        '
        Me.eme_life_ins_sub_chk.AutoSize = True
        Me.eme_life_ins_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_life_ins_sub_chk.Name = "eme_life_ins_sub_chk"
        Me.eme_life_ins_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_life_ins_sub_chk.TabIndex = 21
        Me.eme_life_ins_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_life_ins_label_panel
        '
        Me.eme_life_ins_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_life_ins_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_life_ins_label_panel.Controls.Add(Me.eme_life_ins_label)
        Me.eme_life_ins_label_panel.Location = New System.Drawing.Point(323, 273)
        Me.eme_life_ins_label_panel.Name = "eme_life_ins_label_panel"
        Me.eme_life_ins_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_life_ins_label_panel.TabIndex = 46
        '
        'eme_life_ins_label
        '
        Me.eme_life_ins_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_life_ins_label.ForeColor = System.Drawing.Color.Black
        Me.eme_life_ins_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_life_ins_label.Name = "eme_life_ins_label"
        Me.eme_life_ins_label.Size = New System.Drawing.Size(112, 14)
        Me.eme_life_ins_label.TabIndex = 23
        Me.eme_life_ins_label.Text = "生命保険"
        '
        'eme_damage_ins_all_panel
        '
        Me.eme_damage_ins_all_panel.BackColor = System.Drawing.Color.Lime
        Me.eme_damage_ins_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_damage_ins_all_panel.Location = New System.Drawing.Point(266, 303)
        Me.eme_damage_ins_all_panel.Name = "eme_damage_ins_all_panel"
        Me.eme_damage_ins_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_damage_ins_all_panel.TabIndex = 44
        '
        'eme_damage_ins_sub_panel
        '
        Me.eme_damage_ins_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.eme_damage_ins_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_damage_ins_sub_panel.Controls.Add(Me.eme_damage_ins_sub_chk)
        Me.eme_damage_ins_sub_panel.Location = New System.Drawing.Point(295, 303)
        Me.eme_damage_ins_sub_panel.Name = "eme_damage_ins_sub_panel"
        Me.eme_damage_ins_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.eme_damage_ins_sub_panel.TabIndex = 45
        '
        'eme_damage_ins_sub_chk
        '
        Me.eme_damage_ins_sub_chk.AutoSize = True
        Me.eme_damage_ins_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.eme_damage_ins_sub_chk.Name = "eme_damage_ins_sub_chk"
        Me.eme_damage_ins_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.eme_damage_ins_sub_chk.TabIndex = 21
        Me.eme_damage_ins_sub_chk.UseVisualStyleBackColor = True
        '
        'eme_damage_ins_label_panel
        '
        Me.eme_damage_ins_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.eme_damage_ins_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.eme_damage_ins_label_panel.Controls.Add(Me.eme_damage_ins_label)
        Me.eme_damage_ins_label_panel.Location = New System.Drawing.Point(323, 303)
        Me.eme_damage_ins_label_panel.Name = "eme_damage_ins_label_panel"
        Me.eme_damage_ins_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.eme_damage_ins_label_panel.TabIndex = 46
        '
        'eme_damage_ins_label
        '
        Me.eme_damage_ins_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.eme_damage_ins_label.ForeColor = System.Drawing.Color.Black
        Me.eme_damage_ins_label.Location = New System.Drawing.Point(10, 6)
        Me.eme_damage_ins_label.Name = "eme_damage_ins_label"
        Me.eme_damage_ins_label.Size = New System.Drawing.Size(112, 14)
        Me.eme_damage_ins_label.TabIndex = 23
        Me.eme_damage_ins_label.Text = "損害保険"
        '
        'maineme_pattern_all_panel
        '
        Me.maineme_pattern_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.maineme_pattern_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.maineme_pattern_all_panel.Controls.Add(Me.maineme_pattern_all_chk)
        Me.maineme_pattern_all_panel.Location = New System.Drawing.Point(266, 333)
        Me.maineme_pattern_all_panel.Name = "maineme_pattern_all_panel"
        Me.maineme_pattern_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.maineme_pattern_all_panel.TabIndex = 41
        '
        'maineme_pattern_all_chk
        '
        Me.maineme_pattern_all_chk.AutoSize = True
        Me.maineme_pattern_all_chk.Location = New System.Drawing.Point(6, 6)
        Me.maineme_pattern_all_chk.Name = "maineme_pattern_all_chk"
        Me.maineme_pattern_all_chk.Size = New System.Drawing.Size(15, 14)
        Me.maineme_pattern_all_chk.TabIndex = 20
        Me.maineme_pattern_all_chk.UseVisualStyleBackColor = True
        '
        'maineme_pattern_sub_panel
        '
        Me.maineme_pattern_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.maineme_pattern_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.maineme_pattern_sub_panel.Location = New System.Drawing.Point(295, 333)
        Me.maineme_pattern_sub_panel.Name = "maineme_pattern_sub_panel"
        Me.maineme_pattern_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.maineme_pattern_sub_panel.TabIndex = 42
        '
        'maineme_pattern_label_panel
        '
        Me.maineme_pattern_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.maineme_pattern_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.maineme_pattern_label_panel.Controls.Add(Me.maineme_pattern_label)
        Me.maineme_pattern_label_panel.Location = New System.Drawing.Point(323, 333)
        Me.maineme_pattern_label_panel.Name = "maineme_pattern_label_panel"
        Me.maineme_pattern_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.maineme_pattern_label_panel.TabIndex = 43
        '
        'maineme_pattern_label
        '
        Me.maineme_pattern_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.maineme_pattern_label.ForeColor = System.Drawing.Color.Black

    End Sub
End Class
