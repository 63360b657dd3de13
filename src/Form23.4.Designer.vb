Partial Class Form23
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form23))
        Me.maininc_child_mar_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.maininc_child_mar_all_panel.TabIndex = 44
        '
        'maininc_child_mar_sub_panel
        '
        Me.maininc_child_mar_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.maininc_child_mar_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.maininc_child_mar_sub_panel.Controls.Add(Me.maininc_child_mar_sub_chk)
        Me.maininc_child_mar_sub_panel.Location = New System.Drawing.Point(558, 513)
        Me.maininc_child_mar_sub_panel.Name = "maininc_child_mar_sub_panel"
        Me.maininc_child_mar_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.maininc_child_mar_sub_panel.TabIndex = 45
        '
        'maininc_child_mar_sub_chk
        '
        Me.maininc_child_mar_sub_chk.AutoSize = True
        Me.maininc_child_mar_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.maininc_child_mar_sub_chk.Name = "maininc_child_mar_sub_chk"
        Me.maininc_child_mar_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.maininc_child_mar_sub_chk.TabIndex = 21
        Me.maininc_child_mar_sub_chk.UseVisualStyleBackColor = True
        '
        'maininc_child_mar_label_panel
        '
        Me.maininc_child_mar_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.maininc_child_mar_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.maininc_child_mar_label_panel.Controls.Add(Me.maininc_child_mar_label)
        Me.maininc_child_mar_label_panel.Location = New System.Drawing.Point(586, 513)
        Me.maininc_child_mar_label_panel.Name = "maininc_child_mar_label_panel"
        Me.maininc_child_mar_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.maininc_child_mar_label_panel.TabIndex = 46
        '
        'maininc_child_mar_label
        '
        Me.maininc_child_mar_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.maininc_child_mar_label.ForeColor = System.Drawing.Color.Black
        Me.maininc_child_mar_label.Location = New System.Drawing.Point(10, 6)
        Me.maininc_child_mar_label.Name = "maininc_child_mar_label"
        Me.maininc_child_mar_label.Size = New System.Drawing.Size(168, 13)
        Me.maininc_child_mar_label.TabIndex = 23
        Me.maininc_child_mar_label.Text = "お子様への援助"
        '
        'subinc_pattern_all_panel
        '
        Me.subinc_pattern_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_pattern_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_pattern_all_panel.Controls.Add(Me.subinc_pattern_all_chk)
        Me.subinc_pattern_all_panel.Location = New System.Drawing.Point(792, 3)
        Me.subinc_pattern_all_panel.Name = "subinc_pattern_all_panel"
        Me.subinc_pattern_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_pattern_all_panel.TabIndex = 41
        '
        'subinc_pattern_all_chk
        '
        Me.subinc_pattern_all_chk.AutoSize = True
        Me.subinc_pattern_all_chk.Location = New System.Drawing.Point(6, 6)
        Me.subinc_pattern_all_chk.Name = "subinc_pattern_all_chk"
        Me.subinc_pattern_all_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_pattern_all_chk.TabIndex = 20
        Me.subinc_pattern_all_chk.UseVisualStyleBackColor = True
        '
        'subinc_pattern_sub_panel
        '
        Me.subinc_pattern_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_pattern_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_pattern_sub_panel.Location = New System.Drawing.Point(821, 3)
        Me.subinc_pattern_sub_panel.Name = "subinc_pattern_sub_panel"
        Me.subinc_pattern_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_pattern_sub_panel.TabIndex = 42
        '
        'subinc_pattern_label_panel
        '
        Me.subinc_pattern_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_pattern_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_pattern_label_panel.Controls.Add(Me.subinc_pattern_label)
        Me.subinc_pattern_label_panel.Location = New System.Drawing.Point(849, 3)
        Me.subinc_pattern_label_panel.Name = "subinc_pattern_label_panel"
        Me.subinc_pattern_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_pattern_label_panel.TabIndex = 43
        '
        'subinc_pattern_label
        '
        Me.subinc_pattern_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_pattern_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_pattern_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_pattern_label.Name = "subinc_pattern_label"
        Me.subinc_pattern_label.Size = New System.Drawing.Size(130, 14)
        Me.subinc_pattern_label.TabIndex = 23
        Me.subinc_pattern_label.Text = "配偶者就労不能パターン"
        '
        'subinc_house_all_panel
        '
        Me.subinc_house_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_house_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_house_all_panel.Location = New System.Drawing.Point(792, 33)
        Me.subinc_house_all_panel.Name = "subinc_house_all_panel"
        Me.subinc_house_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_house_all_panel.TabIndex = 44
        '
        'subinc_house_sub_panel
        '
        Me.subinc_house_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_house_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_house_sub_panel.Controls.Add(Me.subinc_house_sub_chk)
        Me.subinc_house_sub_panel.Location = New System.Drawing.Point(821, 33)
        Me.subinc_house_sub_panel.Name = "subinc_house_sub_panel"
        Me.subinc_house_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_house_sub_panel.TabIndex = 45
        '
        'subinc_house_sub_chk
        '
        Me.subinc_house_sub_chk.AutoSize = True
        Me.subinc_house_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_house_sub_chk.Name = "subinc_house_sub_chk"
        Me.subinc_house_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_house_sub_chk.TabIndex = 21
        Me.subinc_house_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_house_label_panel
        '
        Me.subinc_house_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_house_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_house_label_panel.Controls.Add(Me.subinc_house_label)
        Me.subinc_house_label_panel.Location = New System.Drawing.Point(849, 33)
        Me.subinc_house_label_panel.Name = "subinc_house_label_panel"
        Me.subinc_house_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_house_label_panel.TabIndex = 46
        '
        'subinc_house_label
        '
        Me.subinc_house_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_house_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_house_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_house_label.Name = "subinc_house_label"
        Me.subinc_house_label.Size = New System.Drawing.Size(96, 14)
        Me.subinc_house_label.TabIndex = 23
        Me.subinc_house_label.Text = "住宅"
        '
        'subinc_durable_all_panel
        '
        Me.subinc_durable_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_durable_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_durable_all_panel.Location = New System.Drawing.Point(792, 63)
        Me.subinc_durable_all_panel.Name = "subinc_durable_all_panel"
        Me.subinc_durable_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_durable_all_panel.TabIndex = 44
        '
        'subinc_durable_sub_panel
        '
        Me.subinc_durable_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_durable_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_durable_sub_panel.Controls.Add(Me.subinc_durable_sub_chk)
        Me.subinc_durable_sub_panel.Location = New System.Drawing.Point(821, 63)
        Me.subinc_durable_sub_panel.Name = "subinc_durable_sub_panel"
        Me.subinc_durable_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_durable_sub_panel.TabIndex = 45
        '
        'subinc_durable_sub_chk
        '
        Me.subinc_durable_sub_chk.AutoSize = True
        Me.subinc_durable_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_durable_sub_chk.Name = "subinc_durable_sub_chk"
        Me.subinc_durable_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_durable_sub_chk.TabIndex = 21
        Me.subinc_durable_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_durable_label_panel
        '
        Me.subinc_durable_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_durable_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_durable_label_panel.Controls.Add(Me.subinc_durable_label)
        Me.subinc_durable_label_panel.Location = New System.Drawing.Point(849, 63)
        Me.subinc_durable_label_panel.Name = "subinc_durable_label_panel"
        Me.subinc_durable_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_durable_label_panel.TabIndex = 46
        '
        'subinc_durable_label
        '
        Me.subinc_durable_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_durable_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_durable_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_durable_label.Name = "subinc_durable_label"
        Me.subinc_durable_label.Size = New System.Drawing.Size(112, 14)
        Me.subinc_durable_label.TabIndex = 23
        Me.subinc_durable_label.Text = "耐久消費財"
        '
        'subinc_leisure_all_panel
        '
        Me.subinc_leisure_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_leisure_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_leisure_all_panel.Location = New System.Drawing.Point(792, 93)
        Me.subinc_leisure_all_panel.Name = "subinc_leisure_all_panel"
        Me.subinc_leisure_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_leisure_all_panel.TabIndex = 44
        '
        'subinc_leisure_sub_panel
        '
        Me.subinc_leisure_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_leisure_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_leisure_sub_panel.Controls.Add(Me.subinc_leisure_sub_chk)
        Me.subinc_leisure_sub_panel.Location = New System.Drawing.Point(821, 93)
        Me.subinc_leisure_sub_panel.Name = "subinc_leisure_sub_panel"
        Me.subinc_leisure_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_leisure_sub_panel.TabIndex = 45
        '
        'subinc_leisure_sub_chk
        '
        Me.subinc_leisure_sub_chk.AutoSize = True
        Me.subinc_leisure_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_leisure_sub_chk.Name = "subinc_leisure_sub_chk"
        Me.subinc_leisure_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_leisure_sub_chk.TabIndex = 21
        Me.subinc_leisure_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_leisure_label_panel
        '
        Me.subinc_leisure_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_leisure_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_leisure_label_panel.Controls.Add(Me.subinc_leisure_label)
        Me.subinc_leisure_label_panel.Location = New System.Drawing.Point(849, 93)
        Me.subinc_leisure_label_panel.Name = "subinc_leisure_label_panel"
        Me.subinc_leisure_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_leisure_label_panel.TabIndex = 46
        '
        'subinc_leisure_label
        '
        Me.subinc_leisure_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_leisure_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_leisure_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_leisure_label.Name = "subinc_leisure_label"
        Me.subinc_leisure_label.Size = New System.Drawing.Size(112, 14)
        Me.subinc_leisure_label.TabIndex = 23
        Me.subinc_leisure_label.Text = "レジャー資金"
        '
        'subinc_second_life_all_panel
        '
        Me.subinc_second_life_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_second_life_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_second_life_all_panel.Location = New System.Drawing.Point(792, 123)
        Me.subinc_second_life_all_panel.Name = "subinc_second_life_all_panel"
        Me.subinc_second_life_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_second_life_all_panel.TabIndex = 44
        '
        'subinc_second_life_sub_panel
        '
        Me.subinc_second_life_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_second_life_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_second_life_sub_panel.Controls.Add(Me.subinc_second_life_sub_chk)
        Me.subinc_second_life_sub_panel.Location = New System.Drawing.Point(821, 123)
        Me.subinc_second_life_sub_panel.Name = "subinc_second_life_sub_panel"
        Me.subinc_second_life_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_second_life_sub_panel.TabIndex = 45
        '
        'subinc_second_life_sub_chk
        '
        Me.subinc_second_life_sub_chk.AutoSize = True
        Me.subinc_second_life_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_second_life_sub_chk.Name = "subinc_second_life_sub_chk"
        Me.subinc_second_life_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_second_life_sub_chk.TabIndex = 21
        Me.subinc_second_life_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_second_life_label_panel
        '
        Me.subinc_second_life_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_second_life_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_second_life_label_panel.Controls.Add(Me.subinc_second_life_label)
        Me.subinc_second_life_label_panel.Location = New System.Drawing.Point(849, 123)
        Me.subinc_second_life_label_panel.Name = "subinc_second_life_label_panel"
        Me.subinc_second_life_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_second_life_label_panel.TabIndex = 46
        '
        'subinc_second_life_label
        '
        Me.subinc_second_life_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_second_life_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_second_life_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_second_life_label.Name = "subinc_second_life_label"
        Me.subinc_second_life_label.Size = New System.Drawing.Size(112, 14)
        Me.subinc_second_life_label.TabIndex = 23
        Me.subinc_second_life_label.Text = "セカンドライフ"
        '
        'subinc_arrd1_all_panel
        '
        Me.subinc_arrd1_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_arrd1_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd1_all_panel.Location = New System.Drawing.Point(792, 153)
        Me.subinc_arrd1_all_panel.Name = "subinc_arrd1_all_panel"
        Me.subinc_arrd1_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_arrd1_all_panel.TabIndex = 44
        '
        'subinc_arrd1_sub_panel
        '
        Me.subinc_arrd1_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_arrd1_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd1_sub_panel.Controls.Add(Me.subinc_arrd1_sub_chk)
        Me.subinc_arrd1_sub_panel.Location = New System.Drawing.Point(821, 153)
        Me.subinc_arrd1_sub_panel.Name = "subinc_arrd1_sub_panel"
        Me.subinc_arrd1_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_arrd1_sub_panel.TabIndex = 45
        '
        'subinc_arrd1_sub_chk
        '
        Me.subinc_arrd1_sub_chk.AutoSize = True
        Me.subinc_arrd1_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_arrd1_sub_chk.Name = "subinc_arrd1_sub_chk"
        Me.subinc_arrd1_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_arrd1_sub_chk.TabIndex = 21
        Me.subinc_arrd1_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_arrd1_label_panel
        '
        Me.subinc_arrd1_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_arrd1_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd1_label_panel.Controls.Add(Me.subinc_arrd1_label)
        Me.subinc_arrd1_label_panel.Location = New System.Drawing.Point(849, 153)
        Me.subinc_arrd1_label_panel.Name = "subinc_arrd1_label_panel"
        Me.subinc_arrd1_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_arrd1_label_panel.TabIndex = 46
        '
        'subinc_arrd1_label
        '
        Me.subinc_arrd1_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_arrd1_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_arrd1_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_arrd1_label.Name = "subinc_arrd1_label"
        Me.subinc_arrd1_label.Size = New System.Drawing.Size(112, 14)
        Me.subinc_arrd1_label.TabIndex = 23
        Me.subinc_arrd1_label.Text = "死亡時整理資金"
        '
        'subinc_arrd2_all_panel
        '
        Me.subinc_arrd2_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_arrd2_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd2_all_panel.Location = New System.Drawing.Point(792, 183)
        Me.subinc_arrd2_all_panel.Name = "subinc_arrd2_all_panel"
        Me.subinc_arrd2_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_arrd2_all_panel.TabIndex = 44
        '
        'subinc_arrd2_sub_panel
        '
        Me.subinc_arrd2_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_arrd2_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd2_sub_panel.Controls.Add(Me.subinc_arrd2_sub_chk)
        Me.subinc_arrd2_sub_panel.Location = New System.Drawing.Point(821, 183)
        Me.subinc_arrd2_sub_panel.Name = "subinc_arrd2_sub_panel"
        Me.subinc_arrd2_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_arrd2_sub_panel.TabIndex = 45
        '
        'subinc_arrd2_sub_chk
        '
        Me.subinc_arrd2_sub_chk.AutoSize = True
        Me.subinc_arrd2_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_arrd2_sub_chk.Name = "subinc_arrd2_sub_chk"
        Me.subinc_arrd2_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_arrd2_sub_chk.TabIndex = 21
        Me.subinc_arrd2_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_arrd2_label_panel
        '
        Me.subinc_arrd2_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_arrd2_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd2_label_panel.Controls.Add(Me.subinc_arrd2_label)
        Me.subinc_arrd2_label_panel.Location = New System.Drawing.Point(849, 183)
        Me.subinc_arrd2_label_panel.Name = "subinc_arrd2_label_panel"
        Me.subinc_arrd2_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_arrd2_label_panel.TabIndex = 46
        '
        'subinc_arrd2_label
        '
        Me.subinc_arrd2_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_arrd2_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_arrd2_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_arrd2_label.Name = "subinc_arrd2_label"
        Me.subinc_arrd2_label.Size = New System.Drawing.Size(112, 14)
        Me.subinc_arrd2_label.TabIndex = 23
        Me.subinc_arrd2_label.Text = "介護にまつわる費用1"
        '
        'subinc_arrd3_all_panel
        '
        Me.subinc_arrd3_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_arrd3_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd3_all_panel.Location = New System.Drawing.Point(792, 213)
        Me.subinc_arrd3_all_panel.Name = "subinc_arrd3_all_panel"
        Me.subinc_arrd3_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_arrd3_all_panel.TabIndex = 44
        '
        'subinc_arrd3_sub_panel
        '
        Me.subinc_arrd3_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_arrd3_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd3_sub_panel.Controls.Add(Me.subinc_arrd3_sub_chk)
        Me.subinc_arrd3_sub_panel.Location = New System.Drawing.Point(821, 213)
        Me.subinc_arrd3_sub_panel.Name = "subinc_arrd3_sub_panel"
        Me.subinc_arrd3_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_arrd3_sub_panel.TabIndex = 45
        '
        'subinc_arrd3_sub_chk
        '
        Me.subinc_arrd3_sub_chk.AutoSize = True
        Me.subinc_arrd3_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_arrd3_sub_chk.Name = "subinc_arrd3_sub_chk"
        Me.subinc_arrd3_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_arrd3_sub_chk.TabIndex = 21
        Me.subinc_arrd3_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_arrd3_label_panel
        '
        Me.subinc_arrd3_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_arrd3_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_arrd3_label_panel.Controls.Add(Me.subinc_arrd3_label)
        Me.subinc_arrd3_label_panel.Location = New System.Drawing.Point(849, 213)
        Me.subinc_arrd3_label_panel.Name = "subinc_arrd3_label_panel"
        Me.subinc_arrd3_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_arrd3_label_panel.TabIndex = 46
        '
        'subinc_arrd3_label
        '
        Me.subinc_arrd3_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_arrd3_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_arrd3_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_arrd3_label.Name = "subinc_arrd3_label"
        Me.subinc_arrd3_label.Size = New System.Drawing.Size(112, 14)
        Me.subinc_arrd3_label.TabIndex = 23
        Me.subinc_arrd3_label.Text = "介護にまつわる費用2"
        '
        'subinc_child_edu_all_panel
        '
        Me.subinc_child_edu_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_child_edu_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_child_edu_all_panel.Location = New System.Drawing.Point(792, 243)
        Me.subinc_child_edu_all_panel.Name = "subinc_child_edu_all_panel"
        Me.subinc_child_edu_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_child_edu_all_panel.TabIndex = 44
        '
        'subinc_child_edu_sub_panel
        '
        Me.subinc_child_edu_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_child_edu_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_child_edu_sub_panel.Controls.Add(Me.subinc_child_edu_sub_chk)
        Me.subinc_child_edu_sub_panel.Location = New System.Drawing.Point(821, 243)
        Me.subinc_child_edu_sub_panel.Name = "subinc_child_edu_sub_panel"
        Me.subinc_child_edu_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_child_edu_sub_panel.TabIndex = 45
        '
        'subinc_child_edu_sub_chk
        '
        Me.subinc_child_edu_sub_chk.AutoSize = True
        Me.subinc_child_edu_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_child_edu_sub_chk.Name = "subinc_child_edu_sub_chk"
        Me.subinc_child_edu_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_child_edu_sub_chk.TabIndex = 21
        Me.subinc_child_edu_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_child_edu_label_panel
        '
        Me.subinc_child_edu_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_child_edu_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_child_edu_label_panel.Controls.Add(Me.subinc_child_edu_label)
        Me.subinc_child_edu_label_panel.Location = New System.Drawing.Point(849, 243)
        Me.subinc_child_edu_label_panel.Name = "subinc_child_edu_label_panel"
        Me.subinc_child_edu_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_child_edu_label_panel.TabIndex = 46
        '
        'subinc_child_edu_label
        '
        Me.subinc_child_edu_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_child_edu_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_child_edu_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_child_edu_label.Name = "subinc_child_edu_label"
        Me.subinc_child_edu_label.Size = New System.Drawing.Size(168, 13)
        Me.subinc_child_edu_label.TabIndex = 23
        Me.subinc_child_edu_label.Text = "お子様の教育"
        '
        'subinc_child_mar_all_panel
        '
        Me.subinc_child_mar_all_panel.BackColor = System.Drawing.Color.Fuchsia
        Me.subinc_child_mar_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_child_mar_all_panel.Location = New System.Drawing.Point(792, 273)
        Me.subinc_child_mar_all_panel.Name = "subinc_child_mar_all_panel"
        Me.subinc_child_mar_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_child_mar_all_panel.TabIndex = 44
        '
        'subinc_child_mar_sub_panel
        '
        Me.subinc_child_mar_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_child_mar_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_child_mar_sub_panel.Controls.Add(Me.subinc_child_mar_sub_chk)
        Me.subinc_child_mar_sub_panel.Location = New System.Drawing.Point(821, 273)
        Me.subinc_child_mar_sub_panel.Name = "subinc_child_mar_sub_panel"
        Me.subinc_child_mar_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.subinc_child_mar_sub_panel.TabIndex = 45
        '
        'subinc_child_mar_sub_chk
        '
        Me.subinc_child_mar_sub_chk.AutoSize = True
        Me.subinc_child_mar_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.subinc_child_mar_sub_chk.Name = "subinc_child_mar_sub_chk"
        Me.subinc_child_mar_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.subinc_child_mar_sub_chk.TabIndex = 21
        Me.subinc_child_mar_sub_chk.UseVisualStyleBackColor = True
        '
        'subinc_child_mar_label_panel
        '
        Me.subinc_child_mar_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.subinc_child_mar_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.subinc_child_mar_label_panel.Controls.Add(Me.subinc_child_mar_label)
        Me.subinc_child_mar_label_panel.Location = New System.Drawing.Point(849, 273)
        Me.subinc_child_mar_label_panel.Name = "subinc_child_mar_label_panel"
        Me.subinc_child_mar_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.subinc_child_mar_label_panel.TabIndex = 46
        '
        'subinc_child_mar_label
        '
        Me.subinc_child_mar_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.subinc_child_mar_label.ForeColor = System.Drawing.Color.Black
        Me.subinc_child_mar_label.Location = New System.Drawing.Point(10, 6)
        Me.subinc_child_mar_label.Name = "subinc_child_mar_label"
        Me.subinc_child_mar_label.Size = New System.Drawing.Size(168, 13)
        Me.subinc_child_mar_label.TabIndex = 23
        Me.subinc_child_mar_label.Text = "お子様への援助"
        '
        'mst_btn
        '
        Me.mst_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mst_btn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mst_btn.ForeColor = System.Drawing.Color.Black
        Me.mst_btn.Location = New System.Drawing.Point(3, 163)
        Me.mst_btn.Name = "mst_btn"
        Me.mst_btn.Size = New System.Drawing.Size(244, 43)
        Me.mst_btn.TabIndex = 53
        Me.mst_btn.Text = "マスタ"
        Me.mst_btn.UseVisualStyleBackColor = False
        '
        'Form23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1062, 592)
        Me.Controls.Add(Me.calc_panel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form23"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MONEY BALANCE PLANNING"
        Me.TopMost = True
        Me.life_pattern_label_panel.ResumeLayout(False)
        Me.fin_asset_label_panel.ResumeLayout(False)
        Me.loan_label_panel.ResumeLayout(False)
        Me.fin_asset_sub_panel.ResumeLayout(False)
        Me.fin_asset_sub_panel.PerformLayout()
        Me.loan_sub_panel.ResumeLayout(False)
        Me.loan_sub_panel.PerformLayout()
        Me.life_pattern_all_panel.ResumeLayout(False)
        Me.life_pattern_all_panel.PerformLayout()
        Me.calc_panel.ResumeLayout(False)
        Me.answer_panel.ResumeLayout(False)
        Me.life_ins_sub_panel.ResumeLayout(False)
        Me.life_ins_sub_panel.PerformLayout()
        Me.life_ins_label_panel.ResumeLayout(False)
        Me.damage_ins_sub_panel.ResumeLayout(False)
        Me.damage_ins_sub_panel.PerformLayout()
        Me.damage_ins_label_panel.ResumeLayout(False)
        Me.all_income_sub_panel.ResumeLayout(False)
        Me.all_income_sub_panel.PerformLayout()
        Me.all_income_label_panel.ResumeLayout(False)
        Me.oth_income_sub_panel.ResumeLayout(False)
        Me.oth_income_sub_panel.PerformLayout()
        Me.oth_income_label_panel.ResumeLayout(False)
        Me.reint_sub_panel.ResumeLayout(False)
        Me.reint_sub_panel.PerformLayout()
        Me.reint_label_panel.ResumeLayout(False)
        Me.tmp_income_sub_panel.ResumeLayout(False)
        Me.tmp_income_sub_panel.PerformLayout()
        Me.tmp_income_label_panel.ResumeLayout(False)
        Me.ano_income_sub_panel.ResumeLayout(False)
        Me.ano_income_sub_panel.PerformLayout()
        Me.ano_income_label_panel.ResumeLayout(False)
        Me.soc_ins_sub_panel.ResumeLayout(False)
        Me.soc_ins_sub_panel.PerformLayout()
        Me.soc_ins_label_panel.ResumeLayout(False)
        Me.tax_sub_panel.ResumeLayout(False)
        Me.tax_sub_panel.PerformLayout()
        Me.tax_label_panel.ResumeLayout(False)
        Me.payment_sub_panel.ResumeLayout(False)
        Me.payment_sub_panel.PerformLayout()
        Me.payment_label_panel.ResumeLayout(False)
        Me.house_sub_panel.ResumeLayout(False)
        Me.house_sub_panel.PerformLayout()
        Me.house_label_panel.ResumeLayout(False)
        Me.durable_sub_panel.ResumeLayout(False)
        Me.durable_sub_panel.PerformLayout()
        Me.durable_label_panel.ResumeLayout(False)
        Me.leisure_sub_panel.ResumeLayout(False)
        Me.leisure_sub_panel.PerformLayout()
        Me.leisure_label_panel.ResumeLayout(False)
        Me.second_life_sub_panel.ResumeLayout(False)
        Me.second_life_sub_panel.PerformLayout()
        Me.second_life_label_panel.ResumeLayout(False)
        Me.child_edu_sub_panel.ResumeLayout(False)
        Me.child_edu_sub_panel.PerformLayout()
        Me.child_edu_label_panel.ResumeLayout(False)
        Me.child_mar_sub_panel.ResumeLayout(False)
        Me.child_mar_sub_panel.PerformLayout()
        Me.child_mar_label_panel.ResumeLayout(False)
        Me.emergency_pattern_all_panel.ResumeLayout(False)
        Me.emergency_pattern_all_panel.PerformLayout()
        Me.emergency_pattern_label_panel.ResumeLayout(False)
        Me.surpen_fai_sub_panel.ResumeLayout(False)
        Me.surpen_fai_sub_panel.PerformLayout()
        Me.surpen_fai_label_panel.ResumeLayout(False)
        Me.bene_bus_sub_panel.ResumeLayout(False)
        Me.bene_bus_sub_panel.PerformLayout()
        Me.bene_bus_label_panel.ResumeLayout(False)
        Me.eme_reint_sub_panel.ResumeLayout(False)
        Me.eme_reint_sub_panel.PerformLayout()
        Me.eme_reint_label_panel.ResumeLayout(False)
        Me.eme_tmp_income_sub_panel.ResumeLayout(False)
        Me.eme_tmp_income_sub_panel.PerformLayout()
        Me.eme_tmp_income_label_panel.ResumeLayout(False)
        Me.eme_ano_income_sub_panel.ResumeLayout(False)
        Me.eme_ano_income_sub_panel.PerformLayout()
        Me.eme_ano_income_label_panel.ResumeLayout(False)
        Me.eme_soc_ins_sub_panel.ResumeLayout(False)
        Me.eme_soc_ins_sub_panel.PerformLayout()
        Me.eme_soc_ins_label_panel.ResumeLayout(False)
        Me.eme_tax_sub_panel.ResumeLayout(False)
        Me.eme_tax_sub_panel.PerformLayout()
        Me.eme_tax_label_panel.ResumeLayout(False)
        Me.eme_loan_sub_panel.ResumeLayout(False)
        Me.eme_loan_sub_panel.PerformLayout()
        Me.eme_loan_label_panel.ResumeLayout(False)
        Me.eme_life_ins_sub_panel.ResumeLayout(False)
        Me.eme_life_ins_sub_panel.PerformLayout()
        Me.eme_life_ins_label_panel.ResumeLayout(False)
        Me.eme_damage_ins_sub_panel.ResumeLayout(False)
        Me.eme_damage_ins_sub_panel.PerformLayout()
        Me.eme_damage_ins_label_panel.ResumeLayout(False)
        Me.maineme_pattern_all_panel.ResumeLayout(False)
        Me.maineme_pattern_all_panel.PerformLayout()
        Me.maineme_pattern_label_panel.ResumeLayout(False)
        Me.maineme_house_sub_panel.ResumeLayout(False)
        Me.maineme_house_sub_panel.PerformLayout()
        Me.maineme_house_label_panel.ResumeLayout(False)
        Me.maineme_durable_sub_panel.ResumeLayout(False)
        Me.maineme_durable_sub_panel.PerformLayout()
        Me.maineme_durable_label_panel.ResumeLayout(False)
        Me.maineme_leisure_sub_panel.ResumeLayout(False)
        Me.maineme_leisure_sub_panel.PerformLayout()
        Me.maineme_leisure_label_panel.ResumeLayout(False)
        Me.maineme_second_life_sub_panel.ResumeLayout(False)
        Me.maineme_second_life_sub_panel.PerformLayout()
        Me.maineme_second_life_label_panel.ResumeLayout(False)
        Me.maineme_arrd1_sub_panel.ResumeLayout(False)
        Me.maineme_arrd1_sub_panel.PerformLayout()
        Me.maineme_arrd1_label_panel.ResumeLayout(False)
        Me.maineme_child_edu_sub_panel.ResumeLayout(False)
        Me.maineme_child_edu_sub_panel.PerformLayout()
        Me.maineme_child_edu_label_panel.ResumeLayout(False)
        Me.maineme_child_mar_sub_panel.ResumeLayout(False)
        Me.maineme_child_mar_sub_panel.PerformLayout()
        Me.maineme_child_mar_label_panel.ResumeLayout(False)
        Me.subeme_pattern_all_panel.ResumeLayout(False)
        Me.subeme_pattern_all_panel.PerformLayout()
        Me.subeme_pattern_label_panel.ResumeLayout(False)
        Me.subeme_house_sub_panel.ResumeLayout(False)
        Me.subeme_house_sub_panel.PerformLayout()
        Me.subeme_house_label_panel.ResumeLayout(False)
        Me.subeme_durable_sub_panel.ResumeLayout(False)
        Me.subeme_durable_sub_panel.PerformLayout()
        Me.subeme_durable_label_panel.ResumeLayout(False)
        Me.subeme_leisure_sub_panel.ResumeLayout(False)
        Me.subeme_leisure_sub_panel.PerformLayout()
        Me.subeme_leisure_label_panel.ResumeLayout(False)
        Me.subeme_second_life_sub_panel.ResumeLayout(False)
        Me.subeme_second_life_sub_panel.PerformLayout()
        Me.subeme_second_life_label_panel.ResumeLayout(False)
        Me.subeme_arrd1_sub_panel.ResumeLayout(False)
        Me.subeme_arrd1_sub_panel.PerformLayout()
        Me.subeme_arrd1_label_panel.ResumeLayout(False)
        Me.subeme_child_edu_sub_panel.ResumeLayout(False)
        Me.subeme_child_edu_sub_panel.PerformLayout()
        Me.subeme_child_edu_label_panel.ResumeLayout(False)
        Me.subeme_child_mar_sub_panel.ResumeLayout(False)
        Me.subeme_child_mar_sub_panel.PerformLayout()
        Me.subeme_child_mar_label_panel.ResumeLayout(False)
        Me.maininc_pattern_all_panel.ResumeLayout(False)
        Me.maininc_pattern_all_panel.PerformLayout()
        Me.maininc_pattern_label_panel.ResumeLayout(False)
        Me.maininc_house_sub_panel.ResumeLayout(False)
        Me.maininc_house_sub_panel.PerformLayout()
        Me.maininc_house_label_panel.ResumeLayout(False)
        Me.maininc_durable_sub_panel.ResumeLayout(False)
        Me.maininc_durable_sub_panel.PerformLayout()
        Me.maininc_durable_label_panel.ResumeLayout(False)
        Me.maininc_leisure_sub_panel.ResumeLayout(False)
        Me.maininc_leisure_sub_panel.PerformLayout()
        Me.maininc_leisure_label_panel.ResumeLayout(False)
        Me.maininc_second_life_sub_panel.ResumeLayout(False)
        Me.maininc_second_life_sub_panel.PerformLayout()
        Me.maininc_second_life_label_panel.ResumeLayout(False)
        Me.maininc_arrd1_sub_panel.ResumeLayout(False)
        Me.maininc_arrd1_sub_panel.PerformLayout()
        Me.maininc_arrd1_label_panel.ResumeLayout(False)
        Me.maininc_arrd2_sub_panel.ResumeLayout(False)
        Me.maininc_arrd2_sub_panel.PerformLayout()
        Me.maininc_arrd2_label_panel.ResumeLayout(False)
        Me.maininc_arrd3_sub_panel.ResumeLayout(False)
        Me.maininc_arrd3_sub_panel.PerformLayout()
        Me.maininc_arrd3_label_panel.ResumeLayout(False)
        Me.maininc_child_edu_sub_panel.ResumeLayout(False)
        Me.maininc_child_edu_sub_panel.PerformLayout()
        Me.maininc_child_edu_label_panel.ResumeLayout(False)
        Me.maininc_child_mar_sub_panel.ResumeLayout(False)
        Me.maininc_child_mar_sub_panel.PerformLayout()
        Me.maininc_child_mar_label_panel.ResumeLayout(False)
        Me.subinc_pattern_all_panel.ResumeLayout(False)
        Me.subinc_pattern_all_panel.PerformLayout()
        Me.subinc_pattern_label_panel.ResumeLayout(False)
        Me.subinc_house_sub_panel.ResumeLayout(False)
        Me.subinc_house_sub_panel.PerformLayout()
        Me.subinc_house_label_panel.ResumeLayout(False)
        Me.subinc_durable_sub_panel.ResumeLayout(False)
        Me.subinc_durable_sub_panel.PerformLayout()
        Me.subinc_durable_label_panel.ResumeLayout(False)
        Me.subinc_leisure_sub_panel.ResumeLayout(False)
        Me.subinc_leisure_sub_panel.PerformLayout()
        Me.subinc_leisure_label_panel.ResumeLayout(False)
        Me.subinc_second_life_sub_panel.ResumeLayout(False)
        Me.subinc_second_life_sub_panel.PerformLayout()
        Me.subinc_second_life_label_panel.ResumeLayout(False)
        Me.subinc_arrd1_sub_panel.ResumeLayout(False)
        Me.subinc_arrd1_sub_panel.PerformLayout()
        Me.subinc_arrd1_label_panel.ResumeLayout(False)
        Me.subinc_arrd2_sub_panel.ResumeLayout(False)
        Me.subinc_arrd2_sub_panel.PerformLayout()
        Me.subinc_arrd2_label_panel.ResumeLayout(False)
        Me.subinc_arrd3_sub_panel.ResumeLayout(False)
        Me.subinc_arrd3_sub_panel.PerformLayout()
        Me.subinc_arrd3_label_panel.ResumeLayout(False)
        Me.subinc_child_edu_sub_panel.ResumeLayout(False)
        Me.subinc_child_edu_sub_panel.PerformLayout()
        Me.subinc_child_edu_label_panel.ResumeLayout(False)
        Me.subinc_child_mar_sub_panel.ResumeLayout(False)
        Me.subinc_child_mar_sub_panel.PerformLayout()
        Me.subinc_child_mar_label_panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
