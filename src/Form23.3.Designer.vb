Partial Class Form23
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        '
        'maineme_pattern_label
        '
        maineme_pattern_label.Location = New System.Drawing.Point(10, 6)
        maineme_pattern_label.Name = "maineme_pattern_label"
        maineme_pattern_label.Size = New System.Drawing.Size(96, 14)
        maineme_pattern_label.TabIndex = 23
        maineme_pattern_label.Text = "本人万が一パターン"
        '
        'maineme_house_all_panel
        '
        maineme_house_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        maineme_house_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_house_all_panel.Location = New System.Drawing.Point(266, 363)
        maineme_house_all_panel.Name = "maineme_house_all_panel"
        maineme_house_all_panel.Size = New System.Drawing.Size(28, 28)
        maineme_house_all_panel.TabIndex = 44
        '
        'maineme_house_sub_panel
        '
        maineme_house_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        maineme_house_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_house_sub_panel.Controls.Add(maineme_house_sub_chk)
        maineme_house_sub_panel.Location = New System.Drawing.Point(295, 363)
        maineme_house_sub_panel.Name = "maineme_house_sub_panel"
        maineme_house_sub_panel.Size = New System.Drawing.Size(28, 28)
        maineme_house_sub_panel.TabIndex = 45
        '
        'maineme_house_sub_chk
        '
        maineme_house_sub_chk.AutoSize = True
        maineme_house_sub_chk.Location = New System.Drawing.Point(5, 5)
        maineme_house_sub_chk.Name = "maineme_house_sub_chk"
        maineme_house_sub_chk.Size = New System.Drawing.Size(15, 14)
        maineme_house_sub_chk.TabIndex = 21
        maineme_house_sub_chk.UseVisualStyleBackColor = True
        '
        'maineme_house_label_panel
        '
        maineme_house_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        maineme_house_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_house_label_panel.Controls.Add(maineme_house_label)
        maineme_house_label_panel.Location = New System.Drawing.Point(323, 363)
        maineme_house_label_panel.Name = "maineme_house_label_panel"
        maineme_house_label_panel.Size = New System.Drawing.Size(200, 28)
        maineme_house_label_panel.TabIndex = 46
        '
        'maineme_house_label
        '
        maineme_house_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maineme_house_label.ForeColor = System.Drawing.Color.Black
        maineme_house_label.Location = New System.Drawing.Point(10, 6)
        maineme_house_label.Name = "maineme_house_label"
        maineme_house_label.Size = New System.Drawing.Size(96, 14)
        maineme_house_label.TabIndex = 23
        maineme_house_label.Text = "住宅"
        '
        'maineme_durable_all_panel
        '
        maineme_durable_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        maineme_durable_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_durable_all_panel.Location = New System.Drawing.Point(266, 393)
        maineme_durable_all_panel.Name = "maineme_durable_all_panel"
        maineme_durable_all_panel.Size = New System.Drawing.Size(28, 28)
        maineme_durable_all_panel.TabIndex = 44
        '
        'maineme_durable_sub_panel
        '
        maineme_durable_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        maineme_durable_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_durable_sub_panel.Controls.Add(maineme_durable_sub_chk)
        maineme_durable_sub_panel.Location = New System.Drawing.Point(295, 393)
        maineme_durable_sub_panel.Name = "maineme_durable_sub_panel"
        maineme_durable_sub_panel.Size = New System.Drawing.Size(28, 28)
        maineme_durable_sub_panel.TabIndex = 45
        '
        'maineme_durable_sub_chk
        '
        maineme_durable_sub_chk.AutoSize = True
        maineme_durable_sub_chk.Location = New System.Drawing.Point(5, 5)
        maineme_durable_sub_chk.Name = "maineme_durable_sub_chk"
        maineme_durable_sub_chk.Size = New System.Drawing.Size(15, 14)
        maineme_durable_sub_chk.TabIndex = 21
        maineme_durable_sub_chk.UseVisualStyleBackColor = True
        '
        'maineme_durable_label_panel
        '
        maineme_durable_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        maineme_durable_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_durable_label_panel.Controls.Add(maineme_durable_label)
        maineme_durable_label_panel.Location = New System.Drawing.Point(323, 393)
        maineme_durable_label_panel.Name = "maineme_durable_label_panel"
        maineme_durable_label_panel.Size = New System.Drawing.Size(200, 28)
        maineme_durable_label_panel.TabIndex = 46
        '
        'maineme_durable_label
        '
        maineme_durable_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maineme_durable_label.ForeColor = System.Drawing.Color.Black
        maineme_durable_label.Location = New System.Drawing.Point(10, 6)
        maineme_durable_label.Name = "maineme_durable_label"
        maineme_durable_label.Size = New System.Drawing.Size(112, 14)
        maineme_durable_label.TabIndex = 23
        maineme_durable_label.Text = "耐久消費財"
        '
        'maineme_leisure_all_panel
        '
        maineme_leisure_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        maineme_leisure_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_leisure_all_panel.Location = New System.Drawing.Point(266, 423)
        maineme_leisure_all_panel.Name = "maineme_leisure_all_panel"
        maineme_leisure_all_panel.Size = New System.Drawing.Size(28, 28)
        maineme_leisure_all_panel.TabIndex = 44
        '
        'maineme_leisure_sub_panel
        '
        maineme_leisure_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        maineme_leisure_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_leisure_sub_panel.Controls.Add(maineme_leisure_sub_chk)
        maineme_leisure_sub_panel.Location = New System.Drawing.Point(295, 423)
        maineme_leisure_sub_panel.Name = "maineme_leisure_sub_panel"
        maineme_leisure_sub_panel.Size = New System.Drawing.Size(28, 28)
        maineme_leisure_sub_panel.TabIndex = 45
        '
        'maineme_leisure_sub_chk
        '
        maineme_leisure_sub_chk.AutoSize = True
        maineme_leisure_sub_chk.Location = New System.Drawing.Point(5, 5)
        maineme_leisure_sub_chk.Name = "maineme_leisure_sub_chk"
        maineme_leisure_sub_chk.Size = New System.Drawing.Size(15, 14)
        maineme_leisure_sub_chk.TabIndex = 21
        maineme_leisure_sub_chk.UseVisualStyleBackColor = True
        '
        'maineme_leisure_label_panel
        '
        maineme_leisure_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        maineme_leisure_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_leisure_label_panel.Controls.Add(maineme_leisure_label)
        maineme_leisure_label_panel.Location = New System.Drawing.Point(323, 423)
        maineme_leisure_label_panel.Name = "maineme_leisure_label_panel"
        maineme_leisure_label_panel.Size = New System.Drawing.Size(200, 28)
        maineme_leisure_label_panel.TabIndex = 46
        '
        'maineme_leisure_label
        '
        maineme_leisure_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maineme_leisure_label.ForeColor = System.Drawing.Color.Black
        maineme_leisure_label.Location = New System.Drawing.Point(10, 6)
        maineme_leisure_label.Name = "maineme_leisure_label"
        maineme_leisure_label.Size = New System.Drawing.Size(112, 14)
        maineme_leisure_label.TabIndex = 23
        maineme_leisure_label.Text = "レジャー資金"
        '
        'maineme_second_life_all_panel
        '
        maineme_second_life_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        maineme_second_life_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_second_life_all_panel.Location = New System.Drawing.Point(266, 453)
        maineme_second_life_all_panel.Name = "maineme_second_life_all_panel"
        maineme_second_life_all_panel.Size = New System.Drawing.Size(28, 28)
        maineme_second_life_all_panel.TabIndex = 44
        '
        'maineme_second_life_sub_panel
        '
        maineme_second_life_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        maineme_second_life_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_second_life_sub_panel.Controls.Add(maineme_second_life_sub_chk)
        maineme_second_life_sub_panel.Location = New System.Drawing.Point(295, 453)
        maineme_second_life_sub_panel.Name = "maineme_second_life_sub_panel"
        maineme_second_life_sub_panel.Size = New System.Drawing.Size(28, 28)
        maineme_second_life_sub_panel.TabIndex = 45
        '
        'maineme_second_life_sub_chk
        '
        maineme_second_life_sub_chk.AutoSize = True
        maineme_second_life_sub_chk.Location = New System.Drawing.Point(5, 5)
        maineme_second_life_sub_chk.Name = "maineme_second_life_sub_chk"
        maineme_second_life_sub_chk.Size = New System.Drawing.Size(15, 14)
        maineme_second_life_sub_chk.TabIndex = 21
        maineme_second_life_sub_chk.UseVisualStyleBackColor = True
        '
        'maineme_second_life_label_panel
        '
        maineme_second_life_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        maineme_second_life_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_second_life_label_panel.Controls.Add(maineme_second_life_label)
        maineme_second_life_label_panel.Location = New System.Drawing.Point(323, 453)
        maineme_second_life_label_panel.Name = "maineme_second_life_label_panel"
        maineme_second_life_label_panel.Size = New System.Drawing.Size(200, 28)
        maineme_second_life_label_panel.TabIndex = 46
        '
        'maineme_second_life_label
        '
        maineme_second_life_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maineme_second_life_label.ForeColor = System.Drawing.Color.Black
        maineme_second_life_label.Location = New System.Drawing.Point(10, 6)
        maineme_second_life_label.Name = "maineme_second_life_label"
        maineme_second_life_label.Size = New System.Drawing.Size(112, 14)
        maineme_second_life_label.TabIndex = 23
        maineme_second_life_label.Text = "セカンドライフ"
        '
        'maineme_arrd1_all_panel
        '
        maineme_arrd1_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        maineme_arrd1_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_arrd1_all_panel.Location = New System.Drawing.Point(266, 483)
        maineme_arrd1_all_panel.Name = "maineme_arrd1_all_panel"
        maineme_arrd1_all_panel.Size = New System.Drawing.Size(28, 28)
        maineme_arrd1_all_panel.TabIndex = 44
        '
        'maineme_arrd1_sub_panel
        '
        maineme_arrd1_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        maineme_arrd1_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_arrd1_sub_panel.Controls.Add(maineme_arrd1_sub_chk)
        maineme_arrd1_sub_panel.Location = New System.Drawing.Point(295, 483)
        maineme_arrd1_sub_panel.Name = "maineme_arrd1_sub_panel"
        maineme_arrd1_sub_panel.Size = New System.Drawing.Size(28, 28)
        maineme_arrd1_sub_panel.TabIndex = 45
        '
        'maineme_arrd1_sub_chk
        '
        maineme_arrd1_sub_chk.AutoSize = True
        maineme_arrd1_sub_chk.Location = New System.Drawing.Point(5, 5)
        maineme_arrd1_sub_chk.Name = "maineme_arrd1_sub_chk"
        maineme_arrd1_sub_chk.Size = New System.Drawing.Size(15, 14)
        maineme_arrd1_sub_chk.TabIndex = 21
        maineme_arrd1_sub_chk.UseVisualStyleBackColor = True
        '
        'maineme_arrd1_label_panel
        '
        maineme_arrd1_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        maineme_arrd1_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_arrd1_label_panel.Controls.Add(maineme_arrd1_label)
        maineme_arrd1_label_panel.Location = New System.Drawing.Point(323, 483)
        maineme_arrd1_label_panel.Name = "maineme_arrd1_label_panel"
        maineme_arrd1_label_panel.Size = New System.Drawing.Size(200, 28)
        maineme_arrd1_label_panel.TabIndex = 46
        '
        'maineme_arrd1_label
        '
        maineme_arrd1_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maineme_arrd1_label.ForeColor = System.Drawing.Color.Black
        maineme_arrd1_label.Location = New System.Drawing.Point(10, 6)
        maineme_arrd1_label.Name = "maineme_arrd1_label"
        maineme_arrd1_label.Size = New System.Drawing.Size(112, 14)
        maineme_arrd1_label.TabIndex = 23
        maineme_arrd1_label.Text = "死亡時整理資金"
        '
        'maineme_child_edu_all_panel
        '
        maineme_child_edu_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        maineme_child_edu_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_child_edu_all_panel.Location = New System.Drawing.Point(266, 513)
        maineme_child_edu_all_panel.Name = "maineme_child_edu_all_panel"
        maineme_child_edu_all_panel.Size = New System.Drawing.Size(28, 28)
        maineme_child_edu_all_panel.TabIndex = 44
        '
        'maineme_child_edu_sub_panel
        '
        maineme_child_edu_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        maineme_child_edu_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_child_edu_sub_panel.Controls.Add(maineme_child_edu_sub_chk)
        maineme_child_edu_sub_panel.Location = New System.Drawing.Point(295, 513)
        maineme_child_edu_sub_panel.Name = "maineme_child_edu_sub_panel"
        maineme_child_edu_sub_panel.Size = New System.Drawing.Size(28, 28)
        maineme_child_edu_sub_panel.TabIndex = 45
        '
        'maineme_child_edu_sub_chk
        '
        maineme_child_edu_sub_chk.AutoSize = True
        maineme_child_edu_sub_chk.Location = New System.Drawing.Point(5, 5)
        maineme_child_edu_sub_chk.Name = "maineme_child_edu_sub_chk"
        maineme_child_edu_sub_chk.Size = New System.Drawing.Size(15, 14)
        maineme_child_edu_sub_chk.TabIndex = 21
        maineme_child_edu_sub_chk.UseVisualStyleBackColor = True
        '
        'maineme_child_edu_label_panel
        '
        maineme_child_edu_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        maineme_child_edu_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_child_edu_label_panel.Controls.Add(maineme_child_edu_label)
        maineme_child_edu_label_panel.Location = New System.Drawing.Point(323, 513)
        maineme_child_edu_label_panel.Name = "maineme_child_edu_label_panel"
        maineme_child_edu_label_panel.Size = New System.Drawing.Size(200, 28)
        maineme_child_edu_label_panel.TabIndex = 46
        '
        'maineme_child_edu_label
        '
        maineme_child_edu_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maineme_child_edu_label.ForeColor = System.Drawing.Color.Black
        maineme_child_edu_label.Location = New System.Drawing.Point(10, 6)
        maineme_child_edu_label.Name = "maineme_child_edu_label"
        maineme_child_edu_label.Size = New System.Drawing.Size(168, 13)
        maineme_child_edu_label.TabIndex = 23
        maineme_child_edu_label.Text = "お子様の教育"
        '
        'maineme_child_mar_all_panel
        '
        maineme_child_mar_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        maineme_child_mar_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_child_mar_all_panel.Location = New System.Drawing.Point(266, 543)
        maineme_child_mar_all_panel.Name = "maineme_child_mar_all_panel"
        maineme_child_mar_all_panel.Size = New System.Drawing.Size(28, 28)
        maineme_child_mar_all_panel.TabIndex = 44
        '
        'maineme_child_mar_sub_panel
        '
        maineme_child_mar_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        maineme_child_mar_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_child_mar_sub_panel.Controls.Add(maineme_child_mar_sub_chk)
        maineme_child_mar_sub_panel.Location = New System.Drawing.Point(295, 543)
        maineme_child_mar_sub_panel.Name = "maineme_child_mar_sub_panel"
        maineme_child_mar_sub_panel.Size = New System.Drawing.Size(28, 28)
        maineme_child_mar_sub_panel.TabIndex = 45
        '
        'maineme_child_mar_sub_chk
        '
        maineme_child_mar_sub_chk.AutoSize = True
        maineme_child_mar_sub_chk.Location = New System.Drawing.Point(5, 5)
        maineme_child_mar_sub_chk.Name = "maineme_child_mar_sub_chk"
        maineme_child_mar_sub_chk.Size = New System.Drawing.Size(15, 14)
        maineme_child_mar_sub_chk.TabIndex = 21
        maineme_child_mar_sub_chk.UseVisualStyleBackColor = True
        '
        'maineme_child_mar_label_panel
        '
        maineme_child_mar_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        maineme_child_mar_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maineme_child_mar_label_panel.Controls.Add(maineme_child_mar_label)
        maineme_child_mar_label_panel.Location = New System.Drawing.Point(323, 543)
        maineme_child_mar_label_panel.Name = "maineme_child_mar_label_panel"
        maineme_child_mar_label_panel.Size = New System.Drawing.Size(200, 28)
        maineme_child_mar_label_panel.TabIndex = 46
        '
        'maineme_child_mar_label
        '
        maineme_child_mar_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maineme_child_mar_label.ForeColor = System.Drawing.Color.Black
        maineme_child_mar_label.Location = New System.Drawing.Point(10, 6)
        maineme_child_mar_label.Name = "maineme_child_mar_label"
        maineme_child_mar_label.Size = New System.Drawing.Size(168, 13)
        maineme_child_mar_label.TabIndex = 23
        maineme_child_mar_label.Text = "お子様への援助"
        '
        'subeme_pattern_all_panel
        '
        subeme_pattern_all_panel.BackColor = System.Drawing.Color.Red
        subeme_pattern_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_pattern_all_panel.Controls.Add(subeme_pattern_all_chk)
        subeme_pattern_all_panel.Location = New System.Drawing.Point(529, 3)
        subeme_pattern_all_panel.Name = "subeme_pattern_all_panel"
        subeme_pattern_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_pattern_all_panel.TabIndex = 41
        '
        'subeme_pattern_all_chk
        '
        subeme_pattern_all_chk.AutoSize = True
        subeme_pattern_all_chk.Location = New System.Drawing.Point(6, 6)
        subeme_pattern_all_chk.Name = "subeme_pattern_all_chk"
        subeme_pattern_all_chk.Size = New System.Drawing.Size(15, 14)
        subeme_pattern_all_chk.TabIndex = 20
        subeme_pattern_all_chk.UseVisualStyleBackColor = True
        '
        'subeme_pattern_sub_panel
        '
        subeme_pattern_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_pattern_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_pattern_sub_panel.Location = New System.Drawing.Point(558, 3)
        subeme_pattern_sub_panel.Name = "subeme_pattern_sub_panel"
        subeme_pattern_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_pattern_sub_panel.TabIndex = 42
        '
        'subeme_pattern_label_panel
        '
        subeme_pattern_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_pattern_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_pattern_label_panel.Controls.Add(subeme_pattern_label)
        subeme_pattern_label_panel.Location = New System.Drawing.Point(586, 3)
        subeme_pattern_label_panel.Name = "subeme_pattern_label_panel"
        subeme_pattern_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_pattern_label_panel.TabIndex = 43
        '
        'subeme_pattern_label
        '
        subeme_pattern_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_pattern_label.ForeColor = System.Drawing.Color.Black
        subeme_pattern_label.Location = New System.Drawing.Point(10, 6)
        subeme_pattern_label.Name = "subeme_pattern_label"
        subeme_pattern_label.Size = New System.Drawing.Size(112, 14)
        subeme_pattern_label.TabIndex = 23
        subeme_pattern_label.Text = "配偶者万が一パターン"
        '
        'subeme_house_all_panel
        '
        subeme_house_all_panel.BackColor = System.Drawing.Color.Red
        subeme_house_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_house_all_panel.Location = New System.Drawing.Point(529, 33)
        subeme_house_all_panel.Name = "subeme_house_all_panel"
        subeme_house_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_house_all_panel.TabIndex = 44
        '
        'subeme_house_sub_panel
        '
        subeme_house_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_house_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_house_sub_panel.Controls.Add(subeme_house_sub_chk)
        subeme_house_sub_panel.Location = New System.Drawing.Point(558, 33)
        subeme_house_sub_panel.Name = "subeme_house_sub_panel"
        subeme_house_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_house_sub_panel.TabIndex = 45
        '
        'subeme_house_sub_chk
        '
        subeme_house_sub_chk.AutoSize = True
        subeme_house_sub_chk.Location = New System.Drawing.Point(5, 5)
        subeme_house_sub_chk.Name = "subeme_house_sub_chk"
        subeme_house_sub_chk.Size = New System.Drawing.Size(15, 14)
        subeme_house_sub_chk.TabIndex = 21
        subeme_house_sub_chk.UseVisualStyleBackColor = True
        '
        'subeme_house_label_panel
        '
        subeme_house_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_house_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_house_label_panel.Controls.Add(subeme_house_label)
        subeme_house_label_panel.Location = New System.Drawing.Point(586, 33)
        subeme_house_label_panel.Name = "subeme_house_label_panel"
        subeme_house_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_house_label_panel.TabIndex = 46
        '
        'subeme_house_label
        '
        subeme_house_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_house_label.ForeColor = System.Drawing.Color.Black
        subeme_house_label.Location = New System.Drawing.Point(10, 6)
        subeme_house_label.Name = "subeme_house_label"
        subeme_house_label.Size = New System.Drawing.Size(96, 14)
        subeme_house_label.TabIndex = 23
        subeme_house_label.Text = "住宅"
        '
        'subeme_durable_all_panel
        '
        subeme_durable_all_panel.BackColor = System.Drawing.Color.Red
        subeme_durable_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_durable_all_panel.Location = New System.Drawing.Point(529, 63)
        subeme_durable_all_panel.Name = "subeme_durable_all_panel"
        subeme_durable_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_durable_all_panel.TabIndex = 44
        '
        'subeme_durable_sub_panel
        '
        subeme_durable_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_durable_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_durable_sub_panel.Controls.Add(subeme_durable_sub_chk)
        subeme_durable_sub_panel.Location = New System.Drawing.Point(558, 63)
        subeme_durable_sub_panel.Name = "subeme_durable_sub_panel"
        subeme_durable_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_durable_sub_panel.TabIndex = 45
        '
        'subeme_durable_sub_chk
        '
        subeme_durable_sub_chk.AutoSize = True
        subeme_durable_sub_chk.Location = New System.Drawing.Point(5, 5)
        subeme_durable_sub_chk.Name = "subeme_durable_sub_chk"
        subeme_durable_sub_chk.Size = New System.Drawing.Size(15, 14)
        subeme_durable_sub_chk.TabIndex = 21
        subeme_durable_sub_chk.UseVisualStyleBackColor = True
        '
        'subeme_durable_label_panel
        '
        subeme_durable_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_durable_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_durable_label_panel.Controls.Add(subeme_durable_label)
        subeme_durable_label_panel.Location = New System.Drawing.Point(586, 63)
        subeme_durable_label_panel.Name = "subeme_durable_label_panel"
        subeme_durable_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_durable_label_panel.TabIndex = 46
        '
        'subeme_durable_label
        '
        subeme_durable_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_durable_label.ForeColor = System.Drawing.Color.Black
        subeme_durable_label.Location = New System.Drawing.Point(10, 6)
        subeme_durable_label.Name = "subeme_durable_label"
        subeme_durable_label.Size = New System.Drawing.Size(112, 14)
        subeme_durable_label.TabIndex = 23
        subeme_durable_label.Text = "耐久消費財"
        '
        'subeme_leisure_all_panel
        '
        subeme_leisure_all_panel.BackColor = System.Drawing.Color.Red
        subeme_leisure_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_leisure_all_panel.Location = New System.Drawing.Point(529, 93)
        subeme_leisure_all_panel.Name = "subeme_leisure_all_panel"
        subeme_leisure_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_leisure_all_panel.TabIndex = 44
        '
        'subeme_leisure_sub_panel
        '
        subeme_leisure_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_leisure_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_leisure_sub_panel.Controls.Add(subeme_leisure_sub_chk)
        subeme_leisure_sub_panel.Location = New System.Drawing.Point(558, 93)
        subeme_leisure_sub_panel.Name = "subeme_leisure_sub_panel"
        subeme_leisure_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_leisure_sub_panel.TabIndex = 45
        '
        'subeme_leisure_sub_chk
        '
        subeme_leisure_sub_chk.AutoSize = True
        subeme_leisure_sub_chk.Location = New System.Drawing.Point(5, 5)
        subeme_leisure_sub_chk.Name = "subeme_leisure_sub_chk"
        subeme_leisure_sub_chk.Size = New System.Drawing.Size(15, 14)
        subeme_leisure_sub_chk.TabIndex = 21
        subeme_leisure_sub_chk.UseVisualStyleBackColor = True
        '
        'subeme_leisure_label_panel
        '
        subeme_leisure_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_leisure_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_leisure_label_panel.Controls.Add(subeme_leisure_label)
        subeme_leisure_label_panel.Location = New System.Drawing.Point(586, 93)
        subeme_leisure_label_panel.Name = "subeme_leisure_label_panel"
        subeme_leisure_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_leisure_label_panel.TabIndex = 46
        '
        'subeme_leisure_label
        '
        subeme_leisure_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_leisure_label.ForeColor = System.Drawing.Color.Black
        subeme_leisure_label.Location = New System.Drawing.Point(10, 6)
        subeme_leisure_label.Name = "subeme_leisure_label"
        subeme_leisure_label.Size = New System.Drawing.Size(112, 14)
        subeme_leisure_label.TabIndex = 23
        subeme_leisure_label.Text = "レジャー資金"
        '
        'subeme_second_life_all_panel
        '
        subeme_second_life_all_panel.BackColor = System.Drawing.Color.Red
        subeme_second_life_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_second_life_all_panel.Location = New System.Drawing.Point(529, 123)
        subeme_second_life_all_panel.Name = "subeme_second_life_all_panel"
        subeme_second_life_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_second_life_all_panel.TabIndex = 44
        '
        'subeme_second_life_sub_panel
        '
        subeme_second_life_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_second_life_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_second_life_sub_panel.Controls.Add(subeme_second_life_sub_chk)
        subeme_second_life_sub_panel.Location = New System.Drawing.Point(558, 123)
        subeme_second_life_sub_panel.Name = "subeme_second_life_sub_panel"
        subeme_second_life_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_second_life_sub_panel.TabIndex = 45
        '
        'subeme_second_life_sub_chk
        '
        subeme_second_life_sub_chk.AutoSize = True
        subeme_second_life_sub_chk.Location = New System.Drawing.Point(5, 5)
        subeme_second_life_sub_chk.Name = "subeme_second_life_sub_chk"
        subeme_second_life_sub_chk.Size = New System.Drawing.Size(15, 14)
        subeme_second_life_sub_chk.TabIndex = 21
        subeme_second_life_sub_chk.UseVisualStyleBackColor = True
        '
        'subeme_second_life_label_panel
        '
        subeme_second_life_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_second_life_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_second_life_label_panel.Controls.Add(subeme_second_life_label)
        subeme_second_life_label_panel.Location = New System.Drawing.Point(586, 123)
        subeme_second_life_label_panel.Name = "subeme_second_life_label_panel"
        subeme_second_life_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_second_life_label_panel.TabIndex = 46
        '
        'subeme_second_life_label
        '
        subeme_second_life_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_second_life_label.ForeColor = System.Drawing.Color.Black
        subeme_second_life_label.Location = New System.Drawing.Point(10, 6)
        subeme_second_life_label.Name = "subeme_second_life_label"
        subeme_second_life_label.Size = New System.Drawing.Size(112, 14)
        subeme_second_life_label.TabIndex = 23
        subeme_second_life_label.Text = "セカンドライフ"
        '
        'subeme_arrd1_all_panel
        '
        subeme_arrd1_all_panel.BackColor = System.Drawing.Color.Red
        subeme_arrd1_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_arrd1_all_panel.Location = New System.Drawing.Point(529, 153)
        subeme_arrd1_all_panel.Name = "subeme_arrd1_all_panel"
        subeme_arrd1_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_arrd1_all_panel.TabIndex = 44
        '
        'subeme_arrd1_sub_panel
        '
        subeme_arrd1_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_arrd1_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_arrd1_sub_panel.Controls.Add(subeme_arrd1_sub_chk)
        subeme_arrd1_sub_panel.Location = New System.Drawing.Point(558, 153)
        subeme_arrd1_sub_panel.Name = "subeme_arrd1_sub_panel"
        subeme_arrd1_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_arrd1_sub_panel.TabIndex = 45
        '
        'subeme_arrd1_sub_chk
        '
        subeme_arrd1_sub_chk.AutoSize = True
        subeme_arrd1_sub_chk.Location = New System.Drawing.Point(5, 5)
        subeme_arrd1_sub_chk.Name = "subeme_arrd1_sub_chk"
        subeme_arrd1_sub_chk.Size = New System.Drawing.Size(15, 14)
        subeme_arrd1_sub_chk.TabIndex = 21
        subeme_arrd1_sub_chk.UseVisualStyleBackColor = True
        '
        'subeme_arrd1_label_panel
        '
        subeme_arrd1_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_arrd1_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_arrd1_label_panel.Controls.Add(subeme_arrd1_label)
        subeme_arrd1_label_panel.Location = New System.Drawing.Point(586, 153)
        subeme_arrd1_label_panel.Name = "subeme_arrd1_label_panel"
        subeme_arrd1_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_arrd1_label_panel.TabIndex = 46
        '
        'subeme_arrd1_label
        '
        subeme_arrd1_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_arrd1_label.ForeColor = System.Drawing.Color.Black
        subeme_arrd1_label.Location = New System.Drawing.Point(10, 6)
        subeme_arrd1_label.Name = "subeme_arrd1_label"
        subeme_arrd1_label.Size = New System.Drawing.Size(112, 14)
        subeme_arrd1_label.TabIndex = 23
        subeme_arrd1_label.Text = "死亡時整理資金"
        '
        'subeme_child_edu_all_panel
        '
        subeme_child_edu_all_panel.BackColor = System.Drawing.Color.Red
        subeme_child_edu_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_child_edu_all_panel.Location = New System.Drawing.Point(529, 183)
        subeme_child_edu_all_panel.Name = "subeme_child_edu_all_panel"
        subeme_child_edu_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_child_edu_all_panel.TabIndex = 44
        '
        'subeme_child_edu_sub_panel
        '
        subeme_child_edu_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_child_edu_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_child_edu_sub_panel.Controls.Add(subeme_child_edu_sub_chk)
        subeme_child_edu_sub_panel.Location = New System.Drawing.Point(558, 183)
        subeme_child_edu_sub_panel.Name = "subeme_child_edu_sub_panel"
        subeme_child_edu_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_child_edu_sub_panel.TabIndex = 45
        '
        'subeme_child_edu_sub_chk
        '
        subeme_child_edu_sub_chk.AutoSize = True
        subeme_child_edu_sub_chk.Location = New System.Drawing.Point(5, 5)
        subeme_child_edu_sub_chk.Name = "subeme_child_edu_sub_chk"
        subeme_child_edu_sub_chk.Size = New System.Drawing.Size(15, 14)
        subeme_child_edu_sub_chk.TabIndex = 21
        subeme_child_edu_sub_chk.UseVisualStyleBackColor = True
        '
        'subeme_child_edu_label_panel
        '
        subeme_child_edu_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_child_edu_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_child_edu_label_panel.Controls.Add(subeme_child_edu_label)
        subeme_child_edu_label_panel.Location = New System.Drawing.Point(586, 183)
        subeme_child_edu_label_panel.Name = "subeme_child_edu_label_panel"
        subeme_child_edu_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_child_edu_label_panel.TabIndex = 46
        '
        'subeme_child_edu_label
        '
        subeme_child_edu_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_child_edu_label.ForeColor = System.Drawing.Color.Black
        subeme_child_edu_label.Location = New System.Drawing.Point(10, 6)
        subeme_child_edu_label.Name = "subeme_child_edu_label"
        subeme_child_edu_label.Size = New System.Drawing.Size(168, 13)
        subeme_child_edu_label.TabIndex = 23
        subeme_child_edu_label.Text = "お子様の教育"
        '
        'subeme_child_mar_all_panel
        '
        subeme_child_mar_all_panel.BackColor = System.Drawing.Color.Red
        subeme_child_mar_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_child_mar_all_panel.Location = New System.Drawing.Point(529, 213)
        subeme_child_mar_all_panel.Name = "subeme_child_mar_all_panel"
        subeme_child_mar_all_panel.Size = New System.Drawing.Size(28, 28)
        subeme_child_mar_all_panel.TabIndex = 44
        '
        'subeme_child_mar_sub_panel
        '
        subeme_child_mar_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        subeme_child_mar_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_child_mar_sub_panel.Controls.Add(subeme_child_mar_sub_chk)
        subeme_child_mar_sub_panel.Location = New System.Drawing.Point(558, 213)
        subeme_child_mar_sub_panel.Name = "subeme_child_mar_sub_panel"
        subeme_child_mar_sub_panel.Size = New System.Drawing.Size(28, 28)
        subeme_child_mar_sub_panel.TabIndex = 45
        '
        'subeme_child_mar_sub_chk
        '
        subeme_child_mar_sub_chk.AutoSize = True
        subeme_child_mar_sub_chk.Location = New System.Drawing.Point(5, 5)
        subeme_child_mar_sub_chk.Name = "subeme_child_mar_sub_chk"
        subeme_child_mar_sub_chk.Size = New System.Drawing.Size(15, 14)
        subeme_child_mar_sub_chk.TabIndex = 21
        subeme_child_mar_sub_chk.UseVisualStyleBackColor = True
        '
        'subeme_child_mar_label_panel
        '
        subeme_child_mar_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        subeme_child_mar_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        subeme_child_mar_label_panel.Controls.Add(subeme_child_mar_label)
        subeme_child_mar_label_panel.Location = New System.Drawing.Point(586, 213)
        subeme_child_mar_label_panel.Name = "subeme_child_mar_label_panel"
        subeme_child_mar_label_panel.Size = New System.Drawing.Size(200, 28)
        subeme_child_mar_label_panel.TabIndex = 46
        '
        'subeme_child_mar_label
        '
        subeme_child_mar_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        subeme_child_mar_label.ForeColor = System.Drawing.Color.Black
        subeme_child_mar_label.Location = New System.Drawing.Point(10, 6)
        subeme_child_mar_label.Name = "subeme_child_mar_label"
        subeme_child_mar_label.Size = New System.Drawing.Size(168, 13)
        subeme_child_mar_label.TabIndex = 23
        subeme_child_mar_label.Text = "お子様への援助"
        '
        'maininc_pattern_all_panel
        '
        maininc_pattern_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_pattern_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_pattern_all_panel.Controls.Add(maininc_pattern_all_chk)
        maininc_pattern_all_panel.Location = New System.Drawing.Point(529, 243)
        maininc_pattern_all_panel.Name = "maininc_pattern_all_panel"
        maininc_pattern_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_pattern_all_panel.TabIndex = 41
        '
        'maininc_pattern_all_chk
        '
        maininc_pattern_all_chk.AutoSize = True
        maininc_pattern_all_chk.Location = New System.Drawing.Point(6, 6)
        maininc_pattern_all_chk.Name = "maininc_pattern_all_chk"
        maininc_pattern_all_chk.Size = New System.Drawing.Size(15, 14)
        maininc_pattern_all_chk.TabIndex = 20
        maininc_pattern_all_chk.UseVisualStyleBackColor = True
        '
        'maininc_pattern_sub_panel
        '
        maininc_pattern_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_pattern_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_pattern_sub_panel.Location = New System.Drawing.Point(558, 243)
        maininc_pattern_sub_panel.Name = "maininc_pattern_sub_panel"
        maininc_pattern_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_pattern_sub_panel.TabIndex = 42
        '
        'maininc_pattern_label_panel
        '
        maininc_pattern_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_pattern_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_pattern_label_panel.Controls.Add(maininc_pattern_label)
        maininc_pattern_label_panel.Location = New System.Drawing.Point(586, 243)
        maininc_pattern_label_panel.Name = "maininc_pattern_label_panel"
        maininc_pattern_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_pattern_label_panel.TabIndex = 43
        '
        'maininc_pattern_label
        '
        maininc_pattern_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_pattern_label.ForeColor = System.Drawing.Color.Black
        maininc_pattern_label.Location = New System.Drawing.Point(10, 6)
        maininc_pattern_label.Name = "maininc_pattern_label"
        maininc_pattern_label.Size = New System.Drawing.Size(112, 14)
        maininc_pattern_label.TabIndex = 23
        maininc_pattern_label.Text = "本人就労不能パターン"
        '
        'maininc_house_all_panel
        '
        maininc_house_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_house_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_house_all_panel.Location = New System.Drawing.Point(529, 273)
        maininc_house_all_panel.Name = "maininc_house_all_panel"
        maininc_house_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_house_all_panel.TabIndex = 44
        '
        'maininc_house_sub_panel
        '
        maininc_house_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_house_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_house_sub_panel.Controls.Add(maininc_house_sub_chk)
        maininc_house_sub_panel.Location = New System.Drawing.Point(558, 273)
        maininc_house_sub_panel.Name = "maininc_house_sub_panel"
        maininc_house_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_house_sub_panel.TabIndex = 45
        '
        'maininc_house_sub_chk
        '
        maininc_house_sub_chk.AutoSize = True
        maininc_house_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_house_sub_chk.Name = "maininc_house_sub_chk"
        maininc_house_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_house_sub_chk.TabIndex = 21
        maininc_house_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_house_label_panel
        '
        maininc_house_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_house_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_house_label_panel.Controls.Add(maininc_house_label)
        maininc_house_label_panel.Location = New System.Drawing.Point(586, 273)
        maininc_house_label_panel.Name = "maininc_house_label_panel"
        maininc_house_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_house_label_panel.TabIndex = 46
        '
        'maininc_house_label
        '
        maininc_house_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_house_label.ForeColor = System.Drawing.Color.Black
        maininc_house_label.Location = New System.Drawing.Point(10, 6)
        maininc_house_label.Name = "maininc_house_label"
        maininc_house_label.Size = New System.Drawing.Size(96, 14)
        maininc_house_label.TabIndex = 23
        maininc_house_label.Text = "住宅"
        '
        'maininc_durable_all_panel
        '
        maininc_durable_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_durable_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_durable_all_panel.Location = New System.Drawing.Point(529, 303)
        maininc_durable_all_panel.Name = "maininc_durable_all_panel"
        maininc_durable_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_durable_all_panel.TabIndex = 44
        '
        'maininc_durable_sub_panel
        '
        maininc_durable_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_durable_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_durable_sub_panel.Controls.Add(maininc_durable_sub_chk)
        maininc_durable_sub_panel.Location = New System.Drawing.Point(558, 303)
        maininc_durable_sub_panel.Name = "maininc_durable_sub_panel"
        maininc_durable_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_durable_sub_panel.TabIndex = 45
        '
        'maininc_durable_sub_chk
        '
        maininc_durable_sub_chk.AutoSize = True
        maininc_durable_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_durable_sub_chk.Name = "maininc_durable_sub_chk"
        maininc_durable_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_durable_sub_chk.TabIndex = 21
        maininc_durable_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_durable_label_panel
        '
        maininc_durable_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_durable_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_durable_label_panel.Controls.Add(maininc_durable_label)
        maininc_durable_label_panel.Location = New System.Drawing.Point(586, 303)
        maininc_durable_label_panel.Name = "maininc_durable_label_panel"
        maininc_durable_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_durable_label_panel.TabIndex = 46
        '
        'maininc_durable_label
        '
        maininc_durable_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_durable_label.ForeColor = System.Drawing.Color.Black
        maininc_durable_label.Location = New System.Drawing.Point(10, 6)
        maininc_durable_label.Name = "maininc_durable_label"
        maininc_durable_label.Size = New System.Drawing.Size(112, 14)
        maininc_durable_label.TabIndex = 23
        maininc_durable_label.Text = "耐久消費財"
        '
        'maininc_leisure_all_panel
        '
        maininc_leisure_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_leisure_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_leisure_all_panel.Location = New System.Drawing.Point(529, 333)
        maininc_leisure_all_panel.Name = "maininc_leisure_all_panel"
        maininc_leisure_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_leisure_all_panel.TabIndex = 44
        '
        'maininc_leisure_sub_panel
        '
        maininc_leisure_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_leisure_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_leisure_sub_panel.Controls.Add(maininc_leisure_sub_chk)
        maininc_leisure_sub_panel.Location = New System.Drawing.Point(558, 333)
        maininc_leisure_sub_panel.Name = "maininc_leisure_sub_panel"
        maininc_leisure_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_leisure_sub_panel.TabIndex = 45
        '
        'maininc_leisure_sub_chk
        '
        maininc_leisure_sub_chk.AutoSize = True
        maininc_leisure_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_leisure_sub_chk.Name = "maininc_leisure_sub_chk"
        maininc_leisure_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_leisure_sub_chk.TabIndex = 21
        maininc_leisure_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_leisure_label_panel
        '
        maininc_leisure_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_leisure_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_leisure_label_panel.Controls.Add(maininc_leisure_label)
        maininc_leisure_label_panel.Location = New System.Drawing.Point(586, 333)
        maininc_leisure_label_panel.Name = "maininc_leisure_label_panel"
        maininc_leisure_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_leisure_label_panel.TabIndex = 46
        '
        'maininc_leisure_label
        '
        maininc_leisure_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_leisure_label.ForeColor = System.Drawing.Color.Black
        maininc_leisure_label.Location = New System.Drawing.Point(10, 6)
        maininc_leisure_label.Name = "maininc_leisure_label"
        maininc_leisure_label.Size = New System.Drawing.Size(112, 14)
        maininc_leisure_label.TabIndex = 23
        maininc_leisure_label.Text = "レジャー資金"
        '
        'maininc_second_life_all_panel
        '
        maininc_second_life_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_second_life_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_second_life_all_panel.Location = New System.Drawing.Point(529, 363)
        maininc_second_life_all_panel.Name = "maininc_second_life_all_panel"
        maininc_second_life_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_second_life_all_panel.TabIndex = 44
        '
        'maininc_second_life_sub_panel
        '
        maininc_second_life_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_second_life_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_second_life_sub_panel.Controls.Add(maininc_second_life_sub_chk)
        maininc_second_life_sub_panel.Location = New System.Drawing.Point(558, 363)
        maininc_second_life_sub_panel.Name = "maininc_second_life_sub_panel"
        maininc_second_life_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_second_life_sub_panel.TabIndex = 45
        '
        'maininc_second_life_sub_chk
        '
        maininc_second_life_sub_chk.AutoSize = True
        maininc_second_life_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_second_life_sub_chk.Name = "maininc_second_life_sub_chk"
        maininc_second_life_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_second_life_sub_chk.TabIndex = 21
        maininc_second_life_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_second_life_label_panel
        '
        maininc_second_life_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_second_life_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_second_life_label_panel.Controls.Add(maininc_second_life_label)
        maininc_second_life_label_panel.Location = New System.Drawing.Point(586, 363)
        maininc_second_life_label_panel.Name = "maininc_second_life_label_panel"
        maininc_second_life_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_second_life_label_panel.TabIndex = 46
        '
        'maininc_second_life_label
        '
        maininc_second_life_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_second_life_label.ForeColor = System.Drawing.Color.Black
        maininc_second_life_label.Location = New System.Drawing.Point(10, 6)
        maininc_second_life_label.Name = "maininc_second_life_label"
        maininc_second_life_label.Size = New System.Drawing.Size(112, 14)
        maininc_second_life_label.TabIndex = 23
        maininc_second_life_label.Text = "セカンドライフ"
        '
        'maininc_arrd1_all_panel
        '
        maininc_arrd1_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_arrd1_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd1_all_panel.Location = New System.Drawing.Point(529, 393)
        maininc_arrd1_all_panel.Name = "maininc_arrd1_all_panel"
        maininc_arrd1_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_arrd1_all_panel.TabIndex = 44
        '
        'maininc_arrd1_sub_panel
        '
        maininc_arrd1_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_arrd1_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd1_sub_panel.Controls.Add(maininc_arrd1_sub_chk)
        maininc_arrd1_sub_panel.Location = New System.Drawing.Point(558, 393)
        maininc_arrd1_sub_panel.Name = "maininc_arrd1_sub_panel"
        maininc_arrd1_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_arrd1_sub_panel.TabIndex = 45
        '
        'maininc_arrd1_sub_chk
        '
        maininc_arrd1_sub_chk.AutoSize = True
        maininc_arrd1_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_arrd1_sub_chk.Name = "maininc_arrd1_sub_chk"
        maininc_arrd1_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_arrd1_sub_chk.TabIndex = 21
        maininc_arrd1_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_arrd1_label_panel
        '
        maininc_arrd1_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_arrd1_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd1_label_panel.Controls.Add(maininc_arrd1_label)
        maininc_arrd1_label_panel.Location = New System.Drawing.Point(586, 393)
        maininc_arrd1_label_panel.Name = "maininc_arrd1_label_panel"
        maininc_arrd1_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_arrd1_label_panel.TabIndex = 46
        '
        'maininc_arrd1_label
        '
        maininc_arrd1_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_arrd1_label.ForeColor = System.Drawing.Color.Black
        maininc_arrd1_label.Location = New System.Drawing.Point(10, 6)
        maininc_arrd1_label.Name = "maininc_arrd1_label"
        maininc_arrd1_label.Size = New System.Drawing.Size(112, 14)
        maininc_arrd1_label.TabIndex = 23
        maininc_arrd1_label.Text = "死亡時整理資金"
        '
        'maininc_arrd2_all_panel
        '
        maininc_arrd2_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_arrd2_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd2_all_panel.Location = New System.Drawing.Point(529, 423)
        maininc_arrd2_all_panel.Name = "maininc_arrd2_all_panel"
        maininc_arrd2_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_arrd2_all_panel.TabIndex = 44
        '
        'maininc_arrd2_sub_panel
        '
        maininc_arrd2_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_arrd2_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd2_sub_panel.Controls.Add(maininc_arrd2_sub_chk)
        maininc_arrd2_sub_panel.Location = New System.Drawing.Point(558, 423)
        maininc_arrd2_sub_panel.Name = "maininc_arrd2_sub_panel"
        maininc_arrd2_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_arrd2_sub_panel.TabIndex = 45
        '
        'maininc_arrd2_sub_chk
        '
        maininc_arrd2_sub_chk.AutoSize = True
        maininc_arrd2_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_arrd2_sub_chk.Name = "maininc_arrd2_sub_chk"
        maininc_arrd2_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_arrd2_sub_chk.TabIndex = 21
        maininc_arrd2_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_arrd2_label_panel
        '
        maininc_arrd2_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_arrd2_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd2_label_panel.Controls.Add(maininc_arrd2_label)
        maininc_arrd2_label_panel.Location = New System.Drawing.Point(586, 423)
        maininc_arrd2_label_panel.Name = "maininc_arrd2_label_panel"
        maininc_arrd2_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_arrd2_label_panel.TabIndex = 46
        '
        'maininc_arrd2_label
        '
        maininc_arrd2_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_arrd2_label.ForeColor = System.Drawing.Color.Black
        maininc_arrd2_label.Location = New System.Drawing.Point(10, 6)
        maininc_arrd2_label.Name = "maininc_arrd2_label"
        maininc_arrd2_label.Size = New System.Drawing.Size(112, 14)
        maininc_arrd2_label.TabIndex = 23
        maininc_arrd2_label.Text = "介護にまつわる費用1"
        '
        'maininc_arrd3_all_panel
        '
        maininc_arrd3_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_arrd3_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd3_all_panel.Location = New System.Drawing.Point(529, 453)
        maininc_arrd3_all_panel.Name = "maininc_arrd3_all_panel"
        maininc_arrd3_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_arrd3_all_panel.TabIndex = 44
        '
        'maininc_arrd3_sub_panel
        '
        maininc_arrd3_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_arrd3_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd3_sub_panel.Controls.Add(maininc_arrd3_sub_chk)
        maininc_arrd3_sub_panel.Location = New System.Drawing.Point(558, 453)
        maininc_arrd3_sub_panel.Name = "maininc_arrd3_sub_panel"
        maininc_arrd3_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_arrd3_sub_panel.TabIndex = 45
        '
        'maininc_arrd3_sub_chk
        '
        maininc_arrd3_sub_chk.AutoSize = True
        maininc_arrd3_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_arrd3_sub_chk.Name = "maininc_arrd3_sub_chk"
        maininc_arrd3_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_arrd3_sub_chk.TabIndex = 21
        maininc_arrd3_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_arrd3_label_panel
        '
        maininc_arrd3_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_arrd3_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_arrd3_label_panel.Controls.Add(maininc_arrd3_label)
        maininc_arrd3_label_panel.Location = New System.Drawing.Point(586, 453)
        maininc_arrd3_label_panel.Name = "maininc_arrd3_label_panel"
        maininc_arrd3_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_arrd3_label_panel.TabIndex = 46
        '
        'maininc_arrd3_label
        '
        maininc_arrd3_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_arrd3_label.ForeColor = System.Drawing.Color.Black
        maininc_arrd3_label.Location = New System.Drawing.Point(10, 6)
        maininc_arrd3_label.Name = "maininc_arrd3_label"
        maininc_arrd3_label.Size = New System.Drawing.Size(112, 14)
        maininc_arrd3_label.TabIndex = 23
        maininc_arrd3_label.Text = "介護にまつわる費用2"
        '
        'maininc_child_edu_all_panel
        '
        maininc_child_edu_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_child_edu_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_child_edu_all_panel.Location = New System.Drawing.Point(529, 483)
        maininc_child_edu_all_panel.Name = "maininc_child_edu_all_panel"
        maininc_child_edu_all_panel.Size = New System.Drawing.Size(28, 28)
        maininc_child_edu_all_panel.TabIndex = 44
        '
        'maininc_child_edu_sub_panel
        '
        maininc_child_edu_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_child_edu_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_child_edu_sub_panel.Controls.Add(maininc_child_edu_sub_chk)
        maininc_child_edu_sub_panel.Location = New System.Drawing.Point(558, 483)
        maininc_child_edu_sub_panel.Name = "maininc_child_edu_sub_panel"
        maininc_child_edu_sub_panel.Size = New System.Drawing.Size(28, 28)
        maininc_child_edu_sub_panel.TabIndex = 45
        '
        'maininc_child_edu_sub_chk
        '
        maininc_child_edu_sub_chk.AutoSize = True
        maininc_child_edu_sub_chk.Location = New System.Drawing.Point(5, 5)
        maininc_child_edu_sub_chk.Name = "maininc_child_edu_sub_chk"
        maininc_child_edu_sub_chk.Size = New System.Drawing.Size(15, 14)
        maininc_child_edu_sub_chk.TabIndex = 21
        maininc_child_edu_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_child_edu_label_panel
        '
        maininc_child_edu_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        maininc_child_edu_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_child_edu_label_panel.Controls.Add(maininc_child_edu_label)
        maininc_child_edu_label_panel.Location = New System.Drawing.Point(586, 483)
        maininc_child_edu_label_panel.Name = "maininc_child_edu_label_panel"
        maininc_child_edu_label_panel.Size = New System.Drawing.Size(200, 28)
        maininc_child_edu_label_panel.TabIndex = 46
        '
        'maininc_child_edu_label
        '
        maininc_child_edu_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        maininc_child_edu_label.ForeColor = System.Drawing.Color.Black
        maininc_child_edu_label.Location = New System.Drawing.Point(10, 6)
        maininc_child_edu_label.Name = "maininc_child_edu_label"
        maininc_child_edu_label.Size = New System.Drawing.Size(168, 13)
        maininc_child_edu_label.TabIndex = 23
        maininc_child_edu_label.Text = "お子様の教育"
        '
        'maininc_child_mar_all_panel
        '
        maininc_child_mar_all_panel.BackColor = System.Drawing.Color.Blue
        maininc_child_mar_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        maininc_child_mar_all_panel.Location = New System.Drawing.Point(529, 513)
        maininc_child_mar_all_panel.Name = "maininc_child_mar_all_panel"
    End Sub
End Class
