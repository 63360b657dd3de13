Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'maininc_arrd_found_c1_all_panel
        '
        Me.maininc_arrd_found_c1_all_panel.Controls.Add(Me.maininc_arrd_found_c1_all_label)
        Me.maininc_arrd_found_c1_all_panel.Controls.Add(Me.maininc_arrd_found_c1_all)
        Me.maininc_arrd_found_c1_all_panel.Location = New System.Drawing.Point(479, 18)
        Me.maininc_arrd_found_c1_all_panel.Name = "maininc_arrd_found_c1_all_panel"
        Me.maininc_arrd_found_c1_all_panel.Size = New System.Drawing.Size(250, 29)
        Me.maininc_arrd_found_c1_all_panel.TabIndex = 6
        '
        'maininc_arrd_found_c1_all_label
        '
        Me.maininc_arrd_found_c1_all_label.AutoSize = True
        Me.maininc_arrd_found_c1_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_arrd_found_c1_all_label.Name = "maininc_arrd_found_c1_all_label"
        Me.maininc_arrd_found_c1_all_label.Size = New System.Drawing.Size(146, 12)
        Me.maininc_arrd_found_c1_all_label.TabIndex = 0
        Me.maininc_arrd_found_c1_all_label.Text = "介護にまつわる費用１合計"
        '
        'maininc_arrd_found_c1_all
        '
        Me.maininc_arrd_found_c1_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl2BindingSource, "care_val1", True))
        Me.maininc_arrd_found_c1_all.Location = New System.Drawing.Point(151, 3)
        Me.maininc_arrd_found_c1_all.Name = "maininc_arrd_found_c1_all"
        Me.maininc_arrd_found_c1_all.ReadOnly = True
        Me.maininc_arrd_found_c1_all.Size = New System.Drawing.Size(90, 19)
        Me.maininc_arrd_found_c1_all.TabIndex = 1
        '
        'maininc_arrd_found_c2_panel
        '
        Me.maininc_arrd_found_c2_panel.Controls.Add(Me.maininc_arrd_found_c2_group)
        Me.maininc_arrd_found_c2_panel.Location = New System.Drawing.Point(3, 1082)
        Me.maininc_arrd_found_c2_panel.Name = "maininc_arrd_found_c2_panel"
        Me.maininc_arrd_found_c2_panel.Size = New System.Drawing.Size(969, 58)
        Me.maininc_arrd_found_c2_panel.TabIndex = 10
        '
        'maininc_arrd_found_c2_group
        '
        Me.maininc_arrd_found_c2_group.Controls.Add(Me.maininc_arrd_found_c2_chk)
        Me.maininc_arrd_found_c2_group.Controls.Add(Me.maininc_arrd_found_c2_combo)
        Me.maininc_arrd_found_c2_group.Controls.Add(Me.maininc_arrd_found_c2)
        Me.maininc_arrd_found_c2_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_arrd_found_c2_group.Name = "maininc_arrd_found_c2_group"
        Me.maininc_arrd_found_c2_group.Size = New System.Drawing.Size(963, 48)
        Me.maininc_arrd_found_c2_group.TabIndex = 0
        Me.maininc_arrd_found_c2_group.TabStop = False
        Me.maininc_arrd_found_c2_group.Text = " 介護にまつわる費用２ "
        '
        'maininc_arrd_found_c2_chk
        '
        Me.maininc_arrd_found_c2_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "arrd_found_c2_chk", True))
        Me.maininc_arrd_found_c2_chk.AutoSize = True
        Me.maininc_arrd_found_c2_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_arrd_found_c2_chk.Name = "maininc_arrd_found_c2_chk"
        Me.maininc_arrd_found_c2_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_arrd_found_c2_chk.TabIndex = 0
        Me.maininc_arrd_found_c2_chk.Text = "該当なし"
        Me.maininc_arrd_found_c2_chk.UseVisualStyleBackColor = True
        '
        'maininc_arrd_found_c2_combo
        '
        Me.maininc_arrd_found_c2_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Arrdfoundtbl2BindingSource, "care_exist2", True))
        Me.maininc_arrd_found_c2_combo.DataSource = Me.Preparamst4BindingSource
        Me.maininc_arrd_found_c2_combo.DisplayMember = "prepara_name"
        Me.maininc_arrd_found_c2_combo.FormattingEnabled = True
        Me.maininc_arrd_found_c2_combo.Location = New System.Drawing.Point(77, 18)
        Me.maininc_arrd_found_c2_combo.Name = "maininc_arrd_found_c2_combo"
        Me.maininc_arrd_found_c2_combo.Size = New System.Drawing.Size(100, 20)
        Me.maininc_arrd_found_c2_combo.TabIndex = 1
        Me.maininc_arrd_found_c2_combo.ValueMember = "prepara_name"
        '
        'maininc_arrd_found_c2
        '
        Me.maininc_arrd_found_c2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl2BindingSource, "care_val2", True))
        Me.maininc_arrd_found_c2.Location = New System.Drawing.Point(183, 18)
        Me.maininc_arrd_found_c2.Name = "maininc_arrd_found_c2"
        Me.maininc_arrd_found_c2.Size = New System.Drawing.Size(90, 19)
        Me.maininc_arrd_found_c2.TabIndex = 2
        '
        'maininc_child_lifeeve_tab
        '
        Me.maininc_child_lifeeve_tab.Controls.Add(Me.maininc_child_lifeeve_panel)
        Me.maininc_child_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.maininc_child_lifeeve_tab.Name = "maininc_child_lifeeve_tab"
        Me.maininc_child_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.maininc_child_lifeeve_tab.TabIndex = 11
        Me.maininc_child_lifeeve_tab.Text = "本就労不能　お子様"
        Me.maininc_child_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'maininc_child_lifeeve_panel
        '
        Me.maininc_child_lifeeve_panel.Controls.Add(Me.maininc_child_mar_panel)
        Me.maininc_child_lifeeve_panel.Controls.Add(Me.maininc_child_edu_panel)
        Me.maininc_child_lifeeve_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maininc_child_lifeeve_panel.AutoScroll = True
        Me.maininc_child_lifeeve_panel.Name = "maininc_child_lifeeve_panel"
        Me.maininc_child_lifeeve_panel.TabIndex = 0
        '
        'maininc_child_edu_panel
        '
        Me.maininc_child_edu_panel.AutoSize = True
        Me.maininc_child_edu_panel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.maininc_child_edu_panel.Controls.Add(Me.maininc_child_edu_group)
        Me.maininc_child_edu_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_child_edu_panel.Location = New System.Drawing.Point(3, 3)
        Me.maininc_child_edu_panel.Name = "maininc_child_edu_panel"
        Me.maininc_child_edu_panel.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.maininc_child_edu_panel.Size = New System.Drawing.Size(969, 1111)
        Me.maininc_child_edu_panel.TabIndex = 0
        '
        'maininc_child_edu_group
        '
        Me.maininc_child_edu_group.AutoSize = True
        Me.maininc_child_edu_group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_child_edu_chk)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_child_edu_kind_att_label)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_child_edu_all_panel)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu8)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu7)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu6)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu5)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu4)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu3)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu2)
        Me.maininc_child_edu_group.Controls.Add(Me.maininc_chi_edu1)
        Me.maininc_child_edu_group.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_child_edu_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_child_edu_group.Name = "maininc_child_edu_group"
        Me.maininc_child_edu_group.Padding = New System.Windows.Forms.Padding(6, 25, 6, 6)
        Me.maininc_child_edu_group.Size = New System.Drawing.Size(963, 1101)
        Me.maininc_child_edu_group.TabIndex = 0
        Me.maininc_child_edu_group.TabStop = False
        Me.maininc_child_edu_group.Text = " お子様の教育 "
        '
        'maininc_child_edu_chk
        '
        Me.maininc_child_edu_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "child_edu_chk", True))
        Me.maininc_child_edu_chk.AutoSize = True
        Me.maininc_child_edu_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_child_edu_chk.Name = "maininc_child_edu_chk"
        Me.maininc_child_edu_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_child_edu_chk.TabIndex = 0
        Me.maininc_child_edu_chk.Text = "該当なし"
        Me.maininc_child_edu_chk.UseVisualStyleBackColor = True
        '
        'maininc_child_edu_kind_att_label
        '
        Me.maininc_child_edu_kind_att_label.AutoSize = True
        Me.maininc_child_edu_kind_att_label.Location = New System.Drawing.Point(77, 22)
        Me.maininc_child_edu_kind_att_label.Name = "maininc_child_edu_kind_att_label"
        Me.maininc_child_edu_kind_att_label.Size = New System.Drawing.Size(290, 12)
        Me.maininc_child_edu_kind_att_label.TabIndex = 1
        Me.maininc_child_edu_kind_att_label.Text = "※幼稚園から大学までの教育費を入力してください。"
        '
        'maininc_chi_edu1
        '
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_grade_label1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_year_label1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_year_text1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_status_label1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_status_combo1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_fs_age_label1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_age_label1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_fsno_label1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_fsno_text1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_school_type_panel1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_school_val_panel1)
        Me.maininc_chi_edu1.Controls.Add(Me.maininc_chi_edu_all_val_panel1)
        Me.maininc_chi_edu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu1.Location = New System.Drawing.Point(6, 38)
        Me.maininc_chi_edu1.Name = "maininc_chi_edu1"
        Me.maininc_chi_edu1.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu1.TabIndex = 2
        '
        'maininc_chi_edu_grade_label1
        '
        Me.maininc_chi_edu_grade_label1.AutoSize = True
        Me.maininc_chi_edu_grade_label1.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label1.Name = "maininc_chi_edu_grade_label1"
        Me.maininc_chi_edu_grade_label1.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label1.TabIndex = 0
        Me.maininc_chi_edu_grade_label1.Text = "年生"
        '
        'maininc_chi_edu_year_label1
        '
        Me.maininc_chi_edu_year_label1.AutoSize = True
        Me.maininc_chi_edu_year_label1.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label1.Name = "maininc_chi_edu_year_label1"
        Me.maininc_chi_edu_year_label1.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label1.TabIndex = 1
        Me.maininc_chi_edu_year_label1.Text = "学年"
        '
        'maininc_chi_edu_year_text1
        '
        Me.maininc_chi_edu_year_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text1.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text1.Name = "maininc_chi_edu_year_text1"
        Me.maininc_chi_edu_year_text1.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text1.TabIndex = 2
        '
        'maininc_chi_edu_status_label1
        '
        Me.maininc_chi_edu_status_label1.AutoSize = True
        Me.maininc_chi_edu_status_label1.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label1.Name = "maininc_chi_edu_status_label1"
        Me.maininc_chi_edu_status_label1.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label1.TabIndex = 3
        Me.maininc_chi_edu_status_label1.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo1
        '
        Me.maininc_chi_edu_status_combo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo1.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo1.Name = "maininc_chi_edu_status_combo1"
        Me.maininc_chi_edu_status_combo1.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo1.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label1
        '
        Me.maininc_chi_edu_fs_age_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label1.AutoSize = True
        Me.maininc_chi_edu_fs_age_label1.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label1.Name = "maininc_chi_edu_fs_age_label1"
        Me.maininc_chi_edu_fs_age_label1.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label1.TabIndex = 5
        '
        'maininc_chi_edu_age_label1
        '
        Me.maininc_chi_edu_age_label1.AutoSize = True
        Me.maininc_chi_edu_age_label1.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label1.Name = "maininc_chi_edu_age_label1"
        Me.maininc_chi_edu_age_label1.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label1.TabIndex = 6
        Me.maininc_chi_edu_age_label1.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label1
        '
        Me.maininc_chi_edu_fsno_label1.AutoSize = True
        Me.maininc_chi_edu_fsno_label1.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label1.Name = "maininc_chi_edu_fsno_label1"
        Me.maininc_chi_edu_fsno_label1.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label1.TabIndex = 7
        Me.maininc_chi_edu_fsno_label1.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text1
        '
        Me.maininc_chi_edu_fsno_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text1.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text1.Name = "maininc_chi_edu_fsno_text1"
        Me.maininc_chi_edu_fsno_text1.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text1.TabIndex = 8
        '
        'maininc_chi_edu_school_type_panel1
        '
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_area_mno1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_area_label1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_study_mno1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_colleges_label1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_college_mno1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_high_school_mno1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_mid_school_mno1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_ele_school_mno1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_kind_school_mno1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_school_type_label1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_college_label1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_high_school_label1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_mid_school_label1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_ele_school_label1)
        Me.maininc_chi_edu_school_type_panel1.Controls.Add(Me.maininc_chi_edu_kind_school_label1)
        Me.maininc_chi_edu_school_type_panel1.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel1.Name = "maininc_chi_edu_school_type_panel1"
        Me.maininc_chi_edu_school_type_panel1.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel1.TabIndex = 9
        '
        'maininc_chi_edu_area_mno1
        '
        Me.maininc_chi_edu_area_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_1BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno1.DataSource = Me.Areamst3BindingSource1
        Me.maininc_chi_edu_area_mno1.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno1.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno1.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno1.Name = "maininc_chi_edu_area_mno1"
        Me.maininc_chi_edu_area_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno1.TabIndex = 0
        Me.maininc_chi_edu_area_mno1.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label1
        '
        Me.maininc_chi_edu_area_label1.AutoSize = True
        Me.maininc_chi_edu_area_label1.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label1.Name = "maininc_chi_edu_area_label1"
        Me.maininc_chi_edu_area_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label1.TabIndex = 1
        Me.maininc_chi_edu_area_label1.Text = "住まい"
        '
        'maininc_chi_edu_study_mno1
        '
        Me.maininc_chi_edu_study_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_1BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno1.DataSource = Me.Studymst3BindingSource1
        Me.maininc_chi_edu_study_mno1.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno1.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno1.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno1.Name = "maininc_chi_edu_study_mno1"
        Me.maininc_chi_edu_study_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno1.TabIndex = 2
        Me.maininc_chi_edu_study_mno1.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label1
        '
        Me.maininc_chi_edu_colleges_label1.AutoSize = True
        Me.maininc_chi_edu_colleges_label1.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label1.Name = "maininc_chi_edu_colleges_label1"
        Me.maininc_chi_edu_colleges_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label1.TabIndex = 3
        Me.maininc_chi_edu_colleges_label1.Text = "学部"
        '
        'maininc_chi_edu_college_mno1
        '
        Me.maininc_chi_edu_college_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_1BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno1.DataSource = Me.Collengemst3BindingSource1
        Me.maininc_chi_edu_college_mno1.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno1.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno1.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno1.Name = "maininc_chi_edu_college_mno1"
        Me.maininc_chi_edu_college_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno1.TabIndex = 4
        Me.maininc_chi_edu_college_mno1.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno1
        '
        Me.maininc_chi_edu_high_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_1BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno1.DataSource = Me.SchoolmstmiBindingSource
        Me.maininc_chi_edu_high_school_mno1.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno1.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno1.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno1.Name = "maininc_chi_edu_high_school_mno1"
        Me.maininc_chi_edu_high_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno1.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno1.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno1
        '
        Me.maininc_chi_edu_mid_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_1BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno1.DataSource = Me.Schoolmstmi1BindingSource1
        Me.maininc_chi_edu_mid_school_mno1.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno1.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno1.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno1.Name = "maininc_chi_edu_mid_school_mno1"
        Me.maininc_chi_edu_mid_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno1.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno1.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno1
        '
        Me.maininc_chi_edu_ele_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_1BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno1.DataSource = Me.Schoolmstmi2BindingSource1
        Me.maininc_chi_edu_ele_school_mno1.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno1.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno1.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno1.Name = "maininc_chi_edu_ele_school_mno1"
        Me.maininc_chi_edu_ele_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno1.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno1.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno1
        '
        Me.maininc_chi_edu_kind_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_1BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno1.DataSource = Me.Schoolmstmi3BindingSource1
        Me.maininc_chi_edu_kind_school_mno1.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno1.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno1.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno1.Name = "maininc_chi_edu_kind_school_mno1"
        Me.maininc_chi_edu_kind_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno1.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno1.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label1
        '
        Me.maininc_chi_edu_school_type_label1.AutoSize = True
        Me.maininc_chi_edu_school_type_label1.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label1.Name = "maininc_chi_edu_school_type_label1"
        Me.maininc_chi_edu_school_type_label1.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label1.TabIndex = 9
        Me.maininc_chi_edu_school_type_label1.Text = "学校種別"
        '
        'maininc_chi_edu_college_label1
        '
        Me.maininc_chi_edu_college_label1.AutoSize = True
        Me.maininc_chi_edu_college_label1.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label1.Name = "maininc_chi_edu_college_label1"
        Me.maininc_chi_edu_college_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label1.TabIndex = 10
        Me.maininc_chi_edu_college_label1.Text = "大学"
        '
        'maininc_chi_edu_high_school_label1
        '
        Me.maininc_chi_edu_high_school_label1.AutoSize = True
        Me.maininc_chi_edu_high_school_label1.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label1.Name = "maininc_chi_edu_high_school_label1"
        Me.maininc_chi_edu_high_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label1.TabIndex = 11
        Me.maininc_chi_edu_high_school_label1.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label1
        '
        Me.maininc_chi_edu_mid_school_label1.AutoSize = True
        Me.maininc_chi_edu_mid_school_label1.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label1.Name = "maininc_chi_edu_mid_school_label1"
        Me.maininc_chi_edu_mid_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label1.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label1.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label1
        '
        Me.maininc_chi_edu_ele_school_label1.AutoSize = True
        Me.maininc_chi_edu_ele_school_label1.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label1.Name = "maininc_chi_edu_ele_school_label1"
        Me.maininc_chi_edu_ele_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label1.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label1.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label1
        '
        Me.maininc_chi_edu_kind_school_label1.AutoSize = True
        Me.maininc_chi_edu_kind_school_label1.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label1.Name = "maininc_chi_edu_kind_school_label1"
        Me.maininc_chi_edu_kind_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label1.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label1.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_panel1
        '
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_high_val_det_btn1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_high_val_label1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_mid_val_label1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_ele_val_label1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_kind_val_label1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_school_val_label1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_kind_school_val1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_colleges_val_label1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_college_val_det_btn1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_college_val_label1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_ele_school_val1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_high_school_val1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_mid_school_val1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_college_school_val1)
        Me.maininc_chi_edu_school_val_panel1.Controls.Add(Me.maininc_chi_edu_school_test_val_btn1)
        Me.maininc_chi_edu_school_val_panel1.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel1.Name = "maininc_chi_edu_school_val_panel1"
        Me.maininc_chi_edu_school_val_panel1.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel1.TabIndex = 10
        '
        'maininc_chi_edu_high_val_det_btn1
        '
        Me.maininc_chi_edu_high_val_det_btn1.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn1.Name = "maininc_chi_edu_high_val_det_btn1"
        Me.maininc_chi_edu_high_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn1.TabIndex = 0
        Me.maininc_chi_edu_high_val_det_btn1.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label1
        '
        Me.maininc_chi_edu_high_val_label1.AutoSize = True
        Me.maininc_chi_edu_high_val_label1.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label1.Name = "maininc_chi_edu_high_val_label1"
        Me.maininc_chi_edu_high_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label1.TabIndex = 1
        Me.maininc_chi_edu_high_val_label1.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn1
        '
        Me.maininc_chi_edu_mid_val_det_btn1.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn1.Name = "maininc_chi_edu_mid_val_det_btn1"
        Me.maininc_chi_edu_mid_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn1.TabIndex = 2
        Me.maininc_chi_edu_mid_val_det_btn1.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label1
        '
        Me.maininc_chi_edu_mid_val_label1.AutoSize = True
        Me.maininc_chi_edu_mid_val_label1.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label1.Name = "maininc_chi_edu_mid_val_label1"
        Me.maininc_chi_edu_mid_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label1.TabIndex = 3
        Me.maininc_chi_edu_mid_val_label1.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn1
        '
        Me.maininc_chi_edu_ele_val_det_btn1.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn1.Name = "maininc_chi_edu_ele_val_det_btn1"
        Me.maininc_chi_edu_ele_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn1.TabIndex = 4
        Me.maininc_chi_edu_ele_val_det_btn1.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_ele_val_label1
        '
        Me.maininc_chi_edu_ele_val_label1.AutoSize = True
        Me.maininc_chi_edu_ele_val_label1.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_val_label1.Name = "maininc_chi_edu_ele_val_label1"
        Me.maininc_chi_edu_ele_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_val_label1.TabIndex = 5
        Me.maininc_chi_edu_ele_val_label1.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn1
        '
        Me.maininc_chi_edu_kind_val_det_btn1.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn1.Name = "maininc_chi_edu_kind_val_det_btn1"
        Me.maininc_chi_edu_kind_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn1.TabIndex = 6
        Me.maininc_chi_edu_kind_val_det_btn1.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label1
        '
        Me.maininc_chi_edu_kind_val_label1.AutoSize = True
        Me.maininc_chi_edu_kind_val_label1.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label1.Name = "maininc_chi_edu_kind_val_label1"
        Me.maininc_chi_edu_kind_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label1.TabIndex = 7
        Me.maininc_chi_edu_kind_val_label1.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label1
        '
        Me.maininc_chi_edu_school_val_label1.AutoSize = True
        Me.maininc_chi_edu_school_val_label1.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label1.Name = "maininc_chi_edu_school_val_label1"
        Me.maininc_chi_edu_school_val_label1.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label1.TabIndex = 8
        Me.maininc_chi_edu_school_val_label1.Text = "教育費"
        '
        'maininc_chi_edu_kind_school_val1
        '
        Me.maininc_chi_edu_kind_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val1.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val1.Name = "maininc_chi_edu_kind_school_val1"
        Me.maininc_chi_edu_kind_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val1.TabIndex = 9
        '
        'maininc_chi_edu_colleges_val_label1
        '
        Me.maininc_chi_edu_colleges_val_label1.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label1.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label1.Name = "maininc_chi_edu_colleges_val_label1"
        Me.maininc_chi_edu_colleges_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label1.TabIndex = 10
        Me.maininc_chi_edu_colleges_val_label1.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn1
        '
        Me.maininc_chi_edu_college_val_det_btn1.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn1.Name = "maininc_chi_edu_college_val_det_btn1"
        Me.maininc_chi_edu_college_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn1.TabIndex = 11
        Me.maininc_chi_edu_college_val_det_btn1.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label1
        '
        Me.maininc_chi_edu_college_val_label1.AutoSize = True
        Me.maininc_chi_edu_college_val_label1.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label1.Name = "maininc_chi_edu_college_val_label1"
        Me.maininc_chi_edu_college_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label1.TabIndex = 12
        Me.maininc_chi_edu_college_val_label1.Text = "大学"
        '
        'maininc_chi_edu_ele_school_val1
        '
        Me.maininc_chi_edu_ele_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val1.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val1.Name = "maininc_chi_edu_ele_school_val1"
        Me.maininc_chi_edu_ele_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val1.TabIndex = 13
        '
        'maininc_chi_edu_high_school_val1
        '
        Me.maininc_chi_edu_high_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val1.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val1.Name = "maininc_chi_edu_high_school_val1"
        Me.maininc_chi_edu_high_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val1.TabIndex = 14
        '
        'maininc_chi_edu_mid_school_val1
        '
        Me.maininc_chi_edu_mid_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val1.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val1.Name = "maininc_chi_edu_mid_school_val1"
        Me.maininc_chi_edu_mid_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val1.TabIndex = 15
        '
        'maininc_chi_edu_college_school_val1
        '
        Me.maininc_chi_edu_college_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val1.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val1.Name = "maininc_chi_edu_college_school_val1"
        Me.maininc_chi_edu_college_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val1.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn1
        '
        Me.maininc_chi_edu_school_test_val_btn1.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn1.Name = "maininc_chi_edu_school_test_val_btn1"
        Me.maininc_chi_edu_school_test_val_btn1.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn1.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn1.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn1.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_all_val_panel1
        '
        Me.maininc_chi_edu_all_val_panel1.Controls.Add(Me.maininc_chi_edu_all_vals_label1)
        Me.maininc_chi_edu_all_val_panel1.Controls.Add(Me.maininc_chi_edu_all_val_label1)
        Me.maininc_chi_edu_all_val_panel1.Controls.Add(Me.maininc_chi_edu_all_upval_label1)
        Me.maininc_chi_edu_all_val_panel1.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel1.Name = "maininc_chi_edu_all_val_panel1"
        Me.maininc_chi_edu_all_val_panel1.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel1.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label1
        '
        Me.maininc_chi_edu_all_vals_label1.AutoSize = True
        Me.maininc_chi_edu_all_vals_label1.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label1.Name = "maininc_chi_edu_all_vals_label1"
        Me.maininc_chi_edu_all_vals_label1.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label1.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label1.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label1
        '
        Me.maininc_chi_edu_all_val_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label1.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label1.Name = "maininc_chi_edu_all_val_label1"
        Me.maininc_chi_edu_all_val_label1.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label1.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label1
        '
        Me.maininc_chi_edu_all_upval_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_1BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label1.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label1.Name = "maininc_chi_edu_all_upval_label1"
        Me.maininc_chi_edu_all_upval_label1.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label1.TabIndex = 2
        '
        'maininc_chi_edu2
        '
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_grade_label2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_year_label2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_year_text2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_status_label2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_status_combo2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_fs_age_label2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_age_label2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_fsno_label2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_fsno_text2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_school_val_panel2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_school_type_panel2)
        Me.maininc_chi_edu2.Controls.Add(Me.maininc_chi_edu_all_val_panel2)
        Me.maininc_chi_edu2.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu2.Location = New System.Drawing.Point(6, 166)
        Me.maininc_chi_edu2.Name = "maininc_chi_edu2"
        Me.maininc_chi_edu2.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu2.TabIndex = 3
        '
        'maininc_chi_edu_grade_label2
        '
        Me.maininc_chi_edu_grade_label2.AutoSize = True
        Me.maininc_chi_edu_grade_label2.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label2.Name = "maininc_chi_edu_grade_label2"
        Me.maininc_chi_edu_grade_label2.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label2.TabIndex = 0
        Me.maininc_chi_edu_grade_label2.Text = "年生"
        '
        'maininc_chi_edu_year_label2
        '
        Me.maininc_chi_edu_year_label2.AutoSize = True
        Me.maininc_chi_edu_year_label2.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label2.Name = "maininc_chi_edu_year_label2"
        Me.maininc_chi_edu_year_label2.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label2.TabIndex = 1
        Me.maininc_chi_edu_year_label2.Text = "学年"
        '
        'maininc_chi_edu_year_text2
        '
        Me.maininc_chi_edu_year_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text2.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text2.Name = "maininc_chi_edu_year_text2"
        Me.maininc_chi_edu_year_text2.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text2.TabIndex = 2
        '
        'maininc_chi_edu_status_label2
        '
        Me.maininc_chi_edu_status_label2.AutoSize = True
        Me.maininc_chi_edu_status_label2.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label2.Name = "maininc_chi_edu_status_label2"
        Me.maininc_chi_edu_status_label2.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label2.TabIndex = 3
        Me.maininc_chi_edu_status_label2.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo2
        '
        Me.maininc_chi_edu_status_combo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo2.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo2.Name = "maininc_chi_edu_status_combo2"
        Me.maininc_chi_edu_status_combo2.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo2.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label2
        '
        Me.maininc_chi_edu_fs_age_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label2.AutoSize = True
        Me.maininc_chi_edu_fs_age_label2.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label2.Name = "maininc_chi_edu_fs_age_label2"
        Me.maininc_chi_edu_fs_age_label2.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label2.TabIndex = 5
        '
        'maininc_chi_edu_age_label2
        '
        Me.maininc_chi_edu_age_label2.AutoSize = True
        Me.maininc_chi_edu_age_label2.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label2.Name = "maininc_chi_edu_age_label2"
        Me.maininc_chi_edu_age_label2.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label2.TabIndex = 6
        Me.maininc_chi_edu_age_label2.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label2
        '
        Me.maininc_chi_edu_fsno_label2.AutoSize = True
        Me.maininc_chi_edu_fsno_label2.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label2.Name = "maininc_chi_edu_fsno_label2"
        Me.maininc_chi_edu_fsno_label2.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label2.TabIndex = 7
        Me.maininc_chi_edu_fsno_label2.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text2
        '
        Me.maininc_chi_edu_fsno_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text2.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text2.Name = "maininc_chi_edu_fsno_text2"
        Me.maininc_chi_edu_fsno_text2.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text2.TabIndex = 8
        '
        'maininc_chi_edu_school_val_panel2
        '
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_kind_school_val2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_colleges_val_label2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_college_val_det_btn2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_college_val_label2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_high_val_det_btn2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_high_val_label2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_mid_val_label2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_ele_val_label2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_kind_val_label2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_school_val_label2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_ele_school_val2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_mid_school_val2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_high_school_val2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_college_school_val2)
        Me.maininc_chi_edu_school_val_panel2.Controls.Add(Me.maininc_chi_edu_school_test_val_btn2)
        Me.maininc_chi_edu_school_val_panel2.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel2.Name = "maininc_chi_edu_school_val_panel2"
        Me.maininc_chi_edu_school_val_panel2.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel2.TabIndex = 9
        '
        'maininc_chi_edu_kind_school_val2
        '
        Me.maininc_chi_edu_kind_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val2.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val2.Name = "maininc_chi_edu_kind_school_val2"
        Me.maininc_chi_edu_kind_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val2.TabIndex = 0
        '
        'maininc_chi_edu_colleges_val_label2
        '
        Me.maininc_chi_edu_colleges_val_label2.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label2.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label2.Name = "maininc_chi_edu_colleges_val_label2"
        Me.maininc_chi_edu_colleges_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label2.TabIndex = 1
        Me.maininc_chi_edu_colleges_val_label2.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn2
        '
        Me.maininc_chi_edu_college_val_det_btn2.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn2.Name = "maininc_chi_edu_college_val_det_btn2"
        Me.maininc_chi_edu_college_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn2.TabIndex = 2
        Me.maininc_chi_edu_college_val_det_btn2.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label2
        '
        Me.maininc_chi_edu_college_val_label2.AutoSize = True
        Me.maininc_chi_edu_college_val_label2.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label2.Name = "maininc_chi_edu_college_val_label2"
        Me.maininc_chi_edu_college_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label2.TabIndex = 3
        Me.maininc_chi_edu_college_val_label2.Text = "大学"
        '
        'maininc_chi_edu_high_val_det_btn2
        '
        Me.maininc_chi_edu_high_val_det_btn2.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn2.Name = "maininc_chi_edu_high_val_det_btn2"
        Me.maininc_chi_edu_high_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn2.TabIndex = 4
        Me.maininc_chi_edu_high_val_det_btn2.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label2
        '
        Me.maininc_chi_edu_high_val_label2.AutoSize = True
        Me.maininc_chi_edu_high_val_label2.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label2.Name = "maininc_chi_edu_high_val_label2"
        Me.maininc_chi_edu_high_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label2.TabIndex = 5
        Me.maininc_chi_edu_high_val_label2.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn2
        '
        Me.maininc_chi_edu_mid_val_det_btn2.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn2.Name = "maininc_chi_edu_mid_val_det_btn2"
        Me.maininc_chi_edu_mid_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn2.TabIndex = 6
        Me.maininc_chi_edu_mid_val_det_btn2.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label2
        '
        Me.maininc_chi_edu_mid_val_label2.AutoSize = True
        Me.maininc_chi_edu_mid_val_label2.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label2.Name = "maininc_chi_edu_mid_val_label2"
        Me.maininc_chi_edu_mid_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label2.TabIndex = 7
        Me.maininc_chi_edu_mid_val_label2.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn2
        '
        Me.maininc_chi_edu_ele_val_det_btn2.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn2.Name = "maininc_chi_edu_ele_val_det_btn2"
        Me.maininc_chi_edu_ele_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn2.TabIndex = 8
        Me.maininc_chi_edu_ele_val_det_btn2.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_ele_val_label2
        '
        Me.maininc_chi_edu_ele_val_label2.AutoSize = True
        Me.maininc_chi_edu_ele_val_label2.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_val_label2.Name = "maininc_chi_edu_ele_val_label2"
        Me.maininc_chi_edu_ele_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_val_label2.TabIndex = 9
        Me.maininc_chi_edu_ele_val_label2.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn2
        '
        Me.maininc_chi_edu_kind_val_det_btn2.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn2.Name = "maininc_chi_edu_kind_val_det_btn2"
        Me.maininc_chi_edu_kind_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn2.TabIndex = 10
        Me.maininc_chi_edu_kind_val_det_btn2.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label2
        '
        Me.maininc_chi_edu_kind_val_label2.AutoSize = True
        Me.maininc_chi_edu_kind_val_label2.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label2.Name = "maininc_chi_edu_kind_val_label2"
        Me.maininc_chi_edu_kind_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label2.TabIndex = 11
        Me.maininc_chi_edu_kind_val_label2.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label2
        '
        Me.maininc_chi_edu_school_val_label2.AutoSize = True
        Me.maininc_chi_edu_school_val_label2.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label2.Name = "maininc_chi_edu_school_val_label2"
        Me.maininc_chi_edu_school_val_label2.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label2.TabIndex = 12
        Me.maininc_chi_edu_school_val_label2.Text = "教育費"
        '
        'maininc_chi_edu_ele_school_val2
        '
        Me.maininc_chi_edu_ele_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val2.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val2.Name = "maininc_chi_edu_ele_school_val2"
        Me.maininc_chi_edu_ele_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val2.TabIndex = 13
        '
        'maininc_chi_edu_mid_school_val2
        '
        Me.maininc_chi_edu_mid_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val2.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val2.Name = "maininc_chi_edu_mid_school_val2"
        Me.maininc_chi_edu_mid_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val2.TabIndex = 14
        '
        'maininc_chi_edu_high_school_val2
        '
        Me.maininc_chi_edu_high_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val2.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val2.Name = "maininc_chi_edu_high_school_val2"
        Me.maininc_chi_edu_high_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val2.TabIndex = 15
        '
        'maininc_chi_edu_college_school_val2
        '
        Me.maininc_chi_edu_college_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val2.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val2.Name = "maininc_chi_edu_college_school_val2"
        Me.maininc_chi_edu_college_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val2.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn2
        '
        Me.maininc_chi_edu_school_test_val_btn2.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn2.Name = "maininc_chi_edu_school_test_val_btn2"
        Me.maininc_chi_edu_school_test_val_btn2.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn2.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn2.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn2.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_school_type_panel2
        '
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_area_mno2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_area_label2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_study_mno2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_colleges_label2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_college_mno2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_high_school_mno2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_mid_school_mno2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_ele_school_mno2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_kind_school_mno2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_school_type_label2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_college_label2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_high_school_label2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_mid_school_label2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_ele_school_label2)
        Me.maininc_chi_edu_school_type_panel2.Controls.Add(Me.maininc_chi_edu_kind_school_label2)
        Me.maininc_chi_edu_school_type_panel2.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel2.Name = "maininc_chi_edu_school_type_panel2"
        Me.maininc_chi_edu_school_type_panel2.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel2.TabIndex = 10
        '
        'maininc_chi_edu_area_mno2
        '
        Me.maininc_chi_edu_area_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_2BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno2.DataSource = Me.Areamst13BindingSource
        Me.maininc_chi_edu_area_mno2.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno2.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno2.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno2.Name = "maininc_chi_edu_area_mno2"
        Me.maininc_chi_edu_area_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno2.TabIndex = 0
        Me.maininc_chi_edu_area_mno2.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label2
        '
        Me.maininc_chi_edu_area_label2.AutoSize = True
        Me.maininc_chi_edu_area_label2.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label2.Name = "maininc_chi_edu_area_label2"
        Me.maininc_chi_edu_area_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label2.TabIndex = 1
        Me.maininc_chi_edu_area_label2.Text = "住まい"
        '
        'maininc_chi_edu_study_mno2
        '
        Me.maininc_chi_edu_study_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_2BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno2.DataSource = Me.Studymst13BindingSource
        Me.maininc_chi_edu_study_mno2.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno2.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno2.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno2.Name = "maininc_chi_edu_study_mno2"
        Me.maininc_chi_edu_study_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno2.TabIndex = 2
        Me.maininc_chi_edu_study_mno2.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label2
        '
        Me.maininc_chi_edu_colleges_label2.AutoSize = True
        Me.maininc_chi_edu_colleges_label2.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label2.Name = "maininc_chi_edu_colleges_label2"
        Me.maininc_chi_edu_colleges_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label2.TabIndex = 3
        Me.maininc_chi_edu_colleges_label2.Text = "学部"
        '
        'maininc_chi_edu_college_mno2
        '
        Me.maininc_chi_edu_college_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_2BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno2.DataSource = Me.Collengemst13BindingSource
        Me.maininc_chi_edu_college_mno2.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno2.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno2.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno2.Name = "maininc_chi_edu_college_mno2"
        Me.maininc_chi_edu_college_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno2.TabIndex = 4
        Me.maininc_chi_edu_college_mno2.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno2
        '
        Me.maininc_chi_edu_high_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_2BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno2.DataSource = Me.Schoolmstmi1BindingSource
        Me.maininc_chi_edu_high_school_mno2.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno2.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno2.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno2.Name = "maininc_chi_edu_high_school_mno2"
        Me.maininc_chi_edu_high_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno2.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno2.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno2
        '
        Me.maininc_chi_edu_mid_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_2BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno2.DataSource = Me.Schoolmstmi11BindingSource
        Me.maininc_chi_edu_mid_school_mno2.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno2.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno2.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno2.Name = "maininc_chi_edu_mid_school_mno2"
        Me.maininc_chi_edu_mid_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno2.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno2.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno2
        '
        Me.maininc_chi_edu_ele_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_2BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno2.DataSource = Me.Schoolmstmi12BindingSource
        Me.maininc_chi_edu_ele_school_mno2.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno2.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno2.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno2.Name = "maininc_chi_edu_ele_school_mno2"
        Me.maininc_chi_edu_ele_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno2.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno2.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno2
        '
        Me.maininc_chi_edu_kind_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_2BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno2.DataSource = Me.Schoolmstmi13BindingSource
        Me.maininc_chi_edu_kind_school_mno2.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno2.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno2.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno2.Name = "maininc_chi_edu_kind_school_mno2"
        Me.maininc_chi_edu_kind_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno2.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno2.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label2
        '
        Me.maininc_chi_edu_school_type_label2.AutoSize = True
        Me.maininc_chi_edu_school_type_label2.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label2.Name = "maininc_chi_edu_school_type_label2"
        Me.maininc_chi_edu_school_type_label2.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label2.TabIndex = 9
        Me.maininc_chi_edu_school_type_label2.Text = "学校種別"
        '
        'maininc_chi_edu_college_label2
        '
        Me.maininc_chi_edu_college_label2.AutoSize = True
        Me.maininc_chi_edu_college_label2.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label2.Name = "maininc_chi_edu_college_label2"
        Me.maininc_chi_edu_college_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label2.TabIndex = 10
        Me.maininc_chi_edu_college_label2.Text = "大学"
        '
        'maininc_chi_edu_high_school_label2
        '
        Me.maininc_chi_edu_high_school_label2.AutoSize = True
        Me.maininc_chi_edu_high_school_label2.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label2.Name = "maininc_chi_edu_high_school_label2"
        Me.maininc_chi_edu_high_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label2.TabIndex = 11
        Me.maininc_chi_edu_high_school_label2.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label2
        '
        Me.maininc_chi_edu_mid_school_label2.AutoSize = True
        Me.maininc_chi_edu_mid_school_label2.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label2.Name = "maininc_chi_edu_mid_school_label2"
        Me.maininc_chi_edu_mid_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label2.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label2.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label2
        '
        Me.maininc_chi_edu_ele_school_label2.AutoSize = True
        Me.maininc_chi_edu_ele_school_label2.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label2.Name = "maininc_chi_edu_ele_school_label2"
        Me.maininc_chi_edu_ele_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label2.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label2.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label2
        '
        Me.maininc_chi_edu_kind_school_label2.AutoSize = True
        Me.maininc_chi_edu_kind_school_label2.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label2.Name = "maininc_chi_edu_kind_school_label2"
        Me.maininc_chi_edu_kind_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label2.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label2.Text = "幼稚園"
        '
        'maininc_chi_edu_all_val_panel2
        '
        Me.maininc_chi_edu_all_val_panel2.Controls.Add(Me.maininc_chi_edu_all_vals_label2)
        Me.maininc_chi_edu_all_val_panel2.Controls.Add(Me.maininc_chi_edu_all_val_label2)
        Me.maininc_chi_edu_all_val_panel2.Controls.Add(Me.maininc_chi_edu_all_upval_label2)
        Me.maininc_chi_edu_all_val_panel2.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel2.Name = "maininc_chi_edu_all_val_panel2"
        Me.maininc_chi_edu_all_val_panel2.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel2.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label2
        '
        Me.maininc_chi_edu_all_vals_label2.AutoSize = True
        Me.maininc_chi_edu_all_vals_label2.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label2.Name = "maininc_chi_edu_all_vals_label2"
        Me.maininc_chi_edu_all_vals_label2.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label2.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label2.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label2
        '
        Me.maininc_chi_edu_all_val_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label2.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label2.Name = "maininc_chi_edu_all_val_label2"
        Me.maininc_chi_edu_all_val_label2.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label2.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label2
        '
        Me.maininc_chi_edu_all_upval_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_2BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label2.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label2.Name = "maininc_chi_edu_all_upval_label2"
        Me.maininc_chi_edu_all_upval_label2.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label2.TabIndex = 2
        '
        'maininc_chi_edu3
        '
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_grade_label3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_year_label3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_year_text3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_status_label3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_status_combo3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_fs_age_label3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_age_label3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_fsno_label3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_fsno_text3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_school_val_panel3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_school_type_panel3)
        Me.maininc_chi_edu3.Controls.Add(Me.maininc_chi_edu_all_val_panel3)
        Me.maininc_chi_edu3.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu3.Location = New System.Drawing.Point(6, 294)
        Me.maininc_chi_edu3.Name = "maininc_chi_edu3"
        Me.maininc_chi_edu3.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu3.TabIndex = 4
        '
        'maininc_chi_edu_grade_label3
        '
        Me.maininc_chi_edu_grade_label3.AutoSize = True
        Me.maininc_chi_edu_grade_label3.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label3.Name = "maininc_chi_edu_grade_label3"
        Me.maininc_chi_edu_grade_label3.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label3.TabIndex = 0
        Me.maininc_chi_edu_grade_label3.Text = "年生"
        '
        'maininc_chi_edu_year_label3
        '
        Me.maininc_chi_edu_year_label3.AutoSize = True
        Me.maininc_chi_edu_year_label3.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label3.Name = "maininc_chi_edu_year_label3"
        Me.maininc_chi_edu_year_label3.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label3.TabIndex = 1
        Me.maininc_chi_edu_year_label3.Text = "学年"
        '
        'maininc_chi_edu_year_text3
        '
        Me.maininc_chi_edu_year_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text3.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text3.Name = "maininc_chi_edu_year_text3"
        Me.maininc_chi_edu_year_text3.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text3.TabIndex = 2
        '
        'maininc_chi_edu_status_label3
        '
        Me.maininc_chi_edu_status_label3.AutoSize = True
        Me.maininc_chi_edu_status_label3.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label3.Name = "maininc_chi_edu_status_label3"
        Me.maininc_chi_edu_status_label3.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label3.TabIndex = 3
        Me.maininc_chi_edu_status_label3.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo3
        '
        Me.maininc_chi_edu_status_combo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo3.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo3.Name = "maininc_chi_edu_status_combo3"
        Me.maininc_chi_edu_status_combo3.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo3.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label3
        '
        Me.maininc_chi_edu_fs_age_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label3.AutoSize = True
        Me.maininc_chi_edu_fs_age_label3.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label3.Name = "maininc_chi_edu_fs_age_label3"
        Me.maininc_chi_edu_fs_age_label3.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label3.TabIndex = 5
        '
        'maininc_chi_edu_age_label3
        '
        Me.maininc_chi_edu_age_label3.AutoSize = True
        Me.maininc_chi_edu_age_label3.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label3.Name = "maininc_chi_edu_age_label3"
        Me.maininc_chi_edu_age_label3.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label3.TabIndex = 6
        Me.maininc_chi_edu_age_label3.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label3
        '
        Me.maininc_chi_edu_fsno_label3.AutoSize = True
        Me.maininc_chi_edu_fsno_label3.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label3.Name = "maininc_chi_edu_fsno_label3"
        Me.maininc_chi_edu_fsno_label3.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label3.TabIndex = 7
        Me.maininc_chi_edu_fsno_label3.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text3
        '
        Me.maininc_chi_edu_fsno_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text3.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text3.Name = "maininc_chi_edu_fsno_text3"
        Me.maininc_chi_edu_fsno_text3.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text3.TabIndex = 8
        '
        'maininc_chi_edu_school_val_panel3
        '
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_college_school_val3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_kind_school_val3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_colleges_val_label3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_college_val_det_btn3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_college_val_label3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_high_val_det_btn3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_high_val_label3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_mid_val_label3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_ele_val_label3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_kind_val_label3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_school_val_label3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_ele_school_val3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_mid_school_val3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_high_school_val3)
        Me.maininc_chi_edu_school_val_panel3.Controls.Add(Me.maininc_chi_edu_school_test_val_btn3)
        Me.maininc_chi_edu_school_val_panel3.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel3.Name = "maininc_chi_edu_school_val_panel3"
        Me.maininc_chi_edu_school_val_panel3.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel3.TabIndex = 9
        '
        'maininc_chi_edu_college_school_val3
        '
        Me.maininc_chi_edu_college_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val3.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val3.Name = "maininc_chi_edu_college_school_val3"
        Me.maininc_chi_edu_college_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val3.TabIndex = 0
        '
        'maininc_chi_edu_kind_school_val3
        '
        Me.maininc_chi_edu_kind_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val3.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val3.Name = "maininc_chi_edu_kind_school_val3"
        Me.maininc_chi_edu_kind_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val3.TabIndex = 1
        '
        'maininc_chi_edu_colleges_val_label3
        '
        Me.maininc_chi_edu_colleges_val_label3.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label3.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label3.Name = "maininc_chi_edu_colleges_val_label3"
        Me.maininc_chi_edu_colleges_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label3.TabIndex = 2
        Me.maininc_chi_edu_colleges_val_label3.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn3
        '
        Me.maininc_chi_edu_college_val_det_btn3.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn3.Name = "maininc_chi_edu_college_val_det_btn3"
        Me.maininc_chi_edu_college_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn3.TabIndex = 3
        Me.maininc_chi_edu_college_val_det_btn3.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label3
        '
        Me.maininc_chi_edu_college_val_label3.AutoSize = True
        Me.maininc_chi_edu_college_val_label3.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label3.Name = "maininc_chi_edu_college_val_label3"
        Me.maininc_chi_edu_college_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label3.TabIndex = 4
        Me.maininc_chi_edu_college_val_label3.Text = "大学"
        '
        'maininc_chi_edu_high_val_det_btn3
        '
        Me.maininc_chi_edu_high_val_det_btn3.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn3.Name = "maininc_chi_edu_high_val_det_btn3"
        Me.maininc_chi_edu_high_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn3.TabIndex = 5
        Me.maininc_chi_edu_high_val_det_btn3.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label3
        '
        Me.maininc_chi_edu_high_val_label3.AutoSize = True
        Me.maininc_chi_edu_high_val_label3.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label3.Name = "maininc_chi_edu_high_val_label3"
        Me.maininc_chi_edu_high_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label3.TabIndex = 6
        Me.maininc_chi_edu_high_val_label3.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn3
        '
        Me.maininc_chi_edu_mid_val_det_btn3.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn3.Name = "maininc_chi_edu_mid_val_det_btn3"
        Me.maininc_chi_edu_mid_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn3.TabIndex = 7
        Me.maininc_chi_edu_mid_val_det_btn3.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label3
        '
        Me.maininc_chi_edu_mid_val_label3.AutoSize = True
        Me.maininc_chi_edu_mid_val_label3.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label3.Name = "maininc_chi_edu_mid_val_label3"
        Me.maininc_chi_edu_mid_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label3.TabIndex = 8
        Me.maininc_chi_edu_mid_val_label3.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn3
        '
        Me.maininc_chi_edu_ele_val_det_btn3.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn3.Name = "maininc_chi_edu_ele_val_det_btn3"
        Me.maininc_chi_edu_ele_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn3.TabIndex = 9
        Me.maininc_chi_edu_ele_val_det_btn3.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_ele_val_label3
        '
        Me.maininc_chi_edu_ele_val_label3.AutoSize = True
        Me.maininc_chi_edu_ele_val_label3.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_val_label3.Name = "maininc_chi_edu_ele_val_label3"
        Me.maininc_chi_edu_ele_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_val_label3.TabIndex = 10
        Me.maininc_chi_edu_ele_val_label3.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn3
        '
        Me.maininc_chi_edu_kind_val_det_btn3.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn3.Name = "maininc_chi_edu_kind_val_det_btn3"
        Me.maininc_chi_edu_kind_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn3.TabIndex = 11
        Me.maininc_chi_edu_kind_val_det_btn3.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label3
        '
        Me.maininc_chi_edu_kind_val_label3.AutoSize = True
        Me.maininc_chi_edu_kind_val_label3.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label3.Name = "maininc_chi_edu_kind_val_label3"
        Me.maininc_chi_edu_kind_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label3.TabIndex = 12
        Me.maininc_chi_edu_kind_val_label3.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label3
        '
        Me.maininc_chi_edu_school_val_label3.AutoSize = True
        Me.maininc_chi_edu_school_val_label3.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label3.Name = "maininc_chi_edu_school_val_label3"
        Me.maininc_chi_edu_school_val_label3.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label3.TabIndex = 13
        Me.maininc_chi_edu_school_val_label3.Text = "教育費"
        '
        'maininc_chi_edu_ele_school_val3
        '
        Me.maininc_chi_edu_ele_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val3.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val3.Name = "maininc_chi_edu_ele_school_val3"
        Me.maininc_chi_edu_ele_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val3.TabIndex = 14
        '
        'maininc_chi_edu_mid_school_val3
        '
        Me.maininc_chi_edu_mid_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val3.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val3.Name = "maininc_chi_edu_mid_school_val3"
        Me.maininc_chi_edu_mid_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val3.TabIndex = 15
        '
        'maininc_chi_edu_high_school_val3
        '
        Me.maininc_chi_edu_high_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val3.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val3.Name = "maininc_chi_edu_high_school_val3"
        Me.maininc_chi_edu_high_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val3.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn3
        '
        Me.maininc_chi_edu_school_test_val_btn3.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn3.Name = "maininc_chi_edu_school_test_val_btn3"
        Me.maininc_chi_edu_school_test_val_btn3.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn3.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn3.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn3.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_school_type_panel3
        '
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_area_mno3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_area_label3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_study_mno3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_colleges_label3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_college_mno3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_high_school_mno3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_mid_school_mno3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_ele_school_mno3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_kind_school_mno3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_school_type_label3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_college_label3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_high_school_label3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_mid_school_label3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_ele_school_label3)
        Me.maininc_chi_edu_school_type_panel3.Controls.Add(Me.maininc_chi_edu_kind_school_label3)
        Me.maininc_chi_edu_school_type_panel3.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel3.Name = "maininc_chi_edu_school_type_panel3"
        Me.maininc_chi_edu_school_type_panel3.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel3.TabIndex = 10
        '
        'maininc_chi_edu_area_mno3
        '
        Me.maininc_chi_edu_area_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_3BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno3.DataSource = Me.Areamst23BindingSource
        Me.maininc_chi_edu_area_mno3.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno3.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno3.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno3.Name = "maininc_chi_edu_area_mno3"
        Me.maininc_chi_edu_area_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno3.TabIndex = 0
        Me.maininc_chi_edu_area_mno3.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label3
        '
        Me.maininc_chi_edu_area_label3.AutoSize = True
        Me.maininc_chi_edu_area_label3.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label3.Name = "maininc_chi_edu_area_label3"
        Me.maininc_chi_edu_area_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label3.TabIndex = 1
        Me.maininc_chi_edu_area_label3.Text = "住まい"
        '
        'maininc_chi_edu_study_mno3
        '
        Me.maininc_chi_edu_study_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_3BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno3.DataSource = Me.Studymst23BindingSource
        Me.maininc_chi_edu_study_mno3.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno3.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno3.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno3.Name = "maininc_chi_edu_study_mno3"
        Me.maininc_chi_edu_study_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno3.TabIndex = 2
        Me.maininc_chi_edu_study_mno3.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label3
        '
        Me.maininc_chi_edu_colleges_label3.AutoSize = True
        Me.maininc_chi_edu_colleges_label3.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label3.Name = "maininc_chi_edu_colleges_label3"
        Me.maininc_chi_edu_colleges_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label3.TabIndex = 3
        Me.maininc_chi_edu_colleges_label3.Text = "学部"
        '
        'maininc_chi_edu_college_mno3
        '
        Me.maininc_chi_edu_college_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_3BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno3.DataSource = Me.Collengemst23BindingSource
        Me.maininc_chi_edu_college_mno3.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno3.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno3.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno3.Name = "maininc_chi_edu_college_mno3"
        Me.maininc_chi_edu_college_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno3.TabIndex = 4
        Me.maininc_chi_edu_college_mno3.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno3
        '
        Me.maininc_chi_edu_high_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_3BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno3.DataSource = Me.Schoolmstmi2BindingSource
        Me.maininc_chi_edu_high_school_mno3.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno3.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno3.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno3.Name = "maininc_chi_edu_high_school_mno3"
        Me.maininc_chi_edu_high_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno3.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno3.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno3
        '
        Me.maininc_chi_edu_mid_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_3BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno3.DataSource = Me.Schoolmstmi21BindingSource
        Me.maininc_chi_edu_mid_school_mno3.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno3.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno3.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno3.Name = "maininc_chi_edu_mid_school_mno3"
        Me.maininc_chi_edu_mid_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno3.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno3.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno3
        '
        Me.maininc_chi_edu_ele_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_3BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno3.DataSource = Me.Schoolmstmi22BindingSource
        Me.maininc_chi_edu_ele_school_mno3.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno3.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno3.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno3.Name = "maininc_chi_edu_ele_school_mno3"
        Me.maininc_chi_edu_ele_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno3.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno3.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno3
        '
        Me.maininc_chi_edu_kind_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_3BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno3.DataSource = Me.Schoolmstmi23BindingSource
        Me.maininc_chi_edu_kind_school_mno3.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno3.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno3.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno3.Name = "maininc_chi_edu_kind_school_mno3"
        Me.maininc_chi_edu_kind_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno3.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno3.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label3
        '
        Me.maininc_chi_edu_school_type_label3.AutoSize = True
        Me.maininc_chi_edu_school_type_label3.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label3.Name = "maininc_chi_edu_school_type_label3"
        Me.maininc_chi_edu_school_type_label3.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label3.TabIndex = 9
        Me.maininc_chi_edu_school_type_label3.Text = "学校種別"
        '
        'maininc_chi_edu_college_label3
        '
        Me.maininc_chi_edu_college_label3.AutoSize = True
        Me.maininc_chi_edu_college_label3.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label3.Name = "maininc_chi_edu_college_label3"
        Me.maininc_chi_edu_college_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label3.TabIndex = 10
        Me.maininc_chi_edu_college_label3.Text = "大学"
        '
        'maininc_chi_edu_high_school_label3
        '
        Me.maininc_chi_edu_high_school_label3.AutoSize = True
        Me.maininc_chi_edu_high_school_label3.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label3.Name = "maininc_chi_edu_high_school_label3"
        Me.maininc_chi_edu_high_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label3.TabIndex = 11
        Me.maininc_chi_edu_high_school_label3.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label3
        '
        Me.maininc_chi_edu_mid_school_label3.AutoSize = True
        Me.maininc_chi_edu_mid_school_label3.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label3.Name = "maininc_chi_edu_mid_school_label3"
        Me.maininc_chi_edu_mid_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label3.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label3.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label3
        '
        Me.maininc_chi_edu_ele_school_label3.AutoSize = True
        Me.maininc_chi_edu_ele_school_label3.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label3.Name = "maininc_chi_edu_ele_school_label3"
        Me.maininc_chi_edu_ele_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label3.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label3.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label3
        '
        Me.maininc_chi_edu_kind_school_label3.AutoSize = True
        Me.maininc_chi_edu_kind_school_label3.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label3.Name = "maininc_chi_edu_kind_school_label3"
        Me.maininc_chi_edu_kind_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label3.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label3.Text = "幼稚園"
        '
        'maininc_chi_edu_all_val_panel3
        '
        Me.maininc_chi_edu_all_val_panel3.Controls.Add(Me.maininc_chi_edu_all_vals_label3)
        Me.maininc_chi_edu_all_val_panel3.Controls.Add(Me.maininc_chi_edu_all_val_label3)
        Me.maininc_chi_edu_all_val_panel3.Controls.Add(Me.maininc_chi_edu_all_upval_label3)
        Me.maininc_chi_edu_all_val_panel3.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel3.Name = "maininc_chi_edu_all_val_panel3"
        Me.maininc_chi_edu_all_val_panel3.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel3.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label3
        '
        Me.maininc_chi_edu_all_vals_label3.AutoSize = True
        Me.maininc_chi_edu_all_vals_label3.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label3.Name = "maininc_chi_edu_all_vals_label3"
        Me.maininc_chi_edu_all_vals_label3.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label3.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label3.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label3
        '
        Me.maininc_chi_edu_all_val_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label3.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label3.Name = "maininc_chi_edu_all_val_label3"
        Me.maininc_chi_edu_all_val_label3.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label3.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label3
        '
        Me.maininc_chi_edu_all_upval_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_3BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label3.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label3.Name = "maininc_chi_edu_all_upval_label3"
        Me.maininc_chi_edu_all_upval_label3.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label3.TabIndex = 2
        '
        'maininc_chi_edu4
        '
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_grade_label4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_year_label4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_year_text4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_status_label4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_status_combo4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_fs_age_label4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_age_label4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_fsno_label4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_fsno_text4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_school_val_panel4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_school_type_panel4)
        Me.maininc_chi_edu4.Controls.Add(Me.maininc_chi_edu_all_val_panel4)
        Me.maininc_chi_edu4.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu4.Location = New System.Drawing.Point(6, 422)
        Me.maininc_chi_edu4.Name = "maininc_chi_edu4"
        Me.maininc_chi_edu4.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu4.TabIndex = 5
        '
        'maininc_chi_edu_grade_label4
        '
        Me.maininc_chi_edu_grade_label4.AutoSize = True
        Me.maininc_chi_edu_grade_label4.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label4.Name = "maininc_chi_edu_grade_label4"
        Me.maininc_chi_edu_grade_label4.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label4.TabIndex = 0
        Me.maininc_chi_edu_grade_label4.Text = "年生"
        '
        'maininc_chi_edu_year_label4
        '
        Me.maininc_chi_edu_year_label4.AutoSize = True
        Me.maininc_chi_edu_year_label4.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label4.Name = "maininc_chi_edu_year_label4"
        Me.maininc_chi_edu_year_label4.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label4.TabIndex = 1
        Me.maininc_chi_edu_year_label4.Text = "学年"
        '
        'maininc_chi_edu_year_text4
        '
        Me.maininc_chi_edu_year_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text4.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text4.Name = "maininc_chi_edu_year_text4"
        Me.maininc_chi_edu_year_text4.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text4.TabIndex = 2
        '
        'maininc_chi_edu_status_label4
        '
        Me.maininc_chi_edu_status_label4.AutoSize = True
        Me.maininc_chi_edu_status_label4.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label4.Name = "maininc_chi_edu_status_label4"
        Me.maininc_chi_edu_status_label4.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label4.TabIndex = 3
        Me.maininc_chi_edu_status_label4.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo4
        '
        Me.maininc_chi_edu_status_combo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo4.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo4.Name = "maininc_chi_edu_status_combo4"
        Me.maininc_chi_edu_status_combo4.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo4.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label4
        '
        Me.maininc_chi_edu_fs_age_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label4.AutoSize = True
        Me.maininc_chi_edu_fs_age_label4.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label4.Name = "maininc_chi_edu_fs_age_label4"
        Me.maininc_chi_edu_fs_age_label4.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label4.TabIndex = 5
        '
        'maininc_chi_edu_age_label4
        '
        Me.maininc_chi_edu_age_label4.AutoSize = True
        Me.maininc_chi_edu_age_label4.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label4.Name = "maininc_chi_edu_age_label4"
        Me.maininc_chi_edu_age_label4.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label4.TabIndex = 6
        Me.maininc_chi_edu_age_label4.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label4
        '
        Me.maininc_chi_edu_fsno_label4.AutoSize = True
        Me.maininc_chi_edu_fsno_label4.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label4.Name = "maininc_chi_edu_fsno_label4"
        Me.maininc_chi_edu_fsno_label4.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label4.TabIndex = 7
        Me.maininc_chi_edu_fsno_label4.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text4
        '
        Me.maininc_chi_edu_fsno_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text4.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text4.Name = "maininc_chi_edu_fsno_text4"
        Me.maininc_chi_edu_fsno_text4.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text4.TabIndex = 8
        '
        'maininc_chi_edu_school_val_panel4
        '
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_kind_school_val4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_colleges_val_label4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_college_val_det_btn4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_college_val_label4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_high_val_det_btn4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_high_val_label4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_mid_val_label4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_ele_val_label4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_kind_val_label4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_school_val_label4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_ele_school_val4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_mid_school_val4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_high_school_val4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_college_school_val4)
        Me.maininc_chi_edu_school_val_panel4.Controls.Add(Me.maininc_chi_edu_school_test_val_btn4)
        Me.maininc_chi_edu_school_val_panel4.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel4.Name = "maininc_chi_edu_school_val_panel4"
        Me.maininc_chi_edu_school_val_panel4.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel4.TabIndex = 9
        '
        'maininc_chi_edu_kind_school_val4
        '
        Me.maininc_chi_edu_kind_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val4.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val4.Name = "maininc_chi_edu_kind_school_val4"
        Me.maininc_chi_edu_kind_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val4.TabIndex = 0
        '
        'maininc_chi_edu_colleges_val_label4
        '
        Me.maininc_chi_edu_colleges_val_label4.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label4.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label4.Name = "maininc_chi_edu_colleges_val_label4"
        Me.maininc_chi_edu_colleges_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label4.TabIndex = 1
        Me.maininc_chi_edu_colleges_val_label4.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn4
        '
        Me.maininc_chi_edu_college_val_det_btn4.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn4.Name = "maininc_chi_edu_college_val_det_btn4"
        Me.maininc_chi_edu_college_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn4.TabIndex = 2
        Me.maininc_chi_edu_college_val_det_btn4.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label4
        '
        Me.maininc_chi_edu_college_val_label4.AutoSize = True
        Me.maininc_chi_edu_college_val_label4.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label4.Name = "maininc_chi_edu_college_val_label4"
        Me.maininc_chi_edu_college_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label4.TabIndex = 3
        Me.maininc_chi_edu_college_val_label4.Text = "大学"
        '
        'maininc_chi_edu_high_val_det_btn4
        '
        Me.maininc_chi_edu_high_val_det_btn4.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn4.Name = "maininc_chi_edu_high_val_det_btn4"
        Me.maininc_chi_edu_high_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn4.TabIndex = 4
        Me.maininc_chi_edu_high_val_det_btn4.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label4
        '
        Me.maininc_chi_edu_high_val_label4.AutoSize = True
        Me.maininc_chi_edu_high_val_label4.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label4.Name = "maininc_chi_edu_high_val_label4"
        Me.maininc_chi_edu_high_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label4.TabIndex = 5
        Me.maininc_chi_edu_high_val_label4.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn4
        '
        Me.maininc_chi_edu_mid_val_det_btn4.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn4.Name = "maininc_chi_edu_mid_val_det_btn4"
        Me.maininc_chi_edu_mid_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn4.TabIndex = 6
        Me.maininc_chi_edu_mid_val_det_btn4.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label4
        '
        Me.maininc_chi_edu_mid_val_label4.AutoSize = True
        Me.maininc_chi_edu_mid_val_label4.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label4.Name = "maininc_chi_edu_mid_val_label4"
        Me.maininc_chi_edu_mid_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label4.TabIndex = 7
        Me.maininc_chi_edu_mid_val_label4.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn4
        '
        Me.maininc_chi_edu_ele_val_det_btn4.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn4.Name = "maininc_chi_edu_ele_val_det_btn4"
        Me.maininc_chi_edu_ele_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn4.TabIndex = 8
        Me.maininc_chi_edu_ele_val_det_btn4.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_ele_val_label4
        '
        Me.maininc_chi_edu_ele_val_label4.AutoSize = True
        Me.maininc_chi_edu_ele_val_label4.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_val_label4.Name = "maininc_chi_edu_ele_val_label4"
        Me.maininc_chi_edu_ele_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_val_label4.TabIndex = 9
        Me.maininc_chi_edu_ele_val_label4.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn4
        '
        Me.maininc_chi_edu_kind_val_det_btn4.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn4.Name = "maininc_chi_edu_kind_val_det_btn4"
        Me.maininc_chi_edu_kind_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn4.TabIndex = 10
        Me.maininc_chi_edu_kind_val_det_btn4.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label4
        '
        Me.maininc_chi_edu_kind_val_label4.AutoSize = True
        Me.maininc_chi_edu_kind_val_label4.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label4.Name = "maininc_chi_edu_kind_val_label4"
        Me.maininc_chi_edu_kind_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label4.TabIndex = 11
        Me.maininc_chi_edu_kind_val_label4.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label4
        '
        Me.maininc_chi_edu_school_val_label4.AutoSize = True
        Me.maininc_chi_edu_school_val_label4.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label4.Name = "maininc_chi_edu_school_val_label4"
        Me.maininc_chi_edu_school_val_label4.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label4.TabIndex = 12
        Me.maininc_chi_edu_school_val_label4.Text = "教育費"
        '
        'maininc_chi_edu_ele_school_val4
        '
        Me.maininc_chi_edu_ele_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val4.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val4.Name = "maininc_chi_edu_ele_school_val4"
        Me.maininc_chi_edu_ele_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val4.TabIndex = 13
        '
        'maininc_chi_edu_mid_school_val4
        '
        Me.maininc_chi_edu_mid_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val4.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val4.Name = "maininc_chi_edu_mid_school_val4"
        Me.maininc_chi_edu_mid_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val4.TabIndex = 14
        '
        'maininc_chi_edu_high_school_val4
        '
        Me.maininc_chi_edu_high_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val4.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val4.Name = "maininc_chi_edu_high_school_val4"
        Me.maininc_chi_edu_high_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val4.TabIndex = 15
        '
        'maininc_chi_edu_college_school_val4
        '
        Me.maininc_chi_edu_college_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val4.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val4.Name = "maininc_chi_edu_college_school_val4"
        Me.maininc_chi_edu_college_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val4.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn4
        '
        Me.maininc_chi_edu_school_test_val_btn4.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn4.Name = "maininc_chi_edu_school_test_val_btn4"
        Me.maininc_chi_edu_school_test_val_btn4.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn4.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn4.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn4.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_school_type_panel4
        '
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_area_mno4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_area_label4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_study_mno4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_colleges_label4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_college_mno4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_high_school_mno4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_mid_school_mno4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_ele_school_mno4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_kind_school_mno4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_school_type_label4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_college_label4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_high_school_label4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_mid_school_label4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_ele_school_label4)
        Me.maininc_chi_edu_school_type_panel4.Controls.Add(Me.maininc_chi_edu_kind_school_label4)
        Me.maininc_chi_edu_school_type_panel4.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel4.Name = "maininc_chi_edu_school_type_panel4"
        Me.maininc_chi_edu_school_type_panel4.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel4.TabIndex = 10
        '
        'maininc_chi_edu_area_mno4
        '
        Me.maininc_chi_edu_area_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_4BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno4.DataSource = Me.Areamst33BindingSource
        Me.maininc_chi_edu_area_mno4.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno4.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno4.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno4.Name = "maininc_chi_edu_area_mno4"
        Me.maininc_chi_edu_area_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno4.TabIndex = 0
        Me.maininc_chi_edu_area_mno4.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label4
        '
        Me.maininc_chi_edu_area_label4.AutoSize = True
        Me.maininc_chi_edu_area_label4.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label4.Name = "maininc_chi_edu_area_label4"
        Me.maininc_chi_edu_area_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label4.TabIndex = 1
        Me.maininc_chi_edu_area_label4.Text = "住まい"
        '
        'maininc_chi_edu_study_mno4
        '
        Me.maininc_chi_edu_study_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_4BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno4.DataSource = Me.Studymst33BindingSource
        Me.maininc_chi_edu_study_mno4.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno4.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno4.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno4.Name = "maininc_chi_edu_study_mno4"
        Me.maininc_chi_edu_study_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno4.TabIndex = 2
        Me.maininc_chi_edu_study_mno4.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label4
        '
        Me.maininc_chi_edu_colleges_label4.AutoSize = True
        Me.maininc_chi_edu_colleges_label4.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label4.Name = "maininc_chi_edu_colleges_label4"
        Me.maininc_chi_edu_colleges_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label4.TabIndex = 3
        Me.maininc_chi_edu_colleges_label4.Text = "学部"
        '
        'maininc_chi_edu_college_mno4
        '
        Me.maininc_chi_edu_college_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_4BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno4.DataSource = Me.Collengemst33BindingSource
        Me.maininc_chi_edu_college_mno4.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno4.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno4.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno4.Name = "maininc_chi_edu_college_mno4"
        Me.maininc_chi_edu_college_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno4.TabIndex = 4
        Me.maininc_chi_edu_college_mno4.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno4
        '
        Me.maininc_chi_edu_high_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_4BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno4.DataSource = Me.Schoolmstmi3BindingSource
        Me.maininc_chi_edu_high_school_mno4.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno4.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno4.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno4.Name = "maininc_chi_edu_high_school_mno4"
        Me.maininc_chi_edu_high_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno4.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno4.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno4
        '
        Me.maininc_chi_edu_mid_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_4BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno4.DataSource = Me.Schoolmstmi31BindingSource
        Me.maininc_chi_edu_mid_school_mno4.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno4.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno4.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno4.Name = "maininc_chi_edu_mid_school_mno4"
        Me.maininc_chi_edu_mid_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno4.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno4.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno4
        '
        Me.maininc_chi_edu_ele_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_4BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno4.DataSource = Me.Schoolmstmi32BindingSource
        Me.maininc_chi_edu_ele_school_mno4.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno4.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno4.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno4.Name = "maininc_chi_edu_ele_school_mno4"
        Me.maininc_chi_edu_ele_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno4.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno4.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno4
        '
        Me.maininc_chi_edu_kind_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_4BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno4.DataSource = Me.Schoolmstmi33BindingSource
        Me.maininc_chi_edu_kind_school_mno4.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno4.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno4.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno4.Name = "maininc_chi_edu_kind_school_mno4"
        Me.maininc_chi_edu_kind_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno4.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno4.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label4
        '
        Me.maininc_chi_edu_school_type_label4.AutoSize = True
        Me.maininc_chi_edu_school_type_label4.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label4.Name = "maininc_chi_edu_school_type_label4"
        Me.maininc_chi_edu_school_type_label4.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label4.TabIndex = 9
        Me.maininc_chi_edu_school_type_label4.Text = "学校種別"
        '
        'maininc_chi_edu_college_label4
        '
        Me.maininc_chi_edu_college_label4.AutoSize = True
        Me.maininc_chi_edu_college_label4.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label4.Name = "maininc_chi_edu_college_label4"
        Me.maininc_chi_edu_college_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label4.TabIndex = 10
        Me.maininc_chi_edu_college_label4.Text = "大学"
        '
        'maininc_chi_edu_high_school_label4
        '
        Me.maininc_chi_edu_high_school_label4.AutoSize = True
        Me.maininc_chi_edu_high_school_label4.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label4.Name = "maininc_chi_edu_high_school_label4"
        Me.maininc_chi_edu_high_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label4.TabIndex = 11
        Me.maininc_chi_edu_high_school_label4.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label4
        '
        Me.maininc_chi_edu_mid_school_label4.AutoSize = True
        Me.maininc_chi_edu_mid_school_label4.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label4.Name = "maininc_chi_edu_mid_school_label4"
        Me.maininc_chi_edu_mid_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label4.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label4.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label4
        '
        Me.maininc_chi_edu_ele_school_label4.AutoSize = True
        Me.maininc_chi_edu_ele_school_label4.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label4.Name = "maininc_chi_edu_ele_school_label4"
        Me.maininc_chi_edu_ele_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label4.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label4.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label4
        '
        Me.maininc_chi_edu_kind_school_label4.AutoSize = True
        Me.maininc_chi_edu_kind_school_label4.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label4.Name = "maininc_chi_edu_kind_school_label4"
        Me.maininc_chi_edu_kind_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label4.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label4.Text = "幼稚園"
        '
        'maininc_chi_edu_all_val_panel4
        '
        Me.maininc_chi_edu_all_val_panel4.Controls.Add(Me.maininc_chi_edu_all_vals_label4)
        Me.maininc_chi_edu_all_val_panel4.Controls.Add(Me.maininc_chi_edu_all_val_label4)
        Me.maininc_chi_edu_all_val_panel4.Controls.Add(Me.maininc_chi_edu_all_upval_label4)
        Me.maininc_chi_edu_all_val_panel4.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel4.Name = "maininc_chi_edu_all_val_panel4"
        Me.maininc_chi_edu_all_val_panel4.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel4.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label4
        '
        Me.maininc_chi_edu_all_vals_label4.AutoSize = True
        Me.maininc_chi_edu_all_vals_label4.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label4.Name = "maininc_chi_edu_all_vals_label4"
        Me.maininc_chi_edu_all_vals_label4.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label4.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label4.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label4
        '
        Me.maininc_chi_edu_all_val_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label4.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label4.Name = "maininc_chi_edu_all_val_label4"
        Me.maininc_chi_edu_all_val_label4.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label4.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label4
        '
        Me.maininc_chi_edu_all_upval_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_4BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label4.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label4.Name = "maininc_chi_edu_all_upval_label4"
        Me.maininc_chi_edu_all_upval_label4.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label4.TabIndex = 2
        '
        'maininc_chi_edu5
        '
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_grade_label5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_year_label5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_year_text5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_status_label5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_status_combo5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_fs_age_label5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_age_label5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_fsno_label5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_fsno_text5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_school_val_panel5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_school_type_panel5)
        Me.maininc_chi_edu5.Controls.Add(Me.maininc_chi_edu_all_val_panel5)
        Me.maininc_chi_edu5.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu5.Location = New System.Drawing.Point(6, 550)
        Me.maininc_chi_edu5.Name = "maininc_chi_edu5"
        Me.maininc_chi_edu5.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu5.TabIndex = 6
        '
        'maininc_chi_edu_grade_label5
        '
        Me.maininc_chi_edu_grade_label5.AutoSize = True
        Me.maininc_chi_edu_grade_label5.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label5.Name = "maininc_chi_edu_grade_label5"
        Me.maininc_chi_edu_grade_label5.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label5.TabIndex = 0
        Me.maininc_chi_edu_grade_label5.Text = "年生"
        '
        'maininc_chi_edu_year_label5
        '
        Me.maininc_chi_edu_year_label5.AutoSize = True
        Me.maininc_chi_edu_year_label5.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label5.Name = "maininc_chi_edu_year_label5"
        Me.maininc_chi_edu_year_label5.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label5.TabIndex = 1
        Me.maininc_chi_edu_year_label5.Text = "学年"
        '
        'maininc_chi_edu_year_text5
        '
        Me.maininc_chi_edu_year_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text5.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text5.Name = "maininc_chi_edu_year_text5"
        Me.maininc_chi_edu_year_text5.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text5.TabIndex = 2
        '
        'maininc_chi_edu_status_label5
        '
        Me.maininc_chi_edu_status_label5.AutoSize = True
        Me.maininc_chi_edu_status_label5.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label5.Name = "maininc_chi_edu_status_label5"
        Me.maininc_chi_edu_status_label5.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label5.TabIndex = 3
        Me.maininc_chi_edu_status_label5.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo5
        '
        Me.maininc_chi_edu_status_combo5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo5.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo5.Name = "maininc_chi_edu_status_combo5"
        Me.maininc_chi_edu_status_combo5.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo5.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label5
        '
        Me.maininc_chi_edu_fs_age_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label5.AutoSize = True
        Me.maininc_chi_edu_fs_age_label5.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label5.Name = "maininc_chi_edu_fs_age_label5"
        Me.maininc_chi_edu_fs_age_label5.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label5.TabIndex = 5
        '
        'maininc_chi_edu_age_label5
        '
        Me.maininc_chi_edu_age_label5.AutoSize = True
        Me.maininc_chi_edu_age_label5.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label5.Name = "maininc_chi_edu_age_label5"
        Me.maininc_chi_edu_age_label5.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label5.TabIndex = 6
        Me.maininc_chi_edu_age_label5.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label5
        '
        Me.maininc_chi_edu_fsno_label5.AutoSize = True
        Me.maininc_chi_edu_fsno_label5.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label5.Name = "maininc_chi_edu_fsno_label5"
        Me.maininc_chi_edu_fsno_label5.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label5.TabIndex = 7
        Me.maininc_chi_edu_fsno_label5.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text5
        '
        Me.maininc_chi_edu_fsno_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text5.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text5.Name = "maininc_chi_edu_fsno_text5"
        Me.maininc_chi_edu_fsno_text5.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text5.TabIndex = 8
        '
        'maininc_chi_edu_school_val_panel5
        '
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_kind_school_val5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_colleges_val_label5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_college_val_det_btn5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_college_val_label5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_high_val_det_btn5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_high_val_label5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_mid_val_label5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_ele_val_label5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_kind_val_label5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_school_val_label5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_ele_school_val5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_mid_school_val5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_high_school_val5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_college_school_val5)
        Me.maininc_chi_edu_school_val_panel5.Controls.Add(Me.maininc_chi_edu_school_test_val_btn5)
        Me.maininc_chi_edu_school_val_panel5.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel5.Name = "maininc_chi_edu_school_val_panel5"
        Me.maininc_chi_edu_school_val_panel5.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel5.TabIndex = 9
        '
        'maininc_chi_edu_kind_school_val5
        '
        Me.maininc_chi_edu_kind_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val5.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val5.Name = "maininc_chi_edu_kind_school_val5"
        Me.maininc_chi_edu_kind_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val5.TabIndex = 0
        '
        'maininc_chi_edu_colleges_val_label5
        '
        Me.maininc_chi_edu_colleges_val_label5.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label5.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label5.Name = "maininc_chi_edu_colleges_val_label5"
        Me.maininc_chi_edu_colleges_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label5.TabIndex = 1
        Me.maininc_chi_edu_colleges_val_label5.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn5
        '
        Me.maininc_chi_edu_college_val_det_btn5.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn5.Name = "maininc_chi_edu_college_val_det_btn5"
        Me.maininc_chi_edu_college_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn5.TabIndex = 2
        Me.maininc_chi_edu_college_val_det_btn5.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label5
        '
        Me.maininc_chi_edu_college_val_label5.AutoSize = True
        Me.maininc_chi_edu_college_val_label5.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label5.Name = "maininc_chi_edu_college_val_label5"
        Me.maininc_chi_edu_college_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label5.TabIndex = 3
        Me.maininc_chi_edu_college_val_label5.Text = "大学"
        '
        'maininc_chi_edu_high_val_det_btn5
        '
        Me.maininc_chi_edu_high_val_det_btn5.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn5.Name = "maininc_chi_edu_high_val_det_btn5"
        Me.maininc_chi_edu_high_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn5.TabIndex = 4
        Me.maininc_chi_edu_high_val_det_btn5.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label5
        '
        Me.maininc_chi_edu_high_val_label5.AutoSize = True
        Me.maininc_chi_edu_high_val_label5.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label5.Name = "maininc_chi_edu_high_val_label5"
        Me.maininc_chi_edu_high_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label5.TabIndex = 5
        Me.maininc_chi_edu_high_val_label5.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn5
        '
        Me.maininc_chi_edu_mid_val_det_btn5.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn5.Name = "maininc_chi_edu_mid_val_det_btn5"
        Me.maininc_chi_edu_mid_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn5.TabIndex = 6
        Me.maininc_chi_edu_mid_val_det_btn5.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label5
        '
        Me.maininc_chi_edu_mid_val_label5.AutoSize = True
        Me.maininc_chi_edu_mid_val_label5.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label5.Name = "maininc_chi_edu_mid_val_label5"
        Me.maininc_chi_edu_mid_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label5.TabIndex = 7
        Me.maininc_chi_edu_mid_val_label5.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn5
        '
        Me.maininc_chi_edu_ele_val_det_btn5.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn5.Name = "maininc_chi_edu_ele_val_det_btn5"
        Me.maininc_chi_edu_ele_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn5.TabIndex = 8
        Me.maininc_chi_edu_ele_val_det_btn5.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_ele_val_label5
        '
        Me.maininc_chi_edu_ele_val_label5.AutoSize = True
        Me.maininc_chi_edu_ele_val_label5.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_val_label5.Name = "maininc_chi_edu_ele_val_label5"
        Me.maininc_chi_edu_ele_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_val_label5.TabIndex = 9
        Me.maininc_chi_edu_ele_val_label5.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn5
        '
        Me.maininc_chi_edu_kind_val_det_btn5.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn5.Name = "maininc_chi_edu_kind_val_det_btn5"
        Me.maininc_chi_edu_kind_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn5.TabIndex = 10
        Me.maininc_chi_edu_kind_val_det_btn5.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label5
        '
        Me.maininc_chi_edu_kind_val_label5.AutoSize = True
        Me.maininc_chi_edu_kind_val_label5.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label5.Name = "maininc_chi_edu_kind_val_label5"
        Me.maininc_chi_edu_kind_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label5.TabIndex = 11
        Me.maininc_chi_edu_kind_val_label5.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label5
        '
        Me.maininc_chi_edu_school_val_label5.AutoSize = True
        Me.maininc_chi_edu_school_val_label5.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label5.Name = "maininc_chi_edu_school_val_label5"
        Me.maininc_chi_edu_school_val_label5.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label5.TabIndex = 12
        Me.maininc_chi_edu_school_val_label5.Text = "教育費"
        '
        'maininc_chi_edu_ele_school_val5
        '
        Me.maininc_chi_edu_ele_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val5.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val5.Name = "maininc_chi_edu_ele_school_val5"
        Me.maininc_chi_edu_ele_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val5.TabIndex = 13
        '
        'maininc_chi_edu_mid_school_val5
        '
        Me.maininc_chi_edu_mid_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val5.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val5.Name = "maininc_chi_edu_mid_school_val5"
        Me.maininc_chi_edu_mid_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val5.TabIndex = 14
        '
        'maininc_chi_edu_high_school_val5
        '
        Me.maininc_chi_edu_high_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val5.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val5.Name = "maininc_chi_edu_high_school_val5"
        Me.maininc_chi_edu_high_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val5.TabIndex = 15
        '
        'maininc_chi_edu_college_school_val5
        '
        Me.maininc_chi_edu_college_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val5.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val5.Name = "maininc_chi_edu_college_school_val5"
        Me.maininc_chi_edu_college_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val5.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn5
        '
        Me.maininc_chi_edu_school_test_val_btn5.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn5.Name = "maininc_chi_edu_school_test_val_btn5"
        Me.maininc_chi_edu_school_test_val_btn5.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn5.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn5.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn5.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_school_type_panel5
        '
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_area_mno5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_area_label5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_study_mno5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_colleges_label5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_college_mno5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_high_school_mno5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_mid_school_mno5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_ele_school_mno5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_kind_school_mno5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_school_type_label5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_college_label5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_high_school_label5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_mid_school_label5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_ele_school_label5)
        Me.maininc_chi_edu_school_type_panel5.Controls.Add(Me.maininc_chi_edu_kind_school_label5)
        Me.maininc_chi_edu_school_type_panel5.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel5.Name = "maininc_chi_edu_school_type_panel5"
        Me.maininc_chi_edu_school_type_panel5.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel5.TabIndex = 10
        '
        'maininc_chi_edu_area_mno5
        '
        Me.maininc_chi_edu_area_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_5BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno5.DataSource = Me.Areamst43BindingSource
        Me.maininc_chi_edu_area_mno5.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno5.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno5.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno5.Name = "maininc_chi_edu_area_mno5"
        Me.maininc_chi_edu_area_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno5.TabIndex = 0
        Me.maininc_chi_edu_area_mno5.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label5
        '
        Me.maininc_chi_edu_area_label5.AutoSize = True
        Me.maininc_chi_edu_area_label5.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label5.Name = "maininc_chi_edu_area_label5"
        Me.maininc_chi_edu_area_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label5.TabIndex = 1
        Me.maininc_chi_edu_area_label5.Text = "住まい"
        '
        'maininc_chi_edu_study_mno5
        '
        Me.maininc_chi_edu_study_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_5BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno5.DataSource = Me.Studymst43BindingSource
        Me.maininc_chi_edu_study_mno5.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno5.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno5.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno5.Name = "maininc_chi_edu_study_mno5"
        Me.maininc_chi_edu_study_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno5.TabIndex = 2
        Me.maininc_chi_edu_study_mno5.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label5
        '
        Me.maininc_chi_edu_colleges_label5.AutoSize = True
        Me.maininc_chi_edu_colleges_label5.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label5.Name = "maininc_chi_edu_colleges_label5"
        Me.maininc_chi_edu_colleges_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label5.TabIndex = 3
        Me.maininc_chi_edu_colleges_label5.Text = "学部"
        '
        'maininc_chi_edu_college_mno5
        '
        Me.maininc_chi_edu_college_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_5BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno5.DataSource = Me.Collengemst43BindingSource
        Me.maininc_chi_edu_college_mno5.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno5.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno5.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno5.Name = "maininc_chi_edu_college_mno5"
        Me.maininc_chi_edu_college_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno5.TabIndex = 4
        Me.maininc_chi_edu_college_mno5.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno5
        '
        Me.maininc_chi_edu_high_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_5BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno5.DataSource = Me.Schoolmstmi4BindingSource
        Me.maininc_chi_edu_high_school_mno5.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno5.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno5.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno5.Name = "maininc_chi_edu_high_school_mno5"
        Me.maininc_chi_edu_high_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno5.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno5.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno5
        '
        Me.maininc_chi_edu_mid_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_5BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno5.DataSource = Me.Schoolmstmi41BindingSource
        Me.maininc_chi_edu_mid_school_mno5.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno5.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno5.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno5.Name = "maininc_chi_edu_mid_school_mno5"
        Me.maininc_chi_edu_mid_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno5.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno5.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno5
        '
        Me.maininc_chi_edu_ele_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_5BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno5.DataSource = Me.Schoolmstmi42BindingSource
        Me.maininc_chi_edu_ele_school_mno5.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno5.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno5.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno5.Name = "maininc_chi_edu_ele_school_mno5"
        Me.maininc_chi_edu_ele_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno5.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno5.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno5
        '
        Me.maininc_chi_edu_kind_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_5BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno5.DataSource = Me.Schoolmstmi43BindingSource
        Me.maininc_chi_edu_kind_school_mno5.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno5.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno5.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno5.Name = "maininc_chi_edu_kind_school_mno5"
        Me.maininc_chi_edu_kind_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno5.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno5.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label5
        '
        Me.maininc_chi_edu_school_type_label5.AutoSize = True
        Me.maininc_chi_edu_school_type_label5.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label5.Name = "maininc_chi_edu_school_type_label5"
        Me.maininc_chi_edu_school_type_label5.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label5.TabIndex = 9
        Me.maininc_chi_edu_school_type_label5.Text = "学校種別"
        '
        'maininc_chi_edu_college_label5
        '
        Me.maininc_chi_edu_college_label5.AutoSize = True
        Me.maininc_chi_edu_college_label5.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label5.Name = "maininc_chi_edu_college_label5"
        Me.maininc_chi_edu_college_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label5.TabIndex = 10
        Me.maininc_chi_edu_college_label5.Text = "大学"
        '
        'maininc_chi_edu_high_school_label5
        '
        Me.maininc_chi_edu_high_school_label5.AutoSize = True
        Me.maininc_chi_edu_high_school_label5.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label5.Name = "maininc_chi_edu_high_school_label5"
        Me.maininc_chi_edu_high_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label5.TabIndex = 11
        Me.maininc_chi_edu_high_school_label5.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label5
        '
        Me.maininc_chi_edu_mid_school_label5.AutoSize = True
        Me.maininc_chi_edu_mid_school_label5.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label5.Name = "maininc_chi_edu_mid_school_label5"
        Me.maininc_chi_edu_mid_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label5.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label5.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label5
        '
        Me.maininc_chi_edu_ele_school_label5.AutoSize = True
        Me.maininc_chi_edu_ele_school_label5.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label5.Name = "maininc_chi_edu_ele_school_label5"
        Me.maininc_chi_edu_ele_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label5.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label5.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label5
        '
        Me.maininc_chi_edu_kind_school_label5.AutoSize = True
        Me.maininc_chi_edu_kind_school_label5.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label5.Name = "maininc_chi_edu_kind_school_label5"
        Me.maininc_chi_edu_kind_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label5.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label5.Text = "幼稚園"
        '
        'maininc_chi_edu_all_val_panel5
        '
        Me.maininc_chi_edu_all_val_panel5.Controls.Add(Me.maininc_chi_edu_all_vals_label5)
        Me.maininc_chi_edu_all_val_panel5.Controls.Add(Me.maininc_chi_edu_all_val_label5)
        Me.maininc_chi_edu_all_val_panel5.Controls.Add(Me.maininc_chi_edu_all_upval_label5)
        Me.maininc_chi_edu_all_val_panel5.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel5.Name = "maininc_chi_edu_all_val_panel5"
        Me.maininc_chi_edu_all_val_panel5.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel5.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label5
        '
        Me.maininc_chi_edu_all_vals_label5.AutoSize = True
        Me.maininc_chi_edu_all_vals_label5.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label5.Name = "maininc_chi_edu_all_vals_label5"
        Me.maininc_chi_edu_all_vals_label5.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label5.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label5.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label5
        '
        Me.maininc_chi_edu_all_val_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label5.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label5.Name = "maininc_chi_edu_all_val_label5"
        Me.maininc_chi_edu_all_val_label5.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label5.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label5
        '
        Me.maininc_chi_edu_all_upval_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_5BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label5.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label5.Name = "maininc_chi_edu_all_upval_label5"
        Me.maininc_chi_edu_all_upval_label5.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label5.TabIndex = 2
        '
        'maininc_chi_edu6
        '
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_grade_label6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_year_label6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_year_text6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_status_label6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_status_combo6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_fs_age_label6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_age_label6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_fsno_label6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_fsno_text6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_school_val_panel6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_school_type_panel6)
        Me.maininc_chi_edu6.Controls.Add(Me.maininc_chi_edu_all_val_panel6)
        Me.maininc_chi_edu6.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu6.Location = New System.Drawing.Point(6, 678)
        Me.maininc_chi_edu6.Name = "maininc_chi_edu6"
        Me.maininc_chi_edu6.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu6.TabIndex = 7
        '
        'maininc_chi_edu_grade_label6
        '
        Me.maininc_chi_edu_grade_label6.AutoSize = True
        Me.maininc_chi_edu_grade_label6.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label6.Name = "maininc_chi_edu_grade_label6"
        Me.maininc_chi_edu_grade_label6.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label6.TabIndex = 0
        Me.maininc_chi_edu_grade_label6.Text = "年生"
        '
        'maininc_chi_edu_year_label6
        '
        Me.maininc_chi_edu_year_label6.AutoSize = True
        Me.maininc_chi_edu_year_label6.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label6.Name = "maininc_chi_edu_year_label6"
        Me.maininc_chi_edu_year_label6.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label6.TabIndex = 1
        Me.maininc_chi_edu_year_label6.Text = "学年"
        '
        'maininc_chi_edu_year_text6
        '
        Me.maininc_chi_edu_year_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text6.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text6.Name = "maininc_chi_edu_year_text6"
        Me.maininc_chi_edu_year_text6.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text6.TabIndex = 2
        '
        'maininc_chi_edu_status_label6
        '
        Me.maininc_chi_edu_status_label6.AutoSize = True
        Me.maininc_chi_edu_status_label6.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label6.Name = "maininc_chi_edu_status_label6"
        Me.maininc_chi_edu_status_label6.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label6.TabIndex = 3
        Me.maininc_chi_edu_status_label6.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo6
        '
        Me.maininc_chi_edu_status_combo6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo6.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo6.Name = "maininc_chi_edu_status_combo6"
        Me.maininc_chi_edu_status_combo6.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo6.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label6
        '
        Me.maininc_chi_edu_fs_age_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label6.AutoSize = True
        Me.maininc_chi_edu_fs_age_label6.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label6.Name = "maininc_chi_edu_fs_age_label6"
        Me.maininc_chi_edu_fs_age_label6.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label6.TabIndex = 5
        '
        'maininc_chi_edu_age_label6
        '
        Me.maininc_chi_edu_age_label6.AutoSize = True
        Me.maininc_chi_edu_age_label6.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label6.Name = "maininc_chi_edu_age_label6"
        Me.maininc_chi_edu_age_label6.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label6.TabIndex = 6
        Me.maininc_chi_edu_age_label6.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label6
        '
        Me.maininc_chi_edu_fsno_label6.AutoSize = True
        Me.maininc_chi_edu_fsno_label6.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label6.Name = "maininc_chi_edu_fsno_label6"
        Me.maininc_chi_edu_fsno_label6.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label6.TabIndex = 7
        Me.maininc_chi_edu_fsno_label6.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text6
        '
        Me.maininc_chi_edu_fsno_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text6.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text6.Name = "maininc_chi_edu_fsno_text6"
        Me.maininc_chi_edu_fsno_text6.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text6.TabIndex = 8
        '
        'maininc_chi_edu_school_val_panel6
        '
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_kind_school_val6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_colleges_val_label6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_college_val_det_btn6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_college_val_label6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_high_val_det_btn6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_high_val_label6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_mid_val_label6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_hi_edu_ele_val_label6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_kind_val_label6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_school_val_label6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_ele_school_val6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_mid_school_val6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_high_school_val6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_college_school_val6)
        Me.maininc_chi_edu_school_val_panel6.Controls.Add(Me.maininc_chi_edu_school_test_val_btn6)
        Me.maininc_chi_edu_school_val_panel6.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel6.Name = "maininc_chi_edu_school_val_panel6"
        Me.maininc_chi_edu_school_val_panel6.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel6.TabIndex = 9
        '
        'maininc_chi_edu_kind_school_val6
        '
        Me.maininc_chi_edu_kind_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val6.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val6.Name = "maininc_chi_edu_kind_school_val6"
        Me.maininc_chi_edu_kind_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val6.TabIndex = 0
        '
        'maininc_chi_edu_colleges_val_label6
        '
        Me.maininc_chi_edu_colleges_val_label6.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label6.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label6.Name = "maininc_chi_edu_colleges_val_label6"
        Me.maininc_chi_edu_colleges_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label6.TabIndex = 1
        Me.maininc_chi_edu_colleges_val_label6.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn6
        '
        Me.maininc_chi_edu_college_val_det_btn6.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn6.Name = "maininc_chi_edu_college_val_det_btn6"
        Me.maininc_chi_edu_college_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn6.TabIndex = 2
        Me.maininc_chi_edu_college_val_det_btn6.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label6
        '
        Me.maininc_chi_edu_college_val_label6.AutoSize = True
        Me.maininc_chi_edu_college_val_label6.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label6.Name = "maininc_chi_edu_college_val_label6"
        Me.maininc_chi_edu_college_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label6.TabIndex = 3
        Me.maininc_chi_edu_college_val_label6.Text = "大学"
        '
        'maininc_chi_edu_high_val_det_btn6
        '
        Me.maininc_chi_edu_high_val_det_btn6.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn6.Name = "maininc_chi_edu_high_val_det_btn6"
        Me.maininc_chi_edu_high_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn6.TabIndex = 4
        Me.maininc_chi_edu_high_val_det_btn6.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label6
        '
        Me.maininc_chi_edu_high_val_label6.AutoSize = True
        Me.maininc_chi_edu_high_val_label6.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label6.Name = "maininc_chi_edu_high_val_label6"
        Me.maininc_chi_edu_high_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label6.TabIndex = 5
        Me.maininc_chi_edu_high_val_label6.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn6
        '
        Me.maininc_chi_edu_mid_val_det_btn6.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn6.Name = "maininc_chi_edu_mid_val_det_btn6"
        Me.maininc_chi_edu_mid_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn6.TabIndex = 6
        Me.maininc_chi_edu_mid_val_det_btn6.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label6
        '
        Me.maininc_chi_edu_mid_val_label6.AutoSize = True
        Me.maininc_chi_edu_mid_val_label6.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label6.Name = "maininc_chi_edu_mid_val_label6"
        Me.maininc_chi_edu_mid_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label6.TabIndex = 7
        Me.maininc_chi_edu_mid_val_label6.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn6
        '
        Me.maininc_chi_edu_ele_val_det_btn6.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn6.Name = "maininc_chi_edu_ele_val_det_btn6"
        Me.maininc_chi_edu_ele_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn6.TabIndex = 8
        Me.maininc_chi_edu_ele_val_det_btn6.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maininc_hi_edu_ele_val_label6
        '
        Me.maininc_hi_edu_ele_val_label6.AutoSize = True
        Me.maininc_hi_edu_ele_val_label6.Location = New System.Drawing.Point(180, 3)
        Me.maininc_hi_edu_ele_val_label6.Name = "maininc_hi_edu_ele_val_label6"
        Me.maininc_hi_edu_ele_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_hi_edu_ele_val_label6.TabIndex = 9
        Me.maininc_hi_edu_ele_val_label6.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn6
        '
        Me.maininc_chi_edu_kind_val_det_btn6.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn6.Name = "maininc_chi_edu_kind_val_det_btn6"
        Me.maininc_chi_edu_kind_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn6.TabIndex = 10
        Me.maininc_chi_edu_kind_val_det_btn6.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label6
        '
        Me.maininc_chi_edu_kind_val_label6.AutoSize = True
        Me.maininc_chi_edu_kind_val_label6.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label6.Name = "maininc_chi_edu_kind_val_label6"
        Me.maininc_chi_edu_kind_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label6.TabIndex = 11
        Me.maininc_chi_edu_kind_val_label6.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label6
        '
        Me.maininc_chi_edu_school_val_label6.AutoSize = True
        Me.maininc_chi_edu_school_val_label6.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label6.Name = "maininc_chi_edu_school_val_label6"
        Me.maininc_chi_edu_school_val_label6.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label6.TabIndex = 12
        Me.maininc_chi_edu_school_val_label6.Text = "教育費"
        '
        'maininc_chi_edu_ele_school_val6
        '
        Me.maininc_chi_edu_ele_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val6.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val6.Name = "maininc_chi_edu_ele_school_val6"
        Me.maininc_chi_edu_ele_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val6.TabIndex = 13
        '
        'maininc_chi_edu_mid_school_val6
        '
        Me.maininc_chi_edu_mid_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val6.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val6.Name = "maininc_chi_edu_mid_school_val6"
        Me.maininc_chi_edu_mid_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val6.TabIndex = 14
        '
        'maininc_chi_edu_high_school_val6
        '
        Me.maininc_chi_edu_high_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val6.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val6.Name = "maininc_chi_edu_high_school_val6"
        Me.maininc_chi_edu_high_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val6.TabIndex = 15
        '
        'maininc_chi_edu_college_school_val6
        '
        Me.maininc_chi_edu_college_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val6.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val6.Name = "maininc_chi_edu_college_school_val6"
        Me.maininc_chi_edu_college_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val6.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn6
        '
        Me.maininc_chi_edu_school_test_val_btn6.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn6.Name = "maininc_chi_edu_school_test_val_btn6"
        Me.maininc_chi_edu_school_test_val_btn6.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn6.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn6.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn6.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_school_type_panel6
        '
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_area_mno6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_area_label6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_study_mno6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_colleges_label6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_college_mno6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_high_school_mno6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_mid_school_mno6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_ele_school_mno6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_kind_school_mno6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_school_type_label6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_college_label6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_high_school_label6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_mid_school_label6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_ele_school_label6)
        Me.maininc_chi_edu_school_type_panel6.Controls.Add(Me.maininc_chi_edu_kind_school_label6)
        Me.maininc_chi_edu_school_type_panel6.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel6.Name = "maininc_chi_edu_school_type_panel6"
        Me.maininc_chi_edu_school_type_panel6.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel6.TabIndex = 10
        '
        'maininc_chi_edu_area_mno6
        '
        Me.maininc_chi_edu_area_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_6BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno6.DataSource = Me.Areamst53BindingSource
        Me.maininc_chi_edu_area_mno6.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno6.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno6.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno6.Name = "maininc_chi_edu_area_mno6"
        Me.maininc_chi_edu_area_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno6.TabIndex = 0
        Me.maininc_chi_edu_area_mno6.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label6
        '
        Me.maininc_chi_edu_area_label6.AutoSize = True
        Me.maininc_chi_edu_area_label6.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label6.Name = "maininc_chi_edu_area_label6"
        Me.maininc_chi_edu_area_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label6.TabIndex = 1
        Me.maininc_chi_edu_area_label6.Text = "住まい"
        '
        'maininc_chi_edu_study_mno6
        '
        Me.maininc_chi_edu_study_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_6BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno6.DataSource = Me.Studymst53BindingSource
        Me.maininc_chi_edu_study_mno6.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno6.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno6.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno6.Name = "maininc_chi_edu_study_mno6"
        Me.maininc_chi_edu_study_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno6.TabIndex = 2
        Me.maininc_chi_edu_study_mno6.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label6
        '
        Me.maininc_chi_edu_colleges_label6.AutoSize = True
        Me.maininc_chi_edu_colleges_label6.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label6.Name = "maininc_chi_edu_colleges_label6"
        Me.maininc_chi_edu_colleges_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label6.TabIndex = 3
        Me.maininc_chi_edu_colleges_label6.Text = "学部"
        '
        'maininc_chi_edu_college_mno6
        '
        Me.maininc_chi_edu_college_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_6BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno6.DataSource = Me.Collengemst53BindingSource
        Me.maininc_chi_edu_college_mno6.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno6.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno6.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno6.Name = "maininc_chi_edu_college_mno6"
        Me.maininc_chi_edu_college_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno6.TabIndex = 4
        Me.maininc_chi_edu_college_mno6.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno6
        '
        Me.maininc_chi_edu_high_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_6BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno6.DataSource = Me.Schoolmstmi5BindingSource
        Me.maininc_chi_edu_high_school_mno6.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno6.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno6.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno6.Name = "maininc_chi_edu_high_school_mno6"
        Me.maininc_chi_edu_high_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno6.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno6.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno6
        '
        Me.maininc_chi_edu_mid_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_6BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno6.DataSource = Me.Schoolmstmi51BindingSource
        Me.maininc_chi_edu_mid_school_mno6.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno6.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno6.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno6.Name = "maininc_chi_edu_mid_school_mno6"
        Me.maininc_chi_edu_mid_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno6.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno6.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno6
        '
        Me.maininc_chi_edu_ele_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_6BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno6.DataSource = Me.Schoolmstmi52BindingSource
        Me.maininc_chi_edu_ele_school_mno6.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno6.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno6.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno6.Name = "maininc_chi_edu_ele_school_mno6"
        Me.maininc_chi_edu_ele_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno6.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno6.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno6
        '
        Me.maininc_chi_edu_kind_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_6BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno6.DataSource = Me.Schoolmstmi53BindingSource
        Me.maininc_chi_edu_kind_school_mno6.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno6.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno6.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno6.Name = "maininc_chi_edu_kind_school_mno6"
        Me.maininc_chi_edu_kind_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno6.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno6.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label6
        '
        Me.maininc_chi_edu_school_type_label6.AutoSize = True
        Me.maininc_chi_edu_school_type_label6.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label6.Name = "maininc_chi_edu_school_type_label6"
        Me.maininc_chi_edu_school_type_label6.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label6.TabIndex = 9
        Me.maininc_chi_edu_school_type_label6.Text = "学校種別"
        '
        'maininc_chi_edu_college_label6
        '
        Me.maininc_chi_edu_college_label6.AutoSize = True
        Me.maininc_chi_edu_college_label6.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label6.Name = "maininc_chi_edu_college_label6"
        Me.maininc_chi_edu_college_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label6.TabIndex = 10
        Me.maininc_chi_edu_college_label6.Text = "大学"
        '
        'maininc_chi_edu_high_school_label6
        '
        Me.maininc_chi_edu_high_school_label6.AutoSize = True
        Me.maininc_chi_edu_high_school_label6.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label6.Name = "maininc_chi_edu_high_school_label6"
        Me.maininc_chi_edu_high_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label6.TabIndex = 11
        Me.maininc_chi_edu_high_school_label6.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label6
        '
        Me.maininc_chi_edu_mid_school_label6.AutoSize = True
        Me.maininc_chi_edu_mid_school_label6.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label6.Name = "maininc_chi_edu_mid_school_label6"
        Me.maininc_chi_edu_mid_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label6.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label6.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label6
        '
        Me.maininc_chi_edu_ele_school_label6.AutoSize = True
        Me.maininc_chi_edu_ele_school_label6.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label6.Name = "maininc_chi_edu_ele_school_label6"
        Me.maininc_chi_edu_ele_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label6.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label6.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label6
        '
        Me.maininc_chi_edu_kind_school_label6.AutoSize = True
        Me.maininc_chi_edu_kind_school_label6.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label6.Name = "maininc_chi_edu_kind_school_label6"
        Me.maininc_chi_edu_kind_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label6.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label6.Text = "幼稚園"
        '
        'maininc_chi_edu_all_val_panel6
        '
        Me.maininc_chi_edu_all_val_panel6.Controls.Add(Me.maininc_chi_edu_all_vals_label6)
        Me.maininc_chi_edu_all_val_panel6.Controls.Add(Me.maininc_chi_edu_all_val_label6)
        Me.maininc_chi_edu_all_val_panel6.Controls.Add(Me.maininc_chi_edu_all_upval_label6)
        Me.maininc_chi_edu_all_val_panel6.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel6.Name = "maininc_chi_edu_all_val_panel6"
        Me.maininc_chi_edu_all_val_panel6.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel6.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label6
        '
        Me.maininc_chi_edu_all_vals_label6.AutoSize = True
        Me.maininc_chi_edu_all_vals_label6.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label6.Name = "maininc_chi_edu_all_vals_label6"
        Me.maininc_chi_edu_all_vals_label6.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label6.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label6.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label6
        '
        Me.maininc_chi_edu_all_val_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label6.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label6.Name = "maininc_chi_edu_all_val_label6"
        Me.maininc_chi_edu_all_val_label6.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label6.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label6
        '
        Me.maininc_chi_edu_all_upval_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_6BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label6.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label6.Name = "maininc_chi_edu_all_upval_label6"
        Me.maininc_chi_edu_all_upval_label6.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label6.TabIndex = 2
        '
        'maininc_chi_edu7
        '
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_grade_label7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_year_label7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_year_text7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_status_label7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_status_combo7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_fs_age_label7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_age_label7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_fsno_label7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_fsno_text7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_school_val_panel7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_school_type_panel7)
        Me.maininc_chi_edu7.Controls.Add(Me.maininc_chi_edu_all_val_panel7)
        Me.maininc_chi_edu7.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu7.Location = New System.Drawing.Point(6, 806)
        Me.maininc_chi_edu7.Name = "maininc_chi_edu7"
        Me.maininc_chi_edu7.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu7.TabIndex = 8
        '
        'maininc_chi_edu_grade_label7
        '
        Me.maininc_chi_edu_grade_label7.AutoSize = True
        Me.maininc_chi_edu_grade_label7.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label7.Name = "maininc_chi_edu_grade_label7"
        Me.maininc_chi_edu_grade_label7.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label7.TabIndex = 0
        Me.maininc_chi_edu_grade_label7.Text = "年生"
        '
        'maininc_chi_edu_year_label7
        '
        Me.maininc_chi_edu_year_label7.AutoSize = True
        Me.maininc_chi_edu_year_label7.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label7.Name = "maininc_chi_edu_year_label7"
        Me.maininc_chi_edu_year_label7.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label7.TabIndex = 1
        Me.maininc_chi_edu_year_label7.Text = "学年"
        '
        'maininc_chi_edu_year_text7
        '
        Me.maininc_chi_edu_year_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text7.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text7.Name = "maininc_chi_edu_year_text7"
        Me.maininc_chi_edu_year_text7.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text7.TabIndex = 2
        '
        'maininc_chi_edu_status_label7
        '
        Me.maininc_chi_edu_status_label7.AutoSize = True
        Me.maininc_chi_edu_status_label7.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label7.Name = "maininc_chi_edu_status_label7"
        Me.maininc_chi_edu_status_label7.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label7.TabIndex = 3
        Me.maininc_chi_edu_status_label7.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo7
        '
        Me.maininc_chi_edu_status_combo7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo7.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo7.Name = "maininc_chi_edu_status_combo7"
        Me.maininc_chi_edu_status_combo7.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo7.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label7
        '
        Me.maininc_chi_edu_fs_age_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label7.AutoSize = True
        Me.maininc_chi_edu_fs_age_label7.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label7.Name = "maininc_chi_edu_fs_age_label7"
        Me.maininc_chi_edu_fs_age_label7.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label7.TabIndex = 5
        '
        'maininc_chi_edu_age_label7
        '
        Me.maininc_chi_edu_age_label7.AutoSize = True
        Me.maininc_chi_edu_age_label7.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label7.Name = "maininc_chi_edu_age_label7"
        Me.maininc_chi_edu_age_label7.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label7.TabIndex = 6
        Me.maininc_chi_edu_age_label7.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label7
        '
        Me.maininc_chi_edu_fsno_label7.AutoSize = True
        Me.maininc_chi_edu_fsno_label7.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label7.Name = "maininc_chi_edu_fsno_label7"
        Me.maininc_chi_edu_fsno_label7.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label7.TabIndex = 7
        Me.maininc_chi_edu_fsno_label7.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text7
        '
        Me.maininc_chi_edu_fsno_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text7.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text7.Name = "maininc_chi_edu_fsno_text7"
        Me.maininc_chi_edu_fsno_text7.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text7.TabIndex = 8
        '
        'maininc_chi_edu_school_val_panel7
        '
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_kind_school_val7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_colleges_val_label7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_college_val_det_btn7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_college_val_label7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_high_val_det_btn7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_high_val_label7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_mid_val_label7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_ele_val_label7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_kind_val_label7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_school_val_label7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_ele_school_val7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_mid_school_val7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_high_school_val7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_college_school_val7)
        Me.maininc_chi_edu_school_val_panel7.Controls.Add(Me.maininc_chi_edu_school_test_val_btn7)
        Me.maininc_chi_edu_school_val_panel7.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel7.Name = "maininc_chi_edu_school_val_panel7"
        Me.maininc_chi_edu_school_val_panel7.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel7.TabIndex = 9
        '
        'maininc_chi_edu_kind_school_val7
        '
        Me.maininc_chi_edu_kind_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val7.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val7.Name = "maininc_chi_edu_kind_school_val7"
        Me.maininc_chi_edu_kind_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val7.TabIndex = 0
        '
        'maininc_chi_edu_colleges_val_label7
        '
        Me.maininc_chi_edu_colleges_val_label7.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label7.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label7.Name = "maininc_chi_edu_colleges_val_label7"
        Me.maininc_chi_edu_colleges_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label7.TabIndex = 1
        Me.maininc_chi_edu_colleges_val_label7.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn7
        '
        Me.maininc_chi_edu_college_val_det_btn7.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn7.Name = "maininc_chi_edu_college_val_det_btn7"
        Me.maininc_chi_edu_college_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn7.TabIndex = 2
        Me.maininc_chi_edu_college_val_det_btn7.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label7
        '
        Me.maininc_chi_edu_college_val_label7.AutoSize = True
        Me.maininc_chi_edu_college_val_label7.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label7.Name = "maininc_chi_edu_college_val_label7"
        Me.maininc_chi_edu_college_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label7.TabIndex = 3
        Me.maininc_chi_edu_college_val_label7.Text = "大学"
        '
        'maininc_chi_edu_high_val_det_btn7
        '
        Me.maininc_chi_edu_high_val_det_btn7.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn7.Name = "maininc_chi_edu_high_val_det_btn7"
        Me.maininc_chi_edu_high_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn7.TabIndex = 4
        Me.maininc_chi_edu_high_val_det_btn7.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label7
        '
        Me.maininc_chi_edu_high_val_label7.AutoSize = True
        Me.maininc_chi_edu_high_val_label7.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label7.Name = "maininc_chi_edu_high_val_label7"
        Me.maininc_chi_edu_high_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label7.TabIndex = 5
        Me.maininc_chi_edu_high_val_label7.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn7
        '
        Me.maininc_chi_edu_mid_val_det_btn7.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn7.Name = "maininc_chi_edu_mid_val_det_btn7"
        Me.maininc_chi_edu_mid_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn7.TabIndex = 6
        Me.maininc_chi_edu_mid_val_det_btn7.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label7
        '
        Me.maininc_chi_edu_mid_val_label7.AutoSize = True
        Me.maininc_chi_edu_mid_val_label7.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label7.Name = "maininc_chi_edu_mid_val_label7"
        Me.maininc_chi_edu_mid_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label7.TabIndex = 7
        Me.maininc_chi_edu_mid_val_label7.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn7
        '
        Me.maininc_chi_edu_ele_val_det_btn7.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn7.Name = "maininc_chi_edu_ele_val_det_btn7"
        Me.maininc_chi_edu_ele_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn7.TabIndex = 8
        Me.maininc_chi_edu_ele_val_det_btn7.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_ele_val_label7
        '
        Me.maininc_chi_edu_ele_val_label7.AutoSize = True
        Me.maininc_chi_edu_ele_val_label7.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_val_label7.Name = "maininc_chi_edu_ele_val_label7"
        Me.maininc_chi_edu_ele_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_val_label7.TabIndex = 9
        Me.maininc_chi_edu_ele_val_label7.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn7
        '
        Me.maininc_chi_edu_kind_val_det_btn7.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn7.Name = "maininc_chi_edu_kind_val_det_btn7"
        Me.maininc_chi_edu_kind_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn7.TabIndex = 10
        Me.maininc_chi_edu_kind_val_det_btn7.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label7
        '
        Me.maininc_chi_edu_kind_val_label7.AutoSize = True
        Me.maininc_chi_edu_kind_val_label7.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label7.Name = "maininc_chi_edu_kind_val_label7"
        Me.maininc_chi_edu_kind_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label7.TabIndex = 11
        Me.maininc_chi_edu_kind_val_label7.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label7
        '
        Me.maininc_chi_edu_school_val_label7.AutoSize = True
        Me.maininc_chi_edu_school_val_label7.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label7.Name = "maininc_chi_edu_school_val_label7"
        Me.maininc_chi_edu_school_val_label7.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label7.TabIndex = 12
        Me.maininc_chi_edu_school_val_label7.Text = "教育費"
        '
        'maininc_chi_edu_ele_school_val7
        '
        Me.maininc_chi_edu_ele_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val7.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val7.Name = "maininc_chi_edu_ele_school_val7"
        Me.maininc_chi_edu_ele_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val7.TabIndex = 13
        '
        'maininc_chi_edu_mid_school_val7
        '
        Me.maininc_chi_edu_mid_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val7.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val7.Name = "maininc_chi_edu_mid_school_val7"
        Me.maininc_chi_edu_mid_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val7.TabIndex = 14
        '
        'maininc_chi_edu_high_school_val7
        '
        Me.maininc_chi_edu_high_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val7.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val7.Name = "maininc_chi_edu_high_school_val7"
        Me.maininc_chi_edu_high_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val7.TabIndex = 15
        '
        'maininc_chi_edu_college_school_val7
        '
        Me.maininc_chi_edu_college_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val7.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val7.Name = "maininc_chi_edu_college_school_val7"
        Me.maininc_chi_edu_college_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val7.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn7
        '
        Me.maininc_chi_edu_school_test_val_btn7.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn7.Name = "maininc_chi_edu_school_test_val_btn7"
        Me.maininc_chi_edu_school_test_val_btn7.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn7.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn7.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn7.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_school_type_panel7
        '
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_area_mno7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_area_label7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_study_mno7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_colleges_label7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_college_mno7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_high_school_mno7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_mid_school_mno7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_ele_school_mno7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_kind_school_mno7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_school_type_label7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_college_label7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_high_school_label7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_mid_school_label7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_ele_school_label7)
        Me.maininc_chi_edu_school_type_panel7.Controls.Add(Me.maininc_chi_edu_kind_school_label7)
        Me.maininc_chi_edu_school_type_panel7.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel7.Name = "maininc_chi_edu_school_type_panel7"
        Me.maininc_chi_edu_school_type_panel7.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel7.TabIndex = 10
        '
        'maininc_chi_edu_area_mno7
        '
        Me.maininc_chi_edu_area_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_7BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno7.DataSource = Me.Areamst63BindingSource
        Me.maininc_chi_edu_area_mno7.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno7.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno7.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno7.Name = "maininc_chi_edu_area_mno7"
        Me.maininc_chi_edu_area_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno7.TabIndex = 0
        Me.maininc_chi_edu_area_mno7.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label7
        '
        Me.maininc_chi_edu_area_label7.AutoSize = True
        Me.maininc_chi_edu_area_label7.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label7.Name = "maininc_chi_edu_area_label7"
        Me.maininc_chi_edu_area_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label7.TabIndex = 1
        Me.maininc_chi_edu_area_label7.Text = "住まい"
        '
        'maininc_chi_edu_study_mno7
        '
        Me.maininc_chi_edu_study_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_7BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno7.DataSource = Me.Studymst63BindingSource
        Me.maininc_chi_edu_study_mno7.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno7.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno7.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno7.Name = "maininc_chi_edu_study_mno7"
        Me.maininc_chi_edu_study_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno7.TabIndex = 2
        Me.maininc_chi_edu_study_mno7.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label7
        '
        Me.maininc_chi_edu_colleges_label7.AutoSize = True
        Me.maininc_chi_edu_colleges_label7.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label7.Name = "maininc_chi_edu_colleges_label7"
        Me.maininc_chi_edu_colleges_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label7.TabIndex = 3
        Me.maininc_chi_edu_colleges_label7.Text = "学部"
        '
        'maininc_chi_edu_college_mno7
        '
        Me.maininc_chi_edu_college_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_7BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno7.DataSource = Me.Collengemst63BindingSource
        Me.maininc_chi_edu_college_mno7.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno7.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno7.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno7.Name = "maininc_chi_edu_college_mno7"
        Me.maininc_chi_edu_college_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno7.TabIndex = 4
        Me.maininc_chi_edu_college_mno7.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno7
        '
        Me.maininc_chi_edu_high_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_7BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno7.DataSource = Me.Schoolmstmi6BindingSource
        Me.maininc_chi_edu_high_school_mno7.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno7.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno7.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno7.Name = "maininc_chi_edu_high_school_mno7"
        Me.maininc_chi_edu_high_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno7.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno7.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno7
        '
        Me.maininc_chi_edu_mid_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_7BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno7.DataSource = Me.Schoolmstmi61BindingSource
        Me.maininc_chi_edu_mid_school_mno7.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno7.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno7.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno7.Name = "maininc_chi_edu_mid_school_mno7"
        Me.maininc_chi_edu_mid_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno7.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno7.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno7
        '
        Me.maininc_chi_edu_ele_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_7BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno7.DataSource = Me.Schoolmstmi62BindingSource
        Me.maininc_chi_edu_ele_school_mno7.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno7.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno7.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno7.Name = "maininc_chi_edu_ele_school_mno7"
        Me.maininc_chi_edu_ele_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno7.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno7.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno7
        '
        Me.maininc_chi_edu_kind_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_7BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno7.DataSource = Me.Schoolmstmi63BindingSource
        Me.maininc_chi_edu_kind_school_mno7.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno7.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno7.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno7.Name = "maininc_chi_edu_kind_school_mno7"
        Me.maininc_chi_edu_kind_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno7.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno7.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label7
        '
        Me.maininc_chi_edu_school_type_label7.AutoSize = True
        Me.maininc_chi_edu_school_type_label7.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label7.Name = "maininc_chi_edu_school_type_label7"
        Me.maininc_chi_edu_school_type_label7.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label7.TabIndex = 9
        Me.maininc_chi_edu_school_type_label7.Text = "学校種別"
        '
        'maininc_chi_edu_college_label7
        '
        Me.maininc_chi_edu_college_label7.AutoSize = True
        Me.maininc_chi_edu_college_label7.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label7.Name = "maininc_chi_edu_college_label7"
        Me.maininc_chi_edu_college_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label7.TabIndex = 10
        Me.maininc_chi_edu_college_label7.Text = "大学"
        '
        'maininc_chi_edu_high_school_label7
        '
        Me.maininc_chi_edu_high_school_label7.AutoSize = True
        Me.maininc_chi_edu_high_school_label7.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label7.Name = "maininc_chi_edu_high_school_label7"
        Me.maininc_chi_edu_high_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label7.TabIndex = 11
        Me.maininc_chi_edu_high_school_label7.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label7
        '
        Me.maininc_chi_edu_mid_school_label7.AutoSize = True
        Me.maininc_chi_edu_mid_school_label7.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label7.Name = "maininc_chi_edu_mid_school_label7"
        Me.maininc_chi_edu_mid_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label7.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label7.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label7
        '
        Me.maininc_chi_edu_ele_school_label7.AutoSize = True
        Me.maininc_chi_edu_ele_school_label7.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label7.Name = "maininc_chi_edu_ele_school_label7"
        Me.maininc_chi_edu_ele_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label7.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label7.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label7
        '
        Me.maininc_chi_edu_kind_school_label7.AutoSize = True
        Me.maininc_chi_edu_kind_school_label7.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label7.Name = "maininc_chi_edu_kind_school_label7"
        Me.maininc_chi_edu_kind_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label7.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label7.Text = "幼稚園"
        '
        'maininc_chi_edu_all_val_panel7
        '
        Me.maininc_chi_edu_all_val_panel7.Controls.Add(Me.maininc_chi_edu_all_vals_label7)
        Me.maininc_chi_edu_all_val_panel7.Controls.Add(Me.maininc_chi_edu_all_val_label7)
        Me.maininc_chi_edu_all_val_panel7.Controls.Add(Me.maininc_chi_edu_all_upval_label7)
        Me.maininc_chi_edu_all_val_panel7.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel7.Name = "maininc_chi_edu_all_val_panel7"
        Me.maininc_chi_edu_all_val_panel7.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel7.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label7
        '
        Me.maininc_chi_edu_all_vals_label7.AutoSize = True
        Me.maininc_chi_edu_all_vals_label7.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label7.Name = "maininc_chi_edu_all_vals_label7"
        Me.maininc_chi_edu_all_vals_label7.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label7.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label7.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label7
        '
        Me.maininc_chi_edu_all_val_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label7.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label7.Name = "maininc_chi_edu_all_val_label7"
        Me.maininc_chi_edu_all_val_label7.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label7.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label7
        '
        Me.maininc_chi_edu_all_upval_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_7BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label7.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label7.Name = "maininc_chi_edu_all_upval_label7"
        Me.maininc_chi_edu_all_upval_label7.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label7.TabIndex = 2
        '
        'maininc_chi_edu8
        '
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_grade_label8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_year_label8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_year_text8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_status_label8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_status_combo8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_fs_age_label8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_age_label8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_fsno_label8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_fsno_text8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_school_type_panel8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_school_val_panel8)
        Me.maininc_chi_edu8.Controls.Add(Me.maininc_chi_edu_all_val_panel8)
        Me.maininc_chi_edu8.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_chi_edu8.Location = New System.Drawing.Point(6, 934)
        Me.maininc_chi_edu8.Name = "maininc_chi_edu8"
        Me.maininc_chi_edu8.Size = New System.Drawing.Size(951, 124)
        Me.maininc_chi_edu8.TabIndex = 9
        '
        'maininc_chi_edu_grade_label8
        '
        Me.maininc_chi_edu_grade_label8.AutoSize = True
        Me.maininc_chi_edu_grade_label8.Location = New System.Drawing.Point(413, 8)
        Me.maininc_chi_edu_grade_label8.Name = "maininc_chi_edu_grade_label8"
        Me.maininc_chi_edu_grade_label8.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_grade_label8.TabIndex = 0
        Me.maininc_chi_edu_grade_label8.Text = "年生"
        '
        'maininc_chi_edu_year_label8
        '
        Me.maininc_chi_edu_year_label8.AutoSize = True
        Me.maininc_chi_edu_year_label8.Location = New System.Drawing.Point(351, 8)
        Me.maininc_chi_edu_year_label8.Name = "maininc_chi_edu_year_label8"
        Me.maininc_chi_edu_year_label8.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_year_label8.TabIndex = 1
        Me.maininc_chi_edu_year_label8.Text = "学年"
        '
        'maininc_chi_edu_year_text8
        '
        Me.maininc_chi_edu_year_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "sch_status_grade", True))
        Me.maininc_chi_edu_year_text8.Location = New System.Drawing.Point(387, 8)
        Me.maininc_chi_edu_year_text8.Name = "maininc_chi_edu_year_text8"
        Me.maininc_chi_edu_year_text8.Size = New System.Drawing.Size(20, 12)
        Me.maininc_chi_edu_year_text8.TabIndex = 2
        '
        'maininc_chi_edu_status_label8
        '
        Me.maininc_chi_edu_status_label8.AutoSize = True
        Me.maininc_chi_edu_status_label8.Location = New System.Drawing.Point(229, 8)
        Me.maininc_chi_edu_status_label8.Name = "maininc_chi_edu_status_label8"
        Me.maininc_chi_edu_status_label8.Size = New System.Drawing.Size(50, 12)
        Me.maininc_chi_edu_status_label8.TabIndex = 3
        Me.maininc_chi_edu_status_label8.Text = "就学状況"
        '
        'maininc_chi_edu_status_combo8
        '
        Me.maininc_chi_edu_status_combo8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "sch_status_mno", True))
        Me.maininc_chi_edu_status_combo8.Location = New System.Drawing.Point(285, 8)
        Me.maininc_chi_edu_status_combo8.Name = "maininc_chi_edu_status_combo8"
        Me.maininc_chi_edu_status_combo8.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_status_combo8.TabIndex = 4
        '
        'maininc_chi_edu_fs_age_label8
        '
        Me.maininc_chi_edu_fs_age_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "age", True))
        Me.maininc_chi_edu_fs_age_label8.AutoSize = True
        Me.maininc_chi_edu_fs_age_label8.Location = New System.Drawing.Point(183, 8)
        Me.maininc_chi_edu_fs_age_label8.Name = "maininc_chi_edu_fs_age_label8"
        Me.maininc_chi_edu_fs_age_label8.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fs_age_label8.TabIndex = 5
        '
        'maininc_chi_edu_age_label8
        '
        Me.maininc_chi_edu_age_label8.AutoSize = True
        Me.maininc_chi_edu_age_label8.Location = New System.Drawing.Point(147, 8)
        Me.maininc_chi_edu_age_label8.Name = "maininc_chi_edu_age_label8"
        Me.maininc_chi_edu_age_label8.Size = New System.Drawing.Size(30, 12)
        Me.maininc_chi_edu_age_label8.TabIndex = 6
        Me.maininc_chi_edu_age_label8.Text = "年齢"
        '
        'maininc_chi_edu_fsno_label8
        '
        Me.maininc_chi_edu_fsno_label8.AutoSize = True
        Me.maininc_chi_edu_fsno_label8.Location = New System.Drawing.Point(5, 8)
        Me.maininc_chi_edu_fsno_label8.Name = "maininc_chi_edu_fsno_label8"
        Me.maininc_chi_edu_fsno_label8.Size = New System.Drawing.Size(40, 12)
        Me.maininc_chi_edu_fsno_label8.TabIndex = 7
        Me.maininc_chi_edu_fsno_label8.Text = "お子様"
        '
        'maininc_chi_edu_fsno_text8
        '
        Me.maininc_chi_edu_fsno_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "child_edu_fs_no", True))
        Me.maininc_chi_edu_fsno_text8.Location = New System.Drawing.Point(51, 8)
        Me.maininc_chi_edu_fsno_text8.Name = "maininc_chi_edu_fsno_text8"
        Me.maininc_chi_edu_fsno_text8.Size = New System.Drawing.Size(90, 12)
        Me.maininc_chi_edu_fsno_text8.TabIndex = 8
        '
        'maininc_chi_edu_school_type_panel8
        '
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_area_mno8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_area_label8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_study_mno8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_colleges_label8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_college_mno8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_high_school_mno8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_mid_school_mno8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_ele_school_mno8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_kind_school_mno8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_school_type_label8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_college_label8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_high_school_label8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_mid_school_label8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_ele_school_label8)
        Me.maininc_chi_edu_school_type_panel8.Controls.Add(Me.maininc_chi_edu_kind_school_label8)
        Me.maininc_chi_edu_school_type_panel8.Location = New System.Drawing.Point(3, 26)
        Me.maininc_chi_edu_school_type_panel8.Name = "maininc_chi_edu_school_type_panel8"
        Me.maininc_chi_edu_school_type_panel8.Size = New System.Drawing.Size(941, 46)
        Me.maininc_chi_edu_school_type_panel8.TabIndex = 9
        '
        'maininc_chi_edu_area_mno8
        '
        Me.maininc_chi_edu_area_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_8BindingSource, "area_mno", True))
        Me.maininc_chi_edu_area_mno8.DataSource = Me.Areamst73BindingSource
        Me.maininc_chi_edu_area_mno8.DisplayMember = "area_name"
        Me.maininc_chi_edu_area_mno8.FormattingEnabled = True
        Me.maininc_chi_edu_area_mno8.Location = New System.Drawing.Point(730, 19)
        Me.maininc_chi_edu_area_mno8.Name = "maininc_chi_edu_area_mno8"
        Me.maininc_chi_edu_area_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_area_mno8.TabIndex = 0
        Me.maininc_chi_edu_area_mno8.ValueMember = "area_name"
        '
        'maininc_chi_edu_area_label8
        '
        Me.maininc_chi_edu_area_label8.AutoSize = True
        Me.maininc_chi_edu_area_label8.Location = New System.Drawing.Point(730, 3)
        Me.maininc_chi_edu_area_label8.Name = "maininc_chi_edu_area_label8"
        Me.maininc_chi_edu_area_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_area_label8.TabIndex = 1
        Me.maininc_chi_edu_area_label8.Text = "住まい"
        '
        'maininc_chi_edu_study_mno8
        '
        Me.maininc_chi_edu_study_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_8BindingSource, "study_mno", True))
        Me.maininc_chi_edu_study_mno8.DataSource = Me.Studymst73BindingSource
        Me.maininc_chi_edu_study_mno8.DisplayMember = "study_name"
        Me.maininc_chi_edu_study_mno8.FormattingEnabled = True
        Me.maininc_chi_edu_study_mno8.Location = New System.Drawing.Point(620, 19)
        Me.maininc_chi_edu_study_mno8.Name = "maininc_chi_edu_study_mno8"
        Me.maininc_chi_edu_study_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_study_mno8.TabIndex = 2
        Me.maininc_chi_edu_study_mno8.ValueMember = "study_name"
        '
        'maininc_chi_edu_colleges_label8
        '
        Me.maininc_chi_edu_colleges_label8.AutoSize = True
        Me.maininc_chi_edu_colleges_label8.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_label8.Name = "maininc_chi_edu_colleges_label8"
        Me.maininc_chi_edu_colleges_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_label8.TabIndex = 3
        Me.maininc_chi_edu_colleges_label8.Text = "学部"
        '
        'maininc_chi_edu_college_mno8
        '
        Me.maininc_chi_edu_college_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_8BindingSource, "collenge_mno", True))
        Me.maininc_chi_edu_college_mno8.DataSource = Me.Collengemst73BindingSource
        Me.maininc_chi_edu_college_mno8.DisplayMember = "collenge_name"
        Me.maininc_chi_edu_college_mno8.FormattingEnabled = True
        Me.maininc_chi_edu_college_mno8.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_mno8.Name = "maininc_chi_edu_college_mno8"
        Me.maininc_chi_edu_college_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_college_mno8.TabIndex = 4
        Me.maininc_chi_edu_college_mno8.ValueMember = "collenge_name"
        '
        'maininc_chi_edu_high_school_mno8
        '
        Me.maininc_chi_edu_high_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_8BindingSource, "high_school_mno", True))
        Me.maininc_chi_edu_high_school_mno8.DataSource = Me.Schoolmstmi7BindingSource
        Me.maininc_chi_edu_high_school_mno8.DisplayMember = "school_name"
        Me.maininc_chi_edu_high_school_mno8.FormattingEnabled = True
        Me.maininc_chi_edu_high_school_mno8.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_mno8.Name = "maininc_chi_edu_high_school_mno8"
        Me.maininc_chi_edu_high_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_high_school_mno8.TabIndex = 5
        Me.maininc_chi_edu_high_school_mno8.ValueMember = "school_name"
        '
        'maininc_chi_edu_mid_school_mno8
        '
        Me.maininc_chi_edu_mid_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_8BindingSource, "mid_school_mno", True))
        Me.maininc_chi_edu_mid_school_mno8.DataSource = Me.Schoolmstmi71BindingSource
        Me.maininc_chi_edu_mid_school_mno8.DisplayMember = "school_name"
        Me.maininc_chi_edu_mid_school_mno8.FormattingEnabled = True
        Me.maininc_chi_edu_mid_school_mno8.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_mno8.Name = "maininc_chi_edu_mid_school_mno8"
        Me.maininc_chi_edu_mid_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_mid_school_mno8.TabIndex = 6
        Me.maininc_chi_edu_mid_school_mno8.ValueMember = "school_name"
        '
        'maininc_chi_edu_ele_school_mno8
        '
        Me.maininc_chi_edu_ele_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_8BindingSource, "ele_school_mno", True))
        Me.maininc_chi_edu_ele_school_mno8.DataSource = Me.Schoolmstmi72BindingSource
        Me.maininc_chi_edu_ele_school_mno8.DisplayMember = "school_name"
        Me.maininc_chi_edu_ele_school_mno8.FormattingEnabled = True
        Me.maininc_chi_edu_ele_school_mno8.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_mno8.Name = "maininc_chi_edu_ele_school_mno8"
        Me.maininc_chi_edu_ele_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_ele_school_mno8.TabIndex = 7
        Me.maininc_chi_edu_ele_school_mno8.ValueMember = "school_name"
        '
        'maininc_chi_edu_kind_school_mno8
        '
        Me.maininc_chi_edu_kind_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl3_8BindingSource, "kind_school_mno", True))
        Me.maininc_chi_edu_kind_school_mno8.DataSource = Me.Schoolmstmi73BindingSource
        Me.maininc_chi_edu_kind_school_mno8.DisplayMember = "school_name"
        Me.maininc_chi_edu_kind_school_mno8.FormattingEnabled = True
        Me.maininc_chi_edu_kind_school_mno8.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_mno8.Name = "maininc_chi_edu_kind_school_mno8"
        Me.maininc_chi_edu_kind_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maininc_chi_edu_kind_school_mno8.TabIndex = 8
        Me.maininc_chi_edu_kind_school_mno8.ValueMember = "school_name"
        '
        'maininc_chi_edu_school_type_label8
        '
        Me.maininc_chi_edu_school_type_label8.AutoSize = True
        Me.maininc_chi_edu_school_type_label8.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_type_label8.Name = "maininc_chi_edu_school_type_label8"
        Me.maininc_chi_edu_school_type_label8.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_type_label8.TabIndex = 9
        Me.maininc_chi_edu_school_type_label8.Text = "学校種別"
        '
        'maininc_chi_edu_college_label8
        '
        Me.maininc_chi_edu_college_label8.AutoSize = True
        Me.maininc_chi_edu_college_label8.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_label8.Name = "maininc_chi_edu_college_label8"
        Me.maininc_chi_edu_college_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_label8.TabIndex = 10
        Me.maininc_chi_edu_college_label8.Text = "大学"
        '
        'maininc_chi_edu_high_school_label8
        '
        Me.maininc_chi_edu_high_school_label8.AutoSize = True
        Me.maininc_chi_edu_high_school_label8.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_school_label8.Name = "maininc_chi_edu_high_school_label8"
        Me.maininc_chi_edu_high_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_school_label8.TabIndex = 11
        Me.maininc_chi_edu_high_school_label8.Text = "高校"
        '
        'maininc_chi_edu_mid_school_label8
        '
        Me.maininc_chi_edu_mid_school_label8.AutoSize = True
        Me.maininc_chi_edu_mid_school_label8.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_school_label8.Name = "maininc_chi_edu_mid_school_label8"
        Me.maininc_chi_edu_mid_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_school_label8.TabIndex = 12
        Me.maininc_chi_edu_mid_school_label8.Text = "中学校"
        '
        'maininc_chi_edu_ele_school_label8
        '
        Me.maininc_chi_edu_ele_school_label8.AutoSize = True
        Me.maininc_chi_edu_ele_school_label8.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_school_label8.Name = "maininc_chi_edu_ele_school_label8"
        Me.maininc_chi_edu_ele_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_school_label8.TabIndex = 13
        Me.maininc_chi_edu_ele_school_label8.Text = "小学校"
        '
        'maininc_chi_edu_kind_school_label8
        '
        Me.maininc_chi_edu_kind_school_label8.AutoSize = True
        Me.maininc_chi_edu_kind_school_label8.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_school_label8.Name = "maininc_chi_edu_kind_school_label8"
        Me.maininc_chi_edu_kind_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_school_label8.TabIndex = 14
        Me.maininc_chi_edu_kind_school_label8.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_panel8
        '
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_college_school_val8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_kind_school_val8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_colleges_val_label8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_college_val_det_btn8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_college_val_label8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_high_val_det_btn8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_high_val_label8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_mid_val_det_btn8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_mid_val_label8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_ele_val_det_btn8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_ele_val_label8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_kind_val_det_btn8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_kind_val_label8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_school_val_label8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_ele_school_val8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_mid_school_val8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_high_school_val8)
        Me.maininc_chi_edu_school_val_panel8.Controls.Add(Me.maininc_chi_edu_school_test_val_btn8)
        Me.maininc_chi_edu_school_val_panel8.Location = New System.Drawing.Point(3, 74)
        Me.maininc_chi_edu_school_val_panel8.Name = "maininc_chi_edu_school_val_panel8"
        Me.maininc_chi_edu_school_val_panel8.Size = New System.Drawing.Size(845, 46)
        Me.maininc_chi_edu_school_val_panel8.TabIndex = 10
        '
        'maininc_chi_edu_college_school_val8
        '
        Me.maininc_chi_edu_college_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "univ_school_val", True))
        Me.maininc_chi_edu_college_school_val8.Location = New System.Drawing.Point(510, 19)
        Me.maininc_chi_edu_college_school_val8.Name = "maininc_chi_edu_college_school_val8"
        Me.maininc_chi_edu_college_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_college_school_val8.TabIndex = 0
        '
        'maininc_chi_edu_kind_school_val8
        '
        Me.maininc_chi_edu_kind_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "kind_school_val", True))
        Me.maininc_chi_edu_kind_school_val8.Location = New System.Drawing.Point(70, 19)
        Me.maininc_chi_edu_kind_school_val8.Name = "maininc_chi_edu_kind_school_val8"
        Me.maininc_chi_edu_kind_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_kind_school_val8.TabIndex = 1
        '
        'maininc_chi_edu_colleges_val_label8
        '
        Me.maininc_chi_edu_colleges_val_label8.AutoSize = True
        Me.maininc_chi_edu_colleges_val_label8.Location = New System.Drawing.Point(620, 3)
        Me.maininc_chi_edu_colleges_val_label8.Name = "maininc_chi_edu_colleges_val_label8"
        Me.maininc_chi_edu_colleges_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_colleges_val_label8.TabIndex = 2
        Me.maininc_chi_edu_colleges_val_label8.Text = "大学等"
        '
        'maininc_chi_edu_college_val_det_btn8
        '
        Me.maininc_chi_edu_college_val_det_btn8.Location = New System.Drawing.Point(570, 18)
        Me.maininc_chi_edu_college_val_det_btn8.Name = "maininc_chi_edu_college_val_det_btn8"
        Me.maininc_chi_edu_college_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_college_val_det_btn8.TabIndex = 3
        Me.maininc_chi_edu_college_val_det_btn8.Text = "詳細"
        Me.maininc_chi_edu_college_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_college_val_label8
        '
        Me.maininc_chi_edu_college_val_label8.AutoSize = True
        Me.maininc_chi_edu_college_val_label8.Location = New System.Drawing.Point(510, 3)
        Me.maininc_chi_edu_college_val_label8.Name = "maininc_chi_edu_college_val_label8"
        Me.maininc_chi_edu_college_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_college_val_label8.TabIndex = 4
        Me.maininc_chi_edu_college_val_label8.Text = "大学"
        '
        'maininc_chi_edu_high_val_det_btn8
        '
        Me.maininc_chi_edu_high_val_det_btn8.Location = New System.Drawing.Point(460, 18)
        Me.maininc_chi_edu_high_val_det_btn8.Name = "maininc_chi_edu_high_val_det_btn8"
        Me.maininc_chi_edu_high_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_high_val_det_btn8.TabIndex = 5
        Me.maininc_chi_edu_high_val_det_btn8.Text = "詳細"
        Me.maininc_chi_edu_high_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_high_val_label8
        '
        Me.maininc_chi_edu_high_val_label8.AutoSize = True
        Me.maininc_chi_edu_high_val_label8.Location = New System.Drawing.Point(400, 3)
        Me.maininc_chi_edu_high_val_label8.Name = "maininc_chi_edu_high_val_label8"
        Me.maininc_chi_edu_high_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_high_val_label8.TabIndex = 6
        Me.maininc_chi_edu_high_val_label8.Text = "高校"
        '
        'maininc_chi_edu_mid_val_det_btn8
        '
        Me.maininc_chi_edu_mid_val_det_btn8.Location = New System.Drawing.Point(350, 18)
        Me.maininc_chi_edu_mid_val_det_btn8.Name = "maininc_chi_edu_mid_val_det_btn8"
        Me.maininc_chi_edu_mid_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_mid_val_det_btn8.TabIndex = 7
        Me.maininc_chi_edu_mid_val_det_btn8.Text = "詳細"
        Me.maininc_chi_edu_mid_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_mid_val_label8
        '
        Me.maininc_chi_edu_mid_val_label8.AutoSize = True
        Me.maininc_chi_edu_mid_val_label8.Location = New System.Drawing.Point(290, 3)
        Me.maininc_chi_edu_mid_val_label8.Name = "maininc_chi_edu_mid_val_label8"
        Me.maininc_chi_edu_mid_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_mid_val_label8.TabIndex = 8
        Me.maininc_chi_edu_mid_val_label8.Text = "中学校"
        '
        'maininc_chi_edu_ele_val_det_btn8
        '
        Me.maininc_chi_edu_ele_val_det_btn8.Location = New System.Drawing.Point(240, 18)
        Me.maininc_chi_edu_ele_val_det_btn8.Name = "maininc_chi_edu_ele_val_det_btn8"
        Me.maininc_chi_edu_ele_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_ele_val_det_btn8.TabIndex = 9
        Me.maininc_chi_edu_ele_val_det_btn8.Text = "詳細"
        Me.maininc_chi_edu_ele_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_ele_val_label8
        '
        Me.maininc_chi_edu_ele_val_label8.AutoSize = True
        Me.maininc_chi_edu_ele_val_label8.Location = New System.Drawing.Point(180, 3)
        Me.maininc_chi_edu_ele_val_label8.Name = "maininc_chi_edu_ele_val_label8"
        Me.maininc_chi_edu_ele_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_ele_val_label8.TabIndex = 10
        Me.maininc_chi_edu_ele_val_label8.Text = "小学校"
        '
        'maininc_chi_edu_kind_val_det_btn8
        '
        Me.maininc_chi_edu_kind_val_det_btn8.Location = New System.Drawing.Point(130, 18)
        Me.maininc_chi_edu_kind_val_det_btn8.Name = "maininc_chi_edu_kind_val_det_btn8"
        Me.maininc_chi_edu_kind_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maininc_chi_edu_kind_val_det_btn8.TabIndex = 11
        Me.maininc_chi_edu_kind_val_det_btn8.Text = "詳細"
        Me.maininc_chi_edu_kind_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_kind_val_label8
        '
        Me.maininc_chi_edu_kind_val_label8.AutoSize = True
        Me.maininc_chi_edu_kind_val_label8.Location = New System.Drawing.Point(70, 3)
        Me.maininc_chi_edu_kind_val_label8.Name = "maininc_chi_edu_kind_val_label8"
        Me.maininc_chi_edu_kind_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maininc_chi_edu_kind_val_label8.TabIndex = 12
        Me.maininc_chi_edu_kind_val_label8.Text = "幼稚園"
        '
        'maininc_chi_edu_school_val_label8
        '
        Me.maininc_chi_edu_school_val_label8.AutoSize = True
        Me.maininc_chi_edu_school_val_label8.Location = New System.Drawing.Point(5, 24)
        Me.maininc_chi_edu_school_val_label8.Name = "maininc_chi_edu_school_val_label8"
        Me.maininc_chi_edu_school_val_label8.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_school_val_label8.TabIndex = 13
        Me.maininc_chi_edu_school_val_label8.Text = "教育費"
        '
        'maininc_chi_edu_ele_school_val8
        '
        Me.maininc_chi_edu_ele_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "ele_school_val", True))
        Me.maininc_chi_edu_ele_school_val8.Location = New System.Drawing.Point(180, 19)
        Me.maininc_chi_edu_ele_school_val8.Name = "maininc_chi_edu_ele_school_val8"
        Me.maininc_chi_edu_ele_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_ele_school_val8.TabIndex = 14
        '
        'maininc_chi_edu_mid_school_val8
        '
        Me.maininc_chi_edu_mid_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "mid_school_val", True))
        Me.maininc_chi_edu_mid_school_val8.Location = New System.Drawing.Point(290, 19)
        Me.maininc_chi_edu_mid_school_val8.Name = "maininc_chi_edu_mid_school_val8"
        Me.maininc_chi_edu_mid_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_mid_school_val8.TabIndex = 15
        '
        'maininc_chi_edu_high_school_val8
        '
        Me.maininc_chi_edu_high_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "high_school_val", True))
        Me.maininc_chi_edu_high_school_val8.Location = New System.Drawing.Point(400, 19)
        Me.maininc_chi_edu_high_school_val8.Name = "maininc_chi_edu_high_school_val8"
        Me.maininc_chi_edu_high_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maininc_chi_edu_high_school_val8.TabIndex = 16
        '
        'maininc_chi_edu_school_test_val_btn8
        '
        Me.maininc_chi_edu_school_test_val_btn8.Location = New System.Drawing.Point(620, 17)
        Me.maininc_chi_edu_school_test_val_btn8.Name = "maininc_chi_edu_school_test_val_btn8"
        Me.maininc_chi_edu_school_test_val_btn8.Size = New System.Drawing.Size(100, 23)
        Me.maininc_chi_edu_school_test_val_btn8.TabIndex = 17
        Me.maininc_chi_edu_school_test_val_btn8.Text = "教育費参考資料"
        Me.maininc_chi_edu_school_test_val_btn8.UseVisualStyleBackColor = True
        '
        'maininc_chi_edu_all_val_panel8
        '
        Me.maininc_chi_edu_all_val_panel8.Controls.Add(Me.maininc_chi_edu_all_vals_label8)
        Me.maininc_chi_edu_all_val_panel8.Controls.Add(Me.maininc_chi_edu_all_val_label8)
        Me.maininc_chi_edu_all_val_panel8.Controls.Add(Me.maininc_chi_edu_all_upval_label8)
        Me.maininc_chi_edu_all_val_panel8.Location = New System.Drawing.Point(851, 74)
        Me.maininc_chi_edu_all_val_panel8.Name = "maininc_chi_edu_all_val_panel8"
        Me.maininc_chi_edu_all_val_panel8.Size = New System.Drawing.Size(91, 46)
        Me.maininc_chi_edu_all_val_panel8.TabIndex = 11
        '
        'maininc_chi_edu_all_vals_label8
        '
        Me.maininc_chi_edu_all_vals_label8.AutoSize = True
        Me.maininc_chi_edu_all_vals_label8.Location = New System.Drawing.Point(3, 3)
        Me.maininc_chi_edu_all_vals_label8.Name = "maininc_chi_edu_all_vals_label8"
        Me.maininc_chi_edu_all_vals_label8.Size = New System.Drawing.Size(60, 12)
        Me.maininc_chi_edu_all_vals_label8.TabIndex = 0
        Me.maininc_chi_edu_all_vals_label8.Text = "合計金額"
        '
        'maininc_chi_edu_all_val_label8
        '
        Me.maininc_chi_edu_all_val_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "all_val", True))
        Me.maininc_chi_edu_all_val_label8.Location = New System.Drawing.Point(3, 17)
        Me.maininc_chi_edu_all_val_label8.Name = "maininc_chi_edu_all_val_label8"
        Me.maininc_chi_edu_all_val_label8.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_val_label8.TabIndex = 1
        '
        'maininc_chi_edu_all_upval_label8
        '
        Me.maininc_chi_edu_all_upval_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl3_8BindingSource, "upall_val", True))
        Me.maininc_chi_edu_all_upval_label8.Location = New System.Drawing.Point(3, 30)
        Me.maininc_chi_edu_all_upval_label8.Name = "maininc_chi_edu_all_upval_label8"
        Me.maininc_chi_edu_all_upval_label8.Size = New System.Drawing.Size(80, 12)
        Me.maininc_chi_edu_all_upval_label8.TabIndex = 2
        '
        'maininc_child_edu_all_panel
        '
        Me.maininc_child_edu_all_panel.Controls.Add(Me.maininc_child_edu_all_label)
        Me.maininc_child_edu_all_panel.Controls.Add(Me.maininc_child_edu_all_text)
        Me.maininc_child_edu_all_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_child_edu_all_panel.Location = New System.Drawing.Point(6, 1062)
        Me.maininc_child_edu_all_panel.Name = "maininc_child_edu_all_panel"
        Me.maininc_child_edu_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.maininc_child_edu_all_panel.TabIndex = 10
        '
        'maininc_child_edu_all_label
        '
        Me.maininc_child_edu_all_label.AutoSize = True
        Me.maininc_child_edu_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_child_edu_all_label.Name = "maininc_child_edu_all_label"
        Me.maininc_child_edu_all_label.Size = New System.Drawing.Size(98, 12)
        Me.maininc_child_edu_all_label.TabIndex = 0
        Me.maininc_child_edu_all_label.Text = "お子様の教育合計"
        '
        'maininc_child_edu_all_text
        '
        Me.maininc_child_edu_all_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "education_all", True))
        Me.maininc_child_edu_all_text.Location = New System.Drawing.Point(103, 3)
        Me.maininc_child_edu_all_text.Name = "maininc_child_edu_all_text"
        Me.maininc_child_edu_all_text.ReadOnly = True
        Me.maininc_child_edu_all_text.Size = New System.Drawing.Size(90, 19)
        Me.maininc_child_edu_all_text.TabIndex = 1
        '
        'maininc_child_mar_panel
        '
        Me.maininc_child_mar_panel.Controls.Add(Me.maininc_child_mar_group)
        Me.maininc_child_mar_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.maininc_child_mar_panel.Location = New System.Drawing.Point(3, 1118)
        Me.maininc_child_mar_panel.Name = "maininc_child_mar_panel"
        Me.maininc_child_mar_panel.Size = New System.Drawing.Size(969, 221)
        Me.maininc_child_mar_panel.TabIndex = 1
        '
        'maininc_child_mar_group
        '
        Me.maininc_child_mar_group.Controls.Add(Me.maininc_child_mar_chk)
        Me.maininc_child_mar_group.Controls.Add(Me.maininc_child_mar_datalist)
        Me.maininc_child_mar_group.Controls.Add(Me.maininc_child_mar_all_panel)
        Me.maininc_child_mar_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_child_mar_group.Name = "maininc_child_mar_group"
        Me.maininc_child_mar_group.Size = New System.Drawing.Size(963, 211)
        Me.maininc_child_mar_group.TabIndex = 0
        Me.maininc_child_mar_group.TabStop = False
        Me.maininc_child_mar_group.Text = " お子様への援助 "
        '
        'maininc_child_mar_chk
        '
        Me.maininc_child_mar_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "child_mar_chk", True))
        Me.maininc_child_mar_chk.AutoSize = True
        Me.maininc_child_mar_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_child_mar_chk.Name = "maininc_child_mar_chk"
        Me.maininc_child_mar_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_child_mar_chk.TabIndex = 0
        Me.maininc_child_mar_chk.Text = "該当なし"
        Me.maininc_child_mar_chk.UseVisualStyleBackColor = True
        '
        'maininc_child_mar_datalist
        '
        Me.maininc_child_mar_datalist.AllowUserToResizeRows = False
        Me.maininc_child_mar_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maininc_child_mar_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainincchildmar_fsno_colum, Me.mainincchildmar_hopeaidage_colum, Me.DataGridViewTextBoxColumn46, Me.mainincchildmar_hopeaidval_colum, Me.mainincchildmar_family_no_colum, Me.mainincchildmar_fami_pat_no_colum, Me.mainincchildmar_emergency_pat_no_colum, Me.ChildmarnoDataGridViewTextBoxColumn3, Me.IdDataGridViewTextBoxColumn38})
        Me.maininc_child_mar_datalist.DataSource = Me.Emechimartbl2BindingSource
        Me.maininc_child_mar_datalist.Location = New System.Drawing.Point(6, 38)
        Me.maininc_child_mar_datalist.Name = "maininc_child_mar_datalist"
        Me.maininc_child_mar_datalist.RowTemplate.Height = 21
        Me.maininc_child_mar_datalist.Size = New System.Drawing.Size(951, 130)
        Me.maininc_child_mar_datalist.TabIndex = 1
        '
        'mainincchildmar_fsno_colum
        '
        Me.mainincchildmar_fsno_colum.DataSource = Me.FamstrutblchiBindingSource
        Me.mainincchildmar_fsno_colum.DataPropertyName = "child_mar_fs_no"
        Me.mainincchildmar_fsno_colum.DisplayMember = "fam_name"
        Me.mainincchildmar_fsno_colum.HeaderText = "お子様"
        Me.mainincchildmar_fsno_colum.Name = "mainincchildmar_fsno_colum"
        Me.mainincchildmar_fsno_colum.ValueMember = "fam_name"
        Me.mainincchildmar_fsno_colum.Width = 90
        '
        'mainincchildmar_hopeaidage_colum
        '
        Me.mainincchildmar_hopeaidage_colum.DataPropertyName = "hope_aid_age"
        Me.mainincchildmar_hopeaidage_colum.HeaderText = "援助年齢"
        Me.mainincchildmar_hopeaidage_colum.Name = "mainincchildmar_hopeaidage_colum"
        Me.mainincchildmar_hopeaidage_colum.Width = 66
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "hope_aid_year"
        Me.DataGridViewTextBoxColumn46.HeaderText = "援助年"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 60
        '
        'mainincchildmar_hopeaidval_colum
        '
        Me.mainincchildmar_hopeaidval_colum.DataPropertyName = "hope_aid_val"
        Me.mainincchildmar_hopeaidval_colum.HeaderText = "援助額"
        Me.mainincchildmar_hopeaidval_colum.Name = "mainincchildmar_hopeaidval_colum"
        Me.mainincchildmar_hopeaidval_colum.Width = 60
        '
        'mainincchildmar_family_no_colum
        '
        Me.mainincchildmar_family_no_colum.DataPropertyName = "family_no"
        Me.mainincchildmar_family_no_colum.HeaderText = "family_no"
        Me.mainincchildmar_family_no_colum.Name = "mainincchildmar_family_no_colum"
        Me.mainincchildmar_family_no_colum.Visible = False
        '
        'mainincchildmar_fami_pat_no_colum
        '
        Me.mainincchildmar_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainincchildmar_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainincchildmar_fami_pat_no_colum.Name = "mainincchildmar_fami_pat_no_colum"
        Me.mainincchildmar_fami_pat_no_colum.Visible = False
        '
        'mainincchildmar_emergency_pat_no_colum
        '
        Me.mainincchildmar_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainincchildmar_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainincchildmar_emergency_pat_no_colum.Name = "mainincchildmar_emergency_pat_no_colum"
        Me.mainincchildmar_emergency_pat_no_colum.Visible = False
        '
        'ChildmarnoDataGridViewTextBoxColumn3
        '
        Me.ChildmarnoDataGridViewTextBoxColumn3.DataPropertyName = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn3.HeaderText = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn3.Name = "ChildmarnoDataGridViewTextBoxColumn3"
        Me.ChildmarnoDataGridViewTextBoxColumn3.Visible = False
        '
        'IdDataGridViewTextBoxColumn38
        '
        Me.IdDataGridViewTextBoxColumn38.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn38.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn38.Name = "IdDataGridViewTextBoxColumn38"
        Me.IdDataGridViewTextBoxColumn38.Visible = False
        '
        'maininc_child_mar_all_panel
        '
        Me.maininc_child_mar_all_panel.Controls.Add(Me.maininc_child_mar_all_label)
        Me.maininc_child_mar_all_panel.Controls.Add(Me.maininc_child_mar_all)
        Me.maininc_child_mar_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.maininc_child_mar_all_panel.Name = "maininc_child_mar_all_panel"
        Me.maininc_child_mar_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.maininc_child_mar_all_panel.TabIndex = 2
        '
        'maininc_child_mar_all_label
        '
        Me.maininc_child_mar_all_label.AutoSize = True
        Me.maininc_child_mar_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_child_mar_all_label.Name = "maininc_child_mar_all_label"
        Me.maininc_child_mar_all_label.Size = New System.Drawing.Size(110, 12)
        Me.maininc_child_mar_all_label.TabIndex = 0
        Me.maininc_child_mar_all_label.Text = "お子様への援助合計"
        '
        'maininc_child_mar_all
        '
        Me.maininc_child_mar_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "help_all", True))
        Me.maininc_child_mar_all.Location = New System.Drawing.Point(115, 3)
        Me.maininc_child_mar_all.Name = "maininc_child_mar_all"
        Me.maininc_child_mar_all.ReadOnly = True
        Me.maininc_child_mar_all.Size = New System.Drawing.Size(90, 19)
        Me.maininc_child_mar_all.TabIndex = 1
        '
        'subinc_future_lifeeve_tab
        '
        Me.subinc_future_lifeeve_tab.Controls.Add(Me.subinc_future_lifeeve_panel)
        Me.subinc_future_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.subinc_future_lifeeve_tab.Name = "subinc_future_lifeeve_tab"
        Me.subinc_future_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.subinc_future_lifeeve_tab.TabIndex = 12
        Me.subinc_future_lifeeve_tab.Text = "配就労不能　今後"
        Me.subinc_future_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'subinc_future_lifeeve_panel
        '
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_house_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_durable_goods_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_durable_goods_end_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_leisure_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_leisure_end_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_second_life_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_second_life_end_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_arrd_found_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_arrd_found_end_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_arrd_found_c1_panel)
        Me.subinc_future_lifeeve_panel.Controls.Add(Me.subinc_arrd_found_c2_panel)
        Me.subinc_future_lifeeve_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.subinc_future_lifeeve_panel.AutoScroll = True
        Me.subinc_future_lifeeve_panel.Name = "subinc_future_lifeeve_panel"
        Me.subinc_future_lifeeve_panel.TabIndex = 0
        '
        'subinc_house_panel
        '
        Me.subinc_house_panel.Controls.Add(Me.subinc_house_group)
        Me.subinc_house_panel.Location = New System.Drawing.Point(3, 3)
        Me.subinc_house_panel.Name = "subinc_house_panel"
        Me.subinc_house_panel.Size = New System.Drawing.Size(969, 231)
        Me.subinc_house_panel.TabIndex = 0
        '
        'subinc_house_group
        '
        Me.subinc_house_group.Controls.Add(Me.subinc_house_chk)
        Me.subinc_house_group.Controls.Add(Me.subinc_house_all_panels)
        Me.subinc_house_group.Controls.Add(Me.subinc_house_now_panel)
        Me.subinc_house_group.Controls.Add(Me.subinc_house_datalist)
        Me.subinc_house_group.Controls.Add(Me.subinc_house_all_panel)
        Me.subinc_house_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_house_group.Name = "subinc_house_group"
        Me.subinc_house_group.Size = New System.Drawing.Size(963, 221)
        Me.subinc_house_group.TabIndex = 0
        Me.subinc_house_group.TabStop = False
        Me.subinc_house_group.Text = " 住宅 "
        '
        'subinc_house_chk
        '
        Me.subinc_house_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "house_chk", True))
        Me.subinc_house_chk.AutoSize = True
        Me.subinc_house_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_house_chk.Name = "subinc_house_chk"
        Me.subinc_house_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_house_chk.TabIndex = 0
        Me.subinc_house_chk.Text = "該当なし"
        Me.subinc_house_chk.UseVisualStyleBackColor = True
        '
        'subinc_house_all_panels
        '
        Me.subinc_house_all_panels.Location = New System.Drawing.Point(77, 18)
        Me.subinc_house_all_panels.Name = "subinc_house_all_panels"
        Me.subinc_house_all_panels.Size = New System.Drawing.Size(24, 8)
        Me.subinc_house_all_panels.TabIndex = 1
        '
        'subinc_house_now_panel
        '
        Me.subinc_house_now_panel.Controls.Add(Me.subinc_house_now_label)
        Me.subinc_house_now_panel.Location = New System.Drawing.Point(107, 18)
        Me.subinc_house_now_panel.Name = "subinc_house_now_panel"
        Me.subinc_house_now_panel.Size = New System.Drawing.Size(82, 26)
        Me.subinc_house_now_panel.TabIndex = 2
        '
        'subinc_house_now_label
        '
        Me.subinc_house_now_label.AutoSize = True
        Me.subinc_house_now_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_house_now_label.Name = "subinc_house_now_label"
        Me.subinc_house_now_label.Size = New System.Drawing.Size(74, 12)
        Me.subinc_house_now_label.TabIndex = 0
        Me.subinc_house_now_label.Text = "現在の住まい"
        '
        'subinc_house_datalist
        '
        Me.subinc_house_datalist.AllowUserToResizeRows = False
        Me.subinc_house_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subinc_house_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subinchouse_rentchangemno_colum, Me.subinchouse_rent_colum, Me.subinchouse_housingcosts_colum, Me.subinchouse_mortgageremrate_colum, Me.subinchouse_realestateno_colum, Me.subinchouse_hhitemmno_colum, Me.subinchouse_scheyear_colum, Me.subinchouse_scheloc_colum, Me.subinchouse_buildtypemno1_colum, Me.subinchouse_buildtypemno2_colum, Me.subinchouse_scheval_colum, Me.subinchouse_downpayment_colum, Me.subinchouse_houserepmno_colum, Me.subinchouse_payyear_colum, Me.subinchouse_interestrate_colum, Me.subinchouse_whoaid_colum, Me.subinchouse_aidval_colum, Me.subinchouse_propertytax_colum, Me.subinchouse_parkingfees_colum, Me.subinchouse_commonexpenses_colum, Me.subinchouse_insurace_colum, Me.subinchouse_allvalue_colum, Me.subinc_house_val, Me.subinc_house_all_val, Me.subinchouse_family_no_colum, Me.subinchouse_fami_pat_no_colum, Me.subinchouse_emergency_pat_no_colum, Me.IdDataGridViewTextBoxColumn32, Me.HousenoDataGridViewTextBoxColumn4, Me.HctypemnoDataGridViewTextBoxColumn4, Me.AllexpensesDataGridViewTextBoxColumn3})
        Me.subinc_house_datalist.DataSource = Me.Emehousetbl3BindingSource
        Me.subinc_house_datalist.Location = New System.Drawing.Point(6, 48)
        Me.subinc_house_datalist.Name = "subinc_house_datalist"
        Me.subinc_house_datalist.RowTemplate.Height = 21
        Me.subinc_house_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subinc_house_datalist.TabIndex = 3
        '
        'subinchouse_rentchangemno_colum
        '
        Me.subinchouse_rentchangemno_colum.DataSource = Me.Change1mstBindingSource
        Me.subinchouse_rentchangemno_colum.DataPropertyName = "rent_change_mno"
        Me.subinchouse_rentchangemno_colum.DisplayMember = "change_name"
        Me.subinchouse_rentchangemno_colum.HeaderText = "家賃変更"
        Me.subinchouse_rentchangemno_colum.Name = "subinchouse_rentchangemno_colum"
        Me.subinchouse_rentchangemno_colum.ValueMember = "change_name"
        Me.subinchouse_rentchangemno_colum.Width = 66
        '
        'subinchouse_rent_colum
        '
        Me.subinchouse_rent_colum.DataPropertyName = "rent"
        Me.subinchouse_rent_colum.HeaderText = "家賃"
        Me.subinchouse_rent_colum.Name = "subinchouse_rent_colum"
        Me.subinchouse_rent_colum.Width = 60
        '
        'subinchouse_housingcosts_colum
        '
        Me.subinchouse_housingcosts_colum.DataPropertyName = "housing_costs"
        Me.subinchouse_housingcosts_colum.HeaderText = "住居費"
        Me.subinchouse_housingcosts_colum.Name = "subinchouse_housingcosts_colum"
        Me.subinchouse_housingcosts_colum.Width = 60
        '
        'subinchouse_mortgageremrate_colum
        '
        Me.subinchouse_mortgageremrate_colum.DataPropertyName = "mortgage_rem_rate"
        Me.subinchouse_mortgageremrate_colum.HeaderText = "団信"
        Me.subinchouse_mortgageremrate_colum.Name = "subinchouse_mortgageremrate_colum"
        Me.subinchouse_mortgageremrate_colum.Width = 60
        '
        'subinchouse_realestateno_colum
        '
        Me.subinchouse_realestateno_colum.DataPropertyName = "real_estate_no"
        Me.subinchouse_realestateno_colum.HeaderText = "不動産"
        Me.subinchouse_realestateno_colum.Name = "subinchouse_realestateno_colum"
        Me.subinchouse_realestateno_colum.Width = 60
        '
        'subinchouse_hhitemmno_colum
        '
        Me.subinchouse_hhitemmno_colum.DataSource = Me.HhitemmstBindingSource
        Me.subinchouse_hhitemmno_colum.DataPropertyName = "hh_item_mno"
        Me.subinchouse_hhitemmno_colum.DisplayMember = "hh_item"
        Me.subinchouse_hhitemmno_colum.HeaderText = "項目"
        Me.subinchouse_hhitemmno_colum.Name = "subinchouse_hhitemmno_colum"
        Me.subinchouse_hhitemmno_colum.ValueMember = "hh_item"
        Me.subinchouse_hhitemmno_colum.Width = 60
        '
        'subinchouse_scheyear_colum
        '
        Me.subinchouse_scheyear_colum.DataPropertyName = "sche_year"
        Me.subinchouse_scheyear_colum.HeaderText = "予定年"
        Me.subinchouse_scheyear_colum.Name = "subinchouse_scheyear_colum"
        Me.subinchouse_scheyear_colum.Width = 60
        '
        'subinchouse_scheloc_colum
        '
        Me.subinchouse_scheloc_colum.DataPropertyName = "sche_loc"
        Me.subinchouse_scheloc_colum.HeaderText = "予定地"
        Me.subinchouse_scheloc_colum.Name = "subinchouse_scheloc_colum"
        Me.subinchouse_scheloc_colum.Width = 60
        '
        'subinchouse_buildtypemno1_colum
        '
        Me.subinchouse_buildtypemno1_colum.DataSource = Me.Buildtypemst1BindingSource
        Me.subinchouse_buildtypemno1_colum.DataPropertyName = "build_type_mno1"
        Me.subinchouse_buildtypemno1_colum.DisplayMember = "build_type_name1"
        Me.subinchouse_buildtypemno1_colum.HeaderText = "建物種類１"
        Me.subinchouse_buildtypemno1_colum.Name = "subinchouse_buildtypemno1_colum"
        Me.subinchouse_buildtypemno1_colum.ValueMember = "build_type_name1"
        Me.subinchouse_buildtypemno1_colum.Width = 78
        '
        'subinchouse_buildtypemno2_colum
        '
        Me.subinchouse_buildtypemno2_colum.DataSource = Me.Buildtypemst2BindingSource
        Me.subinchouse_buildtypemno2_colum.DataPropertyName = "build_type_mno2"
        Me.subinchouse_buildtypemno2_colum.DisplayMember = "build_type_name2"
        Me.subinchouse_buildtypemno2_colum.HeaderText = "建物種類２"
        Me.subinchouse_buildtypemno2_colum.Name = "subinchouse_buildtypemno2_colum"
        Me.subinchouse_buildtypemno2_colum.ValueMember = "build_type_name2"
        Me.subinchouse_buildtypemno2_colum.Width = 78
        '
        'subinchouse_scheval_colum
        '
        Me.subinchouse_scheval_colum.DataPropertyName = "sche_val"
        Me.subinchouse_scheval_colum.HeaderText = "予定価格"
        Me.subinchouse_scheval_colum.Name = "subinchouse_scheval_colum"
        Me.subinchouse_scheval_colum.Width = 66
        '
        'subinchouse_downpayment_colum
        '
        Me.subinchouse_downpayment_colum.DataPropertyName = "down_payment"
        Me.subinchouse_downpayment_colum.HeaderText = "頭金"
        Me.subinchouse_downpayment_colum.Name = "subinchouse_downpayment_colum"
        Me.subinchouse_downpayment_colum.Width = 60
        '
        'subinchouse_houserepmno_colum
        '
        Me.subinchouse_houserepmno_colum.DataSource = Me.HouserepmstBindingSource
        Me.subinchouse_houserepmno_colum.DataPropertyName = "house_rep_mno"
        Me.subinchouse_houserepmno_colum.DisplayMember = "house_rep_name"
        Me.subinchouse_houserepmno_colum.HeaderText = "返済方法"
        Me.subinchouse_houserepmno_colum.Name = "subinchouse_houserepmno_colum"
        Me.subinchouse_houserepmno_colum.ValueMember = "house_rep_name"
        Me.subinchouse_houserepmno_colum.Width = 66
        '
        'subinchouse_payyear_colum
        '
        Me.subinchouse_payyear_colum.DataPropertyName = "pay_year"
        Me.subinchouse_payyear_colum.HeaderText = "返済年数"
        Me.subinchouse_payyear_colum.Name = "subinchouse_payyear_colum"
        Me.subinchouse_payyear_colum.Width = 66
        '
        'subinchouse_interestrate_colum
        '
        Me.subinchouse_interestrate_colum.DataPropertyName = "interest_rate"
        Me.subinchouse_interestrate_colum.HeaderText = "金利"
        Me.subinchouse_interestrate_colum.Name = "subinchouse_interestrate_colum"
        Me.subinchouse_interestrate_colum.Width = 60
        '
        'subinchouse_whoaid_colum
        '
        Me.subinchouse_whoaid_colum.DataPropertyName = "who_aid"
        Me.subinchouse_whoaid_colum.HeaderText = "援助者"
        Me.subinchouse_whoaid_colum.Name = "subinchouse_whoaid_colum"
        Me.subinchouse_whoaid_colum.Width = 60
        '
        'subinchouse_aidval_colum
        '
        Me.subinchouse_aidval_colum.DataPropertyName = "aid_val"
        Me.subinchouse_aidval_colum.HeaderText = "援助額"
        Me.subinchouse_aidval_colum.Name = "subinchouse_aidval_colum"
        Me.subinchouse_aidval_colum.Width = 60
        '
        'subinchouse_propertytax_colum
        '
        Me.subinchouse_propertytax_colum.DataPropertyName = "property_tax"
        Me.subinchouse_propertytax_colum.HeaderText = "固定資産税"
        Me.subinchouse_propertytax_colum.Name = "subinchouse_propertytax_colum"
        Me.subinchouse_propertytax_colum.Width = 78
        '
        'subinchouse_parkingfees_colum
        '
        Me.subinchouse_parkingfees_colum.DataPropertyName = "parking_fees"
        Me.subinchouse_parkingfees_colum.HeaderText = "駐車場代"
        Me.subinchouse_parkingfees_colum.Name = "subinchouse_parkingfees_colum"
        Me.subinchouse_parkingfees_colum.Width = 66
        '
        'subinchouse_commonexpenses_colum
        '
        Me.subinchouse_commonexpenses_colum.DataPropertyName = "common_expenses"
        Me.subinchouse_commonexpenses_colum.HeaderText = "管理費"
        Me.subinchouse_commonexpenses_colum.Name = "subinchouse_commonexpenses_colum"
        Me.subinchouse_commonexpenses_colum.Width = 60
        '
        'subinchouse_insurace_colum
        '
        Me.subinchouse_insurace_colum.DataPropertyName = "insurance"
        Me.subinchouse_insurace_colum.HeaderText = "保険料"
        Me.subinchouse_insurace_colum.Name = "subinchouse_insurace_colum"
        Me.subinchouse_insurace_colum.Width = 60
        '
        'subinchouse_allvalue_colum
        '
        Me.subinchouse_allvalue_colum.DataPropertyName = "all_val"
        Me.subinchouse_allvalue_colum.HeaderText = "総額"
        Me.subinchouse_allvalue_colum.Name = "subinchouse_allvalue_colum"
        Me.subinchouse_allvalue_colum.Width = 60
        '
        'subinc_house_val
        '
        Me.subinc_house_val.DataPropertyName = "house_val"
        Me.subinc_house_val.HeaderText = "住宅費"
        Me.subinc_house_val.Name = "subinc_house_val"
        Me.subinc_house_val.Width = 60
        '
        'subinc_house_all_val
        '
        Me.subinc_house_all_val.DataPropertyName = "house_all_val"
        Me.subinc_house_all_val.HeaderText = "住宅費合計"
        Me.subinc_house_all_val.Name = "subinc_house_all_val"
        Me.subinc_house_all_val.Width = 78
        '
        'subinchouse_family_no_colum
        '
        Me.subinchouse_family_no_colum.DataPropertyName = "family_no"
        Me.subinchouse_family_no_colum.HeaderText = "family_no"
        Me.subinchouse_family_no_colum.Name = "subinchouse_family_no_colum"
        Me.subinchouse_family_no_colum.Visible = False
        '
        'subinchouse_fami_pat_no_colum
        '
        Me.subinchouse_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subinchouse_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subinchouse_fami_pat_no_colum.Name = "subinchouse_fami_pat_no_colum"
        Me.subinchouse_fami_pat_no_colum.Visible = False
        '
        'subinchouse_emergency_pat_no_colum
        '
        Me.subinchouse_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subinchouse_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subinchouse_emergency_pat_no_colum.Name = "subinchouse_emergency_pat_no_colum"
        Me.subinchouse_emergency_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn32
        '
        Me.IdDataGridViewTextBoxColumn32.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn32.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn32.Name = "IdDataGridViewTextBoxColumn32"
        Me.IdDataGridViewTextBoxColumn32.Visible = False
        '
        'HousenoDataGridViewTextBoxColumn4
        '
        Me.HousenoDataGridViewTextBoxColumn4.DataPropertyName = "house_no"
        Me.HousenoDataGridViewTextBoxColumn4.HeaderText = "house_no"
        Me.HousenoDataGridViewTextBoxColumn4.Name = "HousenoDataGridViewTextBoxColumn4"
        Me.HousenoDataGridViewTextBoxColumn4.Visible = False
        '
        'HctypemnoDataGridViewTextBoxColumn4
        '
        Me.HctypemnoDataGridViewTextBoxColumn4.DataPropertyName = "hc_type_mno"
        Me.HctypemnoDataGridViewTextBoxColumn4.HeaderText = "住居形態"
        Me.HctypemnoDataGridViewTextBoxColumn4.Name = "HctypemnoDataGridViewTextBoxColumn4"
        Me.HctypemnoDataGridViewTextBoxColumn4.Visible = False
        '
        'AllexpensesDataGridViewTextBoxColumn3
        '
        Me.AllexpensesDataGridViewTextBoxColumn3.DataPropertyName = "all_expenses"
        Me.AllexpensesDataGridViewTextBoxColumn3.HeaderText = "総額"
        Me.AllexpensesDataGridViewTextBoxColumn3.Name = "AllexpensesDataGridViewTextBoxColumn3"
        Me.AllexpensesDataGridViewTextBoxColumn3.Visible = False
        '
        'subinc_house_all_panel
        '
        Me.subinc_house_all_panel.Controls.Add(Me.subinc_house_all_label)
        Me.subinc_house_all_panel.Controls.Add(Me.subinc_house_all)
        Me.subinc_house_all_panel.Location = New System.Drawing.Point(6, 182)
        Me.subinc_house_all_panel.Name = "subinc_house_all_panel"
        Me.subinc_house_all_panel.Size = New System.Drawing.Size(154, 29)
        Me.subinc_house_all_panel.TabIndex = 4
        '
        'subinc_house_all_label
        '
        Me.subinc_house_all_label.AutoSize = True
        Me.subinc_house_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_house_all_label.Name = "subinc_house_all_label"
        Me.subinc_house_all_label.Size = New System.Drawing.Size(50, 12)
        Me.subinc_house_all_label.TabIndex = 0
        Me.subinc_house_all_label.Text = "住宅合計"
        '
        'subinc_house_all
        '
        Me.subinc_house_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl3BindingSource, "housing_all", True))
        Me.subinc_house_all.Location = New System.Drawing.Point(55, 3)
        Me.subinc_house_all.Name = "subinc_house_all"
        Me.subinc_house_all.ReadOnly = True
        Me.subinc_house_all.Size = New System.Drawing.Size(90, 19)
        Me.subinc_house_all.TabIndex = 1
        '
        'subinc_durable_goods_panel
        '
        Me.subinc_durable_goods_panel.Controls.Add(Me.subinc_durable_goods_group)
        Me.subinc_durable_goods_panel.Location = New System.Drawing.Point(3, 238)
        Me.subinc_durable_goods_panel.Name = "subinc_durable_goods_panel"
        Me.subinc_durable_goods_panel.Size = New System.Drawing.Size(969, 221)
        Me.subinc_durable_goods_panel.TabIndex = 1
        '
        'subinc_durable_goods_group
        '
        Me.subinc_durable_goods_group.Controls.Add(Me.subinc_durable_goods_chk)
        Me.subinc_durable_goods_group.Controls.Add(Me.subinc_durable_goods_datalist)
        Me.subinc_durable_goods_group.Controls.Add(Me.subinc_durable_goods_all_panel)
        Me.subinc_durable_goods_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_durable_goods_group.Name = "subinc_durable_goods_group"
        Me.subinc_durable_goods_group.Size = New System.Drawing.Size(963, 211)
        Me.subinc_durable_goods_group.TabIndex = 0
        Me.subinc_durable_goods_group.TabStop = False
        Me.subinc_durable_goods_group.Text = " 耐久消費財 "
        '
        'subinc_durable_goods_chk
        '
        Me.subinc_durable_goods_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "durable_goods_chk", True))
        Me.subinc_durable_goods_chk.AutoSize = True
        Me.subinc_durable_goods_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_durable_goods_chk.Name = "subinc_durable_goods_chk"
        Me.subinc_durable_goods_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_durable_goods_chk.TabIndex = 0
        Me.subinc_durable_goods_chk.Text = "該当なし"
        Me.subinc_durable_goods_chk.UseVisualStyleBackColor = True
        '
        'subinc_durable_goods_datalist
        '
        Me.subinc_durable_goods_datalist.AllowUserToResizeRows = False
        Me.subinc_durable_goods_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subinc_durable_goods_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subincdurablegoods_name_colum, Me.subincdurablegoods_buyschetime_colum, Me.subincdurablegoods_buybudget_colum, Me.subincdurablegoods_constiming_colum, Me.subincdurablegoods_consendage_colum, Me.subincdurablegoods_allvalue_colum, Me.IdDataGridViewTextBoxColumn41, Me.subincdurablegoods_family_no_colum, Me.subincdurablegoods_fami_pat_no_colum, Me.DurablegoodsnoDataGridViewTextBoxColumn4, Me.subincdurablegoods_emergency_pat_no_colum})
        Me.subinc_durable_goods_datalist.DataSource = Me.Emeduragoodstbl3BindingSource
        Me.subinc_durable_goods_datalist.Location = New System.Drawing.Point(6, 38)
        Me.subinc_durable_goods_datalist.Name = "subinc_durable_goods_datalist"
        Me.subinc_durable_goods_datalist.RowTemplate.Height = 21
        Me.subinc_durable_goods_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subinc_durable_goods_datalist.TabIndex = 1
        '
        'subincdurablegoods_name_colum
        '
        Me.subincdurablegoods_name_colum.DataPropertyName = "durable_goods_name"
        Me.subincdurablegoods_name_colum.HeaderText = "項目"
        Me.subincdurablegoods_name_colum.Name = "subincdurablegoods_name_colum"
        Me.subincdurablegoods_name_colum.Width = 60
        '
        'subincdurablegoods_buyschetime_colum
        '
        Me.subincdurablegoods_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.subincdurablegoods_buyschetime_colum.HeaderText = "購入予定年次"
        Me.subincdurablegoods_buyschetime_colum.Name = "subincdurablegoods_buyschetime_colum"
        Me.subincdurablegoods_buyschetime_colum.Width = 90
        '
        'subincdurablegoods_buybudget_colum
        '
        Me.subincdurablegoods_buybudget_colum.DataPropertyName = "buy_budget"
        Me.subincdurablegoods_buybudget_colum.HeaderText = "予算額"
        Me.subincdurablegoods_buybudget_colum.Name = "subincdurablegoods_buybudget_colum"
        Me.subincdurablegoods_buybudget_colum.Width = 60
        '
        'subincdurablegoods_constiming_colum
        '
        Me.subincdurablegoods_constiming_colum.DataPropertyName = "cons_timing"
        Me.subincdurablegoods_constiming_colum.HeaderText = "購入時期"
        Me.subincdurablegoods_constiming_colum.Name = "subincdurablegoods_constiming_colum"
        Me.subincdurablegoods_constiming_colum.Width = 66
        '
        'subincdurablegoods_consendage_colum
        '
        Me.subincdurablegoods_consendage_colum.DataPropertyName = "cons_endage"
        Me.subincdurablegoods_consendage_colum.HeaderText = "継続終了年齢"
        Me.subincdurablegoods_consendage_colum.Name = "subincdurablegoods_consendage_colum"
        Me.subincdurablegoods_consendage_colum.Width = 90
        '
        'subincdurablegoods_allvalue_colum
        '
        Me.subincdurablegoods_allvalue_colum.DataPropertyName = "buy_val"
        Me.subincdurablegoods_allvalue_colum.HeaderText = "購入予算計"
        Me.subincdurablegoods_allvalue_colum.Name = "subincdurablegoods_allvalue_colum"
        Me.subincdurablegoods_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn41
        '
        Me.IdDataGridViewTextBoxColumn41.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn41.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn41.Name = "IdDataGridViewTextBoxColumn41"
        Me.IdDataGridViewTextBoxColumn41.Visible = False
        '
        'subincdurablegoods_family_no_colum
        '
        Me.subincdurablegoods_family_no_colum.DataPropertyName = "family_no"
        Me.subincdurablegoods_family_no_colum.HeaderText = "family_no"
        Me.subincdurablegoods_family_no_colum.Name = "subincdurablegoods_family_no_colum"
        Me.subincdurablegoods_family_no_colum.Visible = False
        '
        'subincdurablegoods_fami_pat_no_colum
        '
        Me.subincdurablegoods_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subincdurablegoods_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subincdurablegoods_fami_pat_no_colum.Name = "subincdurablegoods_fami_pat_no_colum"
        Me.subincdurablegoods_fami_pat_no_colum.Visible = False
        '
        'DurablegoodsnoDataGridViewTextBoxColumn4
        '
        Me.DurablegoodsnoDataGridViewTextBoxColumn4.DataPropertyName = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn4.HeaderText = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn4.Name = "DurablegoodsnoDataGridViewTextBoxColumn4"
        Me.DurablegoodsnoDataGridViewTextBoxColumn4.Visible = False
        '
        'subincdurablegoods_emergency_pat_no_colum
        '
        Me.subincdurablegoods_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subincdurablegoods_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subincdurablegoods_emergency_pat_no_colum.Name = "subincdurablegoods_emergency_pat_no_colum"
        Me.subincdurablegoods_emergency_pat_no_colum.Visible = False
        '
        'subinc_durable_goods_all_panel
        '
        Me.subinc_durable_goods_all_panel.Controls.Add(Me.subinc_durable_goods_all_label)
        Me.subinc_durable_goods_all_panel.Controls.Add(Me.subinc_durable_goods_all)
        Me.subinc_durable_goods_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.subinc_durable_goods_all_panel.Name = "subinc_durable_goods_all_panel"
        Me.subinc_durable_goods_all_panel.Size = New System.Drawing.Size(190, 29)
        Me.subinc_durable_goods_all_panel.TabIndex = 2
        '
        'subinc_durable_goods_all_label
        '
        Me.subinc_durable_goods_all_label.AutoSize = True
        Me.subinc_durable_goods_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_durable_goods_all_label.Name = "subinc_durable_goods_all_label"
        Me.subinc_durable_goods_all_label.Size = New System.Drawing.Size(86, 12)
        Me.subinc_durable_goods_all_label.TabIndex = 0
        Me.subinc_durable_goods_all_label.Text = "耐久消費財合計"
        '
        'subinc_durable_goods_all
        '
        Me.subinc_durable_goods_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl3BindingSource, "durable_goods_all", True))
        Me.subinc_durable_goods_all.Location = New System.Drawing.Point(91, 3)
        Me.subinc_durable_goods_all.Name = "subinc_durable_goods_all"
        Me.subinc_durable_goods_all.ReadOnly = True
        Me.subinc_durable_goods_all.Size = New System.Drawing.Size(90, 19)
        Me.subinc_durable_goods_all.TabIndex = 1
        '
        'subinc_durable_goods_end_panel
        '
        Me.subinc_durable_goods_end_panel.Location = New System.Drawing.Point(3, 463)
        Me.subinc_durable_goods_end_panel.Name = "subinc_durable_goods_end_panel"
        Me.subinc_durable_goods_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.subinc_durable_goods_end_panel.TabIndex = 2
        '
        'subinc_leisure_panel
        '
        Me.subinc_leisure_panel.Controls.Add(Me.subinc_leisure_group)
        Me.subinc_leisure_panel.Location = New System.Drawing.Point(3, 469)
        Me.subinc_leisure_panel.Name = "subinc_leisure_panel"
        Me.subinc_leisure_panel.Size = New System.Drawing.Size(969, 221)
        Me.subinc_leisure_panel.TabIndex = 3
        '
        'subinc_leisure_group
        '
        Me.subinc_leisure_group.Controls.Add(Me.subinc_leisure_chk)
        Me.subinc_leisure_group.Controls.Add(Me.subinc_leisure_datalist)
        Me.subinc_leisure_group.Controls.Add(Me.subinc_leisure_all_panel)
        Me.subinc_leisure_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_leisure_group.Name = "subinc_leisure_group"
        Me.subinc_leisure_group.Size = New System.Drawing.Size(963, 211)
        Me.subinc_leisure_group.TabIndex = 0
        Me.subinc_leisure_group.TabStop = False
        Me.subinc_leisure_group.Text = " レジャー資金 "
        '
        'subinc_leisure_chk
        '
        Me.subinc_leisure_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "leisure_chk", True))
        Me.subinc_leisure_chk.AutoSize = True
        Me.subinc_leisure_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_leisure_chk.Name = "subinc_leisure_chk"
        Me.subinc_leisure_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_leisure_chk.TabIndex = 0
        Me.subinc_leisure_chk.Text = "該当なし"
        Me.subinc_leisure_chk.UseVisualStyleBackColor = True
        '
        'subinc_leisure_datalist
        '
        Me.subinc_leisure_datalist.AllowUserToResizeRows = False
        Me.subinc_leisure_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subinc_leisure_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subincleisure_name_colum, Me.subincleisure_buyschetime_colum, Me.subincleisure_buybudget_colum, Me.subincleisure_constiming_colum, Me.subincleisure_consendage_colum, Me.subincleisure_allvalue_colum, Me.IdDataGridViewTextBoxColumn40, Me.subincleisure_family_no_colum, Me.subincleisure_fami_pat_no_colum, Me.LeisurenoDataGridViewTextBoxColumn4, Me.subincleisure_emergency_pat_no_colum})
        Me.subinc_leisure_datalist.DataSource = Me.Emeleisuretbl3BindingSource
        Me.subinc_leisure_datalist.Location = New System.Drawing.Point(6, 38)
        Me.subinc_leisure_datalist.Name = "subinc_leisure_datalist"
        Me.subinc_leisure_datalist.RowTemplate.Height = 21
        Me.subinc_leisure_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subinc_leisure_datalist.TabIndex = 1
        '
        'subincleisure_name_colum
        '
        Me.subincleisure_name_colum.DataPropertyName = "leisure_name"
        Me.subincleisure_name_colum.HeaderText = "レジャー資金"
        Me.subincleisure_name_colum.Name = "subincleisure_name_colum"
        Me.subincleisure_name_colum.Width = 90
        '
        'subincleisure_buyschetime_colum
        '
        Me.subincleisure_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.subincleisure_buyschetime_colum.HeaderText = "購入予定年次"
        Me.subincleisure_buyschetime_colum.Name = "subincleisure_buyschetime_colum"
        Me.subincleisure_buyschetime_colum.Width = 90
        '
        'subincleisure_buybudget_colum
        '
        Me.subincleisure_buybudget_colum.DataPropertyName = "buy_budget"
        Me.subincleisure_buybudget_colum.HeaderText = "予算額"
        Me.subincleisure_buybudget_colum.Name = "subincleisure_buybudget_colum"
        Me.subincleisure_buybudget_colum.Width = 60
        '
        'subincleisure_constiming_colum
        '
        Me.subincleisure_constiming_colum.DataPropertyName = "cons_timing"
        Me.subincleisure_constiming_colum.HeaderText = "購入時期"
        Me.subincleisure_constiming_colum.Name = "subincleisure_constiming_colum"
        Me.subincleisure_constiming_colum.Width = 66
        '
        'subincleisure_consendage_colum
        '
        Me.subincleisure_consendage_colum.DataPropertyName = "cons_endage"
        Me.subincleisure_consendage_colum.HeaderText = "継続終了年齢"
        Me.subincleisure_consendage_colum.Name = "subincleisure_consendage_colum"
        Me.subincleisure_consendage_colum.Width = 90
        '
        'subincleisure_allvalue_colum
        '
        Me.subincleisure_allvalue_colum.DataPropertyName = "buy_val"
        Me.subincleisure_allvalue_colum.HeaderText = "購入予算計"
        Me.subincleisure_allvalue_colum.Name = "subincleisure_allvalue_colum"
        Me.subincleisure_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn40
        '
        Me.IdDataGridViewTextBoxColumn40.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn40.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn40.Name = "IdDataGridViewTextBoxColumn40"
        Me.IdDataGridViewTextBoxColumn40.Visible = False
        '
        'subincleisure_family_no_colum
        '
        Me.subincleisure_family_no_colum.DataPropertyName = "family_no"
        Me.subincleisure_family_no_colum.HeaderText = "family_no"
        Me.subincleisure_family_no_colum.Name = "subincleisure_family_no_colum"
        Me.subincleisure_family_no_colum.Visible = False
        '
        'subincleisure_fami_pat_no_colum
        '
        Me.subincleisure_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subincleisure_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subincleisure_fami_pat_no_colum.Name = "subincleisure_fami_pat_no_colum"
        Me.subincleisure_fami_pat_no_colum.Visible = False
        '
        'LeisurenoDataGridViewTextBoxColumn4
        '
        Me.LeisurenoDataGridViewTextBoxColumn4.DataPropertyName = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn4.HeaderText = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn4.Name = "LeisurenoDataGridViewTextBoxColumn4"
        Me.LeisurenoDataGridViewTextBoxColumn4.Visible = False
        '
        'subincleisure_emergency_pat_no_colum
        '
        Me.subincleisure_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subincleisure_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subincleisure_emergency_pat_no_colum.Name = "subincleisure_emergency_pat_no_colum"
        Me.subincleisure_emergency_pat_no_colum.Visible = False
        '
        'subinc_leisure_all_panel
        '
        Me.subinc_leisure_all_panel.Controls.Add(Me.subinc_leisure_all_label)
        Me.subinc_leisure_all_panel.Controls.Add(Me.subinc_leisure_all)
        Me.subinc_leisure_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.subinc_leisure_all_panel.Name = "subinc_leisure_all_panel"
        Me.subinc_leisure_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.subinc_leisure_all_panel.TabIndex = 2
        '
        'subinc_leisure_all_label
        '
        Me.subinc_leisure_all_label.AutoSize = True
        Me.subinc_leisure_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_leisure_all_label.Name = "subinc_leisure_all_label"
        Me.subinc_leisure_all_label.Size = New System.Drawing.Size(98, 12)
        Me.subinc_leisure_all_label.TabIndex = 0
        Me.subinc_leisure_all_label.Text = "レジャー資金合計"
        '
        'subinc_leisure_all
        '
        Me.subinc_leisure_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl3BindingSource, "leisure_all", True))
        Me.subinc_leisure_all.Location = New System.Drawing.Point(103, 3)
        Me.subinc_leisure_all.Name = "subinc_leisure_all"
        Me.subinc_leisure_all.ReadOnly = True
        Me.subinc_leisure_all.Size = New System.Drawing.Size(90, 19)
        Me.subinc_leisure_all.TabIndex = 1
        '
        'subinc_leisure_end_panel
        '
        Me.subinc_leisure_end_panel.Location = New System.Drawing.Point(3, 694)
        Me.subinc_leisure_end_panel.Name = "subinc_leisure_end_panel"
        Me.subinc_leisure_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.subinc_leisure_end_panel.TabIndex = 4
        '
        'subinc_second_life_panel
        '
        Me.subinc_second_life_panel.Controls.Add(Me.subinc_second_life_group)
        Me.subinc_second_life_panel.Location = New System.Drawing.Point(3, 700)
        Me.subinc_second_life_panel.Name = "subinc_second_life_panel"
        Me.subinc_second_life_panel.Size = New System.Drawing.Size(969, 221)
        Me.subinc_second_life_panel.TabIndex = 5
        '
        'subinc_second_life_group
        '
        Me.subinc_second_life_group.Controls.Add(Me.subinc_second_life_chk)
        Me.subinc_second_life_group.Controls.Add(Me.subinc_second_life_datalist)
        Me.subinc_second_life_group.Controls.Add(Me.subinc_second_life_all_panel)
        Me.subinc_second_life_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_second_life_group.Name = "subinc_second_life_group"
        Me.subinc_second_life_group.Size = New System.Drawing.Size(963, 211)
        Me.subinc_second_life_group.TabIndex = 0
        Me.subinc_second_life_group.TabStop = False
        Me.subinc_second_life_group.Text = " セカンドライフ "
        '
        'subinc_second_life_chk
        '
        Me.subinc_second_life_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "second_life_chk", True))
        Me.subinc_second_life_chk.AutoSize = True
        Me.subinc_second_life_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_second_life_chk.Name = "subinc_second_life_chk"
        Me.subinc_second_life_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_second_life_chk.TabIndex = 0
        Me.subinc_second_life_chk.Text = "該当なし"
        Me.subinc_second_life_chk.UseVisualStyleBackColor = True
        '
        'subinc_second_life_datalist
        '
        Me.subinc_second_life_datalist.AllowUserToResizeRows = False
        Me.subinc_second_life_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subinc_second_life_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subincsecondlife_yutoristartage_colum, Me.subincsecondlife_addlivcost_colum, Me.IdDataGridViewTextBoxColumn39, Me.subincsecondlife_family_no_colum, Me.subincsecondlife_fami_pat_no_colum, Me.SecondlifenoDataGridViewTextBoxColumn4, Me.subincsecondlife_emergency_pat_no_colum})
        Me.subinc_second_life_datalist.DataSource = Me.Emesecondlifetbl3BindingSource
        Me.subinc_second_life_datalist.Location = New System.Drawing.Point(6, 38)
        Me.subinc_second_life_datalist.Name = "subinc_second_life_datalist"
        Me.subinc_second_life_datalist.RowTemplate.Height = 21
        Me.subinc_second_life_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subinc_second_life_datalist.TabIndex = 1
        '
        'subincsecondlife_yutoristartage_colum
        '
        Me.subincsecondlife_yutoristartage_colum.DataPropertyName = "yutori_start_age"
        Me.subincsecondlife_yutoristartage_colum.HeaderText = "ゆとり開始年齢"
        Me.subincsecondlife_yutoristartage_colum.Name = "subincsecondlife_yutoristartage_colum"
        Me.subincsecondlife_yutoristartage_colum.Width = 102
        '
        'subincsecondlife_addlivcost_colum
        '
        Me.subincsecondlife_addlivcost_colum.DataPropertyName = "add_liv_cost"
        Me.subincsecondlife_addlivcost_colum.HeaderText = "追加生活費"
        Me.subincsecondlife_addlivcost_colum.Name = "subincsecondlife_addlivcost_colum"
        Me.subincsecondlife_addlivcost_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn39
        '
        Me.IdDataGridViewTextBoxColumn39.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn39.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn39.Name = "IdDataGridViewTextBoxColumn39"
        Me.IdDataGridViewTextBoxColumn39.Visible = False
        '
        'subincsecondlife_family_no_colum
        '
        Me.subincsecondlife_family_no_colum.DataPropertyName = "family_no"
        Me.subincsecondlife_family_no_colum.HeaderText = "family_no"
        Me.subincsecondlife_family_no_colum.Name = "subincsecondlife_family_no_colum"
        Me.subincsecondlife_family_no_colum.Visible = False
        '
        'subincsecondlife_fami_pat_no_colum
        '
        Me.subincsecondlife_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subincsecondlife_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subincsecondlife_fami_pat_no_colum.Name = "subincsecondlife_fami_pat_no_colum"
        Me.subincsecondlife_fami_pat_no_colum.Visible = False
        '
        'SecondlifenoDataGridViewTextBoxColumn4
        '
        Me.SecondlifenoDataGridViewTextBoxColumn4.DataPropertyName = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn4.HeaderText = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn4.Name = "SecondlifenoDataGridViewTextBoxColumn4"
        Me.SecondlifenoDataGridViewTextBoxColumn4.Visible = False
        '
        'subincsecondlife_emergency_pat_no_colum
        '
        Me.subincsecondlife_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subincsecondlife_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subincsecondlife_emergency_pat_no_colum.Name = "subincsecondlife_emergency_pat_no_colum"
        Me.subincsecondlife_emergency_pat_no_colum.Visible = False
        '
        'subinc_second_life_all_panel
        '
        Me.subinc_second_life_all_panel.Controls.Add(Me.subinc_second_life_all_label)
        Me.subinc_second_life_all_panel.Controls.Add(Me.subinc_second_life_all)
        Me.subinc_second_life_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.subinc_second_life_all_panel.Name = "subinc_second_life_all_panel"
        Me.subinc_second_life_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.subinc_second_life_all_panel.TabIndex = 2
        '
        'subinc_second_life_all_label
        '
        Me.subinc_second_life_all_label.AutoSize = True
        Me.subinc_second_life_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_second_life_all_label.Name = "subinc_second_life_all_label"
        Me.subinc_second_life_all_label.Size = New System.Drawing.Size(110, 12)
        Me.subinc_second_life_all_label.TabIndex = 0
        Me.subinc_second_life_all_label.Text = "セカンドライフ合計"
        '
        'subinc_second_life_all
        '
        Me.subinc_second_life_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl3BindingSource, "second_life_all", True))
        Me.subinc_second_life_all.Location = New System.Drawing.Point(115, 3)
        Me.subinc_second_life_all.Name = "subinc_second_life_all"
        Me.subinc_second_life_all.ReadOnly = True
        Me.subinc_second_life_all.Size = New System.Drawing.Size(90, 19)
        Me.subinc_second_life_all.TabIndex = 1
        '
        'subinc_second_life_end_panel
        '
        Me.subinc_second_life_end_panel.Location = New System.Drawing.Point(3, 925)
        Me.subinc_second_life_end_panel.Name = "subinc_second_life_end_panel"
        Me.subinc_second_life_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.subinc_second_life_end_panel.TabIndex = 6
        '
        'subinc_arrd_found_panel
        '
        Me.subinc_arrd_found_panel.Controls.Add(Me.subinc_arrd_found_group)
        Me.subinc_arrd_found_panel.Location = New System.Drawing.Point(3, 931)
        Me.subinc_arrd_found_panel.Name = "subinc_arrd_found_panel"
        Me.subinc_arrd_found_panel.Size = New System.Drawing.Size(969, 58)
        Me.subinc_arrd_found_panel.TabIndex = 7
        '
        'subinc_arrd_found_group
        '
        Me.subinc_arrd_found_group.Controls.Add(Me.subinc_arrd_found_chk)
        Me.subinc_arrd_found_group.Controls.Add(Me.subinc_arrd_found_combo)
        Me.subinc_arrd_found_group.Controls.Add(Me.subinc_arrd_found)
        Me.subinc_arrd_found_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_arrd_found_group.Name = "subinc_arrd_found_group"
        Me.subinc_arrd_found_group.Size = New System.Drawing.Size(963, 48)
        Me.subinc_arrd_found_group.TabIndex = 0
        Me.subinc_arrd_found_group.TabStop = False
        Me.subinc_arrd_found_group.Text = " 死亡時整理資金 "
        '
        'subinc_arrd_found_chk
        '
        Me.subinc_arrd_found_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "arrd_found_chk", True))
        Me.subinc_arrd_found_chk.AutoSize = True
        Me.subinc_arrd_found_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_arrd_found_chk.Name = "subinc_arrd_found_chk"
        Me.subinc_arrd_found_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_arrd_found_chk.TabIndex = 0
        Me.subinc_arrd_found_chk.Text = "該当なし"
        Me.subinc_arrd_found_chk.UseVisualStyleBackColor = True
        '
        'subinc_arrd_found_combo
        '
        Me.subinc_arrd_found_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Arrdfoundtbl3BindingSource, "death_arr_fund_exist", True))
        Me.subinc_arrd_found_combo.DataSource = Me.Preparamst5BindingSource
        Me.subinc_arrd_found_combo.DisplayMember = "prepara_name"
        Me.subinc_arrd_found_combo.FormattingEnabled = True
        Me.subinc_arrd_found_combo.Location = New System.Drawing.Point(77, 18)
        Me.subinc_arrd_found_combo.Name = "subinc_arrd_found_combo"
        Me.subinc_arrd_found_combo.Size = New System.Drawing.Size(100, 20)
        Me.subinc_arrd_found_combo.TabIndex = 1
        Me.subinc_arrd_found_combo.ValueMember = "prepara_name"
        '
        'subinc_arrd_found
        '
        Me.subinc_arrd_found.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl3BindingSource, "death_arr_fund_val", True))
        Me.subinc_arrd_found.Location = New System.Drawing.Point(183, 18)
        Me.subinc_arrd_found.Name = "subinc_arrd_found"
        Me.subinc_arrd_found.Size = New System.Drawing.Size(90, 19)
        Me.subinc_arrd_found.TabIndex = 2
        '
        'subinc_arrd_found_end_panel
        '
        Me.subinc_arrd_found_end_panel.Location = New System.Drawing.Point(3, 993)
        Me.subinc_arrd_found_end_panel.Name = "subinc_arrd_found_end_panel"
        Me.subinc_arrd_found_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.subinc_arrd_found_end_panel.TabIndex = 8
        '
        'subinc_arrd_found_c1_panel
        '
        Me.subinc_arrd_found_c1_panel.Controls.Add(Me.subinc_arrd_found_c1_group)
        Me.subinc_arrd_found_c1_panel.Location = New System.Drawing.Point(3, 999)
        Me.subinc_arrd_found_c1_panel.Name = "subinc_arrd_found_c1_panel"
        Me.subinc_arrd_found_c1_panel.Size = New System.Drawing.Size(969, 67)
        Me.subinc_arrd_found_c1_panel.TabIndex = 9
        '
        'subinc_arrd_found_c1_group
        '
        Me.subinc_arrd_found_c1_group.Controls.Add(Me.subinc_arrd_found_c1_chk)
        Me.subinc_arrd_found_c1_group.Controls.Add(Me.subinc_arrd_found_c1_combo)
        Me.subinc_arrd_found_c1_group.Controls.Add(Me.subinc_arrd_found_c1_bef_label)
        Me.subinc_arrd_found_c1_group.Controls.Add(Me.subinc_arrd_found_c1_bef)
        Me.subinc_arrd_found_c1_group.Controls.Add(Me.subinc_arrd_found_c1_aft_label)
        Me.subinc_arrd_found_c1_group.Controls.Add(Me.subinc_arrd_found_c1_aft)
        Me.subinc_arrd_found_c1_group.Controls.Add(Me.subinc_arrd_found_c1_all_panel)
        Me.subinc_arrd_found_c1_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_arrd_found_c1_group.Name = "subinc_arrd_found_c1_group"
        Me.subinc_arrd_found_c1_group.Size = New System.Drawing.Size(963, 57)
        Me.subinc_arrd_found_c1_group.TabIndex = 0
        Me.subinc_arrd_found_c1_group.TabStop = False
        Me.subinc_arrd_found_c1_group.Text = " 介護にまつわる費用１ "
        '
        'subinc_arrd_found_c1_chk
        '
        Me.subinc_arrd_found_c1_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "arrd_found_c1_chk", True))
        Me.subinc_arrd_found_c1_chk.AutoSize = True
        Me.subinc_arrd_found_c1_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_arrd_found_c1_chk.Name = "subinc_arrd_found_c1_chk"
        Me.subinc_arrd_found_c1_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_arrd_found_c1_chk.TabIndex = 0
        Me.subinc_arrd_found_c1_chk.Text = "該当なし"
        Me.subinc_arrd_found_c1_chk.UseVisualStyleBackColor = True
        '
        'subinc_arrd_found_c1_combo
        '
        Me.subinc_arrd_found_c1_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Arrdfoundtbl3BindingSource, "care_exist1", True))
        Me.subinc_arrd_found_c1_combo.DataSource = Me.Preparamst6BindingSource
        Me.subinc_arrd_found_c1_combo.DisplayMember = "prepara_name"
        Me.subinc_arrd_found_c1_combo.FormattingEnabled = True
        Me.subinc_arrd_found_c1_combo.Location = New System.Drawing.Point(77, 18)
        Me.subinc_arrd_found_c1_combo.Name = "subinc_arrd_found_c1_combo"
        Me.subinc_arrd_found_c1_combo.Size = New System.Drawing.Size(100, 20)
        Me.subinc_arrd_found_c1_combo.TabIndex = 1
        Me.subinc_arrd_found_c1_combo.ValueMember = "prepara_name"
        '
        'subinc_arrd_found_c1_bef_label
        '
        Me.subinc_arrd_found_c1_bef_label.AutoSize = True
        Me.subinc_arrd_found_c1_bef_label.Location = New System.Drawing.Point(183, 22)
        Me.subinc_arrd_found_c1_bef_label.Name = "subinc_arrd_found_c1_bef_label"
        Me.subinc_arrd_found_c1_bef_label.Size = New System.Drawing.Size(50, 12)
        Me.subinc_arrd_found_c1_bef_label.TabIndex = 2
        Me.subinc_arrd_found_c1_bef_label.Text = "65歳未満"
        '
        'subinc_arrd_found_c1_bef
        '
        Me.subinc_arrd_found_c1_bef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl3BindingSource, "care_u65_val", True))
        Me.subinc_arrd_found_c1_bef.Location = New System.Drawing.Point(235, 18)
        Me.subinc_arrd_found_c1_bef.Name = "subinc_arrd_found_c1_bef"
        Me.subinc_arrd_found_c1_bef.Size = New System.Drawing.Size(90, 19)
        Me.subinc_arrd_found_c1_bef.TabIndex = 3
        '
        'subinc_arrd_found_c1_aft_label
        '
        Me.subinc_arrd_found_c1_aft_label.AutoSize = True
        Me.subinc_arrd_found_c1_aft_label.Location = New System.Drawing.Point(331, 22)
        Me.subinc_arrd_found_c1_aft_label.Name = "subinc_arrd_found_c1_aft_label"
        Me.subinc_arrd_found_c1_aft_label.Size = New System.Drawing.Size(50, 12)
        Me.subinc_arrd_found_c1_aft_label.TabIndex = 4
        Me.subinc_arrd_found_c1_aft_label.Text = "65歳以上"
        '
        'subinc_arrd_found_c1_aft
        '
        Me.subinc_arrd_found_c1_aft.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl3BindingSource, "care_o65_val", True))
        Me.subinc_arrd_found_c1_aft.Location = New System.Drawing.Point(383, 18)
        Me.subinc_arrd_found_c1_aft.Name = "subinc_arrd_found_c1_aft"
        Me.subinc_arrd_found_c1_aft.Size = New System.Drawing.Size(90, 19)
        Me.subinc_arrd_found_c1_aft.TabIndex = 5
        '
        'subinc_arrd_found_c1_all_panel
        '
        Me.subinc_arrd_found_c1_all_panel.Controls.Add(Me.subinc_arrd_found_c1_label)
        Me.subinc_arrd_found_c1_all_panel.Controls.Add(Me.subinc_arrd_found_c1_all)
        Me.subinc_arrd_found_c1_all_panel.Location = New System.Drawing.Point(479, 18)
        Me.subinc_arrd_found_c1_all_panel.Name = "subinc_arrd_found_c1_all_panel"
        Me.subinc_arrd_found_c1_all_panel.Size = New System.Drawing.Size(130, 29)
        Me.subinc_arrd_found_c1_all_panel.TabIndex = 6
        '
        'subinc_arrd_found_c1_label
        '
        Me.subinc_arrd_found_c1_label.AutoSize = True
        Me.subinc_arrd_found_c1_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_arrd_found_c1_label.Name = "subinc_arrd_found_c1_label"
        Me.subinc_arrd_found_c1_label.Size = New System.Drawing.Size(26, 12)
        Me.subinc_arrd_found_c1_label.TabIndex = 0
        Me.subinc_arrd_found_c1_label.Text = "合計"
        '
        'subinc_arrd_found_c1_all
        '
        Me.subinc_arrd_found_c1_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl3BindingSource, "care_val1", True))
        Me.subinc_arrd_found_c1_all.Location = New System.Drawing.Point(31, 3)
        Me.subinc_arrd_found_c1_all.Name = "subinc_arrd_found_c1_all"
        Me.subinc_arrd_found_c1_all.ReadOnly = True
        Me.subinc_arrd_found_c1_all.Size = New System.Drawing.Size(90, 19)
        Me.subinc_arrd_found_c1_all.TabIndex = 1
        '
        'subinc_arrd_found_c2_panel
        '
        Me.subinc_arrd_found_c2_panel.Controls.Add(Me.subinc_arrd_found_c2_group)
        Me.subinc_arrd_found_c2_panel.Location = New System.Drawing.Point(3, 1070)
        Me.subinc_arrd_found_c2_panel.Name = "subinc_arrd_found_c2_panel"
        Me.subinc_arrd_found_c2_panel.Size = New System.Drawing.Size(969, 58)
        Me.subinc_arrd_found_c2_panel.TabIndex = 10
        '
        'subinc_arrd_found_c2_group
        '
        Me.subinc_arrd_found_c2_group.Controls.Add(Me.subinc_arrd_found_c2_chk)
        Me.subinc_arrd_found_c2_group.Controls.Add(Me.subinc_arrd_found_c2_combo)
        Me.subinc_arrd_found_c2_group.Controls.Add(Me.subinc_arrd_found_c2)
        Me.subinc_arrd_found_c2_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_arrd_found_c2_group.Name = "subinc_arrd_found_c2_group"
        Me.subinc_arrd_found_c2_group.Size = New System.Drawing.Size(963, 48)
        Me.subinc_arrd_found_c2_group.TabIndex = 0
        Me.subinc_arrd_found_c2_group.TabStop = False
        Me.subinc_arrd_found_c2_group.Text = " 介護にまつわる費用２ "
        '
        'subinc_arrd_found_c2_chk
        '
        Me.subinc_arrd_found_c2_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "arrd_found_c2_chk", True))
        Me.subinc_arrd_found_c2_chk.AutoSize = True
        Me.subinc_arrd_found_c2_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_arrd_found_c2_chk.Name = "subinc_arrd_found_c2_chk"
        Me.subinc_arrd_found_c2_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_arrd_found_c2_chk.TabIndex = 0
        Me.subinc_arrd_found_c2_chk.Text = "該当なし"
        Me.subinc_arrd_found_c2_chk.UseVisualStyleBackColor = True
        '
        'subinc_arrd_found_c2_combo
        '
        Me.subinc_arrd_found_c2_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Arrdfoundtbl3BindingSource, "care_exist2", True))
        Me.subinc_arrd_found_c2_combo.DataSource = Me.Preparamst7BindingSource
        Me.subinc_arrd_found_c2_combo.DisplayMember = "prepara_name"
        Me.subinc_arrd_found_c2_combo.FormattingEnabled = True
        Me.subinc_arrd_found_c2_combo.Location = New System.Drawing.Point(77, 18)
        Me.subinc_arrd_found_c2_combo.Name = "subinc_arrd_found_c2_combo"
        Me.subinc_arrd_found_c2_combo.Size = New System.Drawing.Size(100, 20)
        Me.subinc_arrd_found_c2_combo.TabIndex = 1
        Me.subinc_arrd_found_c2_combo.ValueMember = "prepara_name"
        '
        'subinc_arrd_found_c2
        '
        Me.subinc_arrd_found_c2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl3BindingSource, "care_val2", True))
        Me.subinc_arrd_found_c2.Location = New System.Drawing.Point(183, 18)
        Me.subinc_arrd_found_c2.Name = "subinc_arrd_found_c2"
        Me.subinc_arrd_found_c2.Size = New System.Drawing.Size(90, 19)
        Me.subinc_arrd_found_c2.TabIndex = 2
        '
        'subinc_child_lifeeve_tab
        '
        Me.subinc_child_lifeeve_tab.Controls.Add(Me.subinc_child_lifeeve_panel)
        Me.subinc_child_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.subinc_child_lifeeve_tab.Name = "subinc_child_lifeeve_tab"
        Me.subinc_child_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.subinc_child_lifeeve_tab.TabIndex = 13
        Me.subinc_child_lifeeve_tab.Text = "配就労不能　お子様"
        Me.subinc_child_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'subinc_child_lifeeve_panel
        '
        Me.subinc_child_lifeeve_panel.Controls.Add(Me.subinc_child_mar_panel)
        Me.subinc_child_lifeeve_panel.Controls.Add(Me.subinc_child_edu_panel)
        Me.subinc_child_lifeeve_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.subinc_child_lifeeve_panel.AutoScroll = True
        Me.subinc_child_lifeeve_panel.Name = "subinc_child_lifeeve_panel"
        Me.subinc_child_lifeeve_panel.TabIndex = 0
        '
        'subinc_child_edu_panel
        '
        Me.subinc_child_edu_panel.AutoSize = True
        Me.subinc_child_edu_panel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.subinc_child_edu_panel.Controls.Add(Me.subinc_child_edu_group)
        Me.subinc_child_edu_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_child_edu_panel.Location = New System.Drawing.Point(3, 3)
        Me.subinc_child_edu_panel.Name = "subinc_child_edu_panel"
        Me.subinc_child_edu_panel.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.subinc_child_edu_panel.Size = New System.Drawing.Size(969, 1111)
        Me.subinc_child_edu_panel.TabIndex = 0
        '
        'subinc_child_edu_group
        '
        Me.subinc_child_edu_group.AutoSize = True
        Me.subinc_child_edu_group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_child_edu_chk)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_child_edu_kind_att_label)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_child_edu_all_panel)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu8)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu7)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu6)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu5)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu4)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu3)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu2)
        Me.subinc_child_edu_group.Controls.Add(Me.subinc_chi_edu1)
        Me.subinc_child_edu_group.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_child_edu_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_child_edu_group.Name = "subinc_child_edu_group"
        Me.subinc_child_edu_group.Padding = New System.Windows.Forms.Padding(6, 25, 6, 6)
        Me.subinc_child_edu_group.Size = New System.Drawing.Size(963, 1101)
        Me.subinc_child_edu_group.TabIndex = 0
        Me.subinc_child_edu_group.TabStop = False
        Me.subinc_child_edu_group.Text = " お子様の教育 "
        '
        'subinc_child_edu_chk
        '
        Me.subinc_child_edu_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "child_edu_chk", True))
        Me.subinc_child_edu_chk.AutoSize = True
        Me.subinc_child_edu_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_child_edu_chk.Name = "subinc_child_edu_chk"
        Me.subinc_child_edu_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_child_edu_chk.TabIndex = 0
        Me.subinc_child_edu_chk.Text = "該当なし"
        Me.subinc_child_edu_chk.UseVisualStyleBackColor = True
        '
        'subinc_child_edu_kind_att_label
        '
        Me.subinc_child_edu_kind_att_label.AutoSize = True
        Me.subinc_child_edu_kind_att_label.Location = New System.Drawing.Point(77, 22)
        Me.subinc_child_edu_kind_att_label.Name = "subinc_child_edu_kind_att_label"
        Me.subinc_child_edu_kind_att_label.Size = New System.Drawing.Size(290, 12)
        Me.subinc_child_edu_kind_att_label.TabIndex = 1
        Me.subinc_child_edu_kind_att_label.Text = "※幼稚園から大学までの教育費を入力してください。"
        '
        'subinc_chi_edu1
        '
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_grade_label1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_year_label1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_year_text1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_status_label1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_status_combo1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_fs_age_label1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_age_label1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_fsno_label1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_fsno_text1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_school_val_panel1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_school_type_panel1)
        Me.subinc_chi_edu1.Controls.Add(Me.subinc_chi_edu_all_val_panel1)
        Me.subinc_chi_edu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu1.Location = New System.Drawing.Point(6, 38)
        Me.subinc_chi_edu1.Name = "subinc_chi_edu1"
        Me.subinc_chi_edu1.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu1.TabIndex = 2
        '
        'subinc_chi_edu_grade_label1
        '
        Me.subinc_chi_edu_grade_label1.AutoSize = True
        Me.subinc_chi_edu_grade_label1.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label1.Name = "subinc_chi_edu_grade_label1"
        Me.subinc_chi_edu_grade_label1.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label1.TabIndex = 0
        Me.subinc_chi_edu_grade_label1.Text = "年生"
        '
        'subinc_chi_edu_year_label1
        '
        Me.subinc_chi_edu_year_label1.AutoSize = True
        Me.subinc_chi_edu_year_label1.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label1.Name = "subinc_chi_edu_year_label1"
        Me.subinc_chi_edu_year_label1.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label1.TabIndex = 1
        Me.subinc_chi_edu_year_label1.Text = "学年"
        '
        'subinc_chi_edu_year_text1
        '
        Me.subinc_chi_edu_year_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text1.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text1.Name = "subinc_chi_edu_year_text1"
        Me.subinc_chi_edu_year_text1.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text1.TabIndex = 2
        '
        'subinc_chi_edu_status_label1
        '
        Me.subinc_chi_edu_status_label1.AutoSize = True
        Me.subinc_chi_edu_status_label1.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label1.Name = "subinc_chi_edu_status_label1"
        Me.subinc_chi_edu_status_label1.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label1.TabIndex = 3
        Me.subinc_chi_edu_status_label1.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo1
        '
        Me.subinc_chi_edu_status_combo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo1.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo1.Name = "subinc_chi_edu_status_combo1"
        Me.subinc_chi_edu_status_combo1.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo1.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label1
        '
        Me.subinc_chi_edu_fs_age_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label1.AutoSize = True
        Me.subinc_chi_edu_fs_age_label1.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label1.Name = "subinc_chi_edu_fs_age_label1"
        Me.subinc_chi_edu_fs_age_label1.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label1.TabIndex = 5
        '
        'subinc_chi_edu_age_label1
        '
        Me.subinc_chi_edu_age_label1.AutoSize = True
        Me.subinc_chi_edu_age_label1.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label1.Name = "subinc_chi_edu_age_label1"
        Me.subinc_chi_edu_age_label1.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label1.TabIndex = 6
        Me.subinc_chi_edu_age_label1.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label1
        '
        Me.subinc_chi_edu_fsno_label1.AutoSize = True
        Me.subinc_chi_edu_fsno_label1.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label1.Name = "subinc_chi_edu_fsno_label1"
        Me.subinc_chi_edu_fsno_label1.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label1.TabIndex = 7
        Me.subinc_chi_edu_fsno_label1.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text1
        '
        Me.subinc_chi_edu_fsno_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text1.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text1.Name = "subinc_chi_edu_fsno_text1"
        Me.subinc_chi_edu_fsno_text1.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text1.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel1
        '
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_ele_school_val1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_high_school_val1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_mid_school_val1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_college_school_val1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_kind_school_val1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_colleges_val_label1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_college_val_det_btn1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_college_val_label1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_high_val_det_btn1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_high_val_label1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_mid_val_label1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_ele_val_label1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_kind_val_label1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_school_val_label1)
        Me.subinc_chi_edu_school_val_panel1.Controls.Add(Me.subinc_chi_edu_school_test_val_btn1)
        Me.subinc_chi_edu_school_val_panel1.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel1.Name = "subinc_chi_edu_school_val_panel1"
        Me.subinc_chi_edu_school_val_panel1.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel1.TabIndex = 9
        '
        'subinc_chi_edu_ele_school_val1
        '
        Me.subinc_chi_edu_ele_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val1.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val1.Name = "subinc_chi_edu_ele_school_val1"
        Me.subinc_chi_edu_ele_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val1.TabIndex = 0
        '
        'subinc_chi_edu_high_school_val1
        '
        Me.subinc_chi_edu_high_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val1.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val1.Name = "subinc_chi_edu_high_school_val1"
        Me.subinc_chi_edu_high_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val1.TabIndex = 1
        '
        'subinc_chi_edu_mid_school_val1
        '
        Me.subinc_chi_edu_mid_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val1.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val1.Name = "subinc_chi_edu_mid_school_val1"
        Me.subinc_chi_edu_mid_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val1.TabIndex = 2
        '
        'subinc_chi_edu_college_school_val1
        '
        Me.subinc_chi_edu_college_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val1.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val1.Name = "subinc_chi_edu_college_school_val1"
        Me.subinc_chi_edu_college_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val1.TabIndex = 3
        '
        'subinc_chi_edu_kind_school_val1
        '
        Me.subinc_chi_edu_kind_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val1.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val1.Name = "subinc_chi_edu_kind_school_val1"
        Me.subinc_chi_edu_kind_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val1.TabIndex = 4
        '
        'subinc_chi_edu_colleges_val_label1
        '
        Me.subinc_chi_edu_colleges_val_label1.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label1.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label1.Name = "subinc_chi_edu_colleges_val_label1"
        Me.subinc_chi_edu_colleges_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label1.TabIndex = 5
        Me.subinc_chi_edu_colleges_val_label1.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn1
        '
        Me.subinc_chi_edu_college_val_det_btn1.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn1.Name = "subinc_chi_edu_college_val_det_btn1"
        Me.subinc_chi_edu_college_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn1.TabIndex = 6
        Me.subinc_chi_edu_college_val_det_btn1.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label1
        '
        Me.subinc_chi_edu_college_val_label1.AutoSize = True
        Me.subinc_chi_edu_college_val_label1.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label1.Name = "subinc_chi_edu_college_val_label1"
        Me.subinc_chi_edu_college_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label1.TabIndex = 7
        Me.subinc_chi_edu_college_val_label1.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn1
        '
        Me.subinc_chi_edu_high_val_det_btn1.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn1.Name = "subinc_chi_edu_high_val_det_btn1"
        Me.subinc_chi_edu_high_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn1.TabIndex = 8
        Me.subinc_chi_edu_high_val_det_btn1.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label1
        '
        Me.subinc_chi_edu_high_val_label1.AutoSize = True
        Me.subinc_chi_edu_high_val_label1.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label1.Name = "subinc_chi_edu_high_val_label1"
        Me.subinc_chi_edu_high_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label1.TabIndex = 9
        Me.subinc_chi_edu_high_val_label1.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn1
        '
        Me.subinc_chi_edu_mid_val_det_btn1.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn1.Name = "subinc_chi_edu_mid_val_det_btn1"
        Me.subinc_chi_edu_mid_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn1.TabIndex = 10
        Me.subinc_chi_edu_mid_val_det_btn1.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label1
        '
        Me.subinc_chi_edu_mid_val_label1.AutoSize = True
        Me.subinc_chi_edu_mid_val_label1.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label1.Name = "subinc_chi_edu_mid_val_label1"
        Me.subinc_chi_edu_mid_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label1.TabIndex = 11
        Me.subinc_chi_edu_mid_val_label1.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn1
        '
        Me.subinc_chi_edu_ele_val_det_btn1.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn1.Name = "subinc_chi_edu_ele_val_det_btn1"
        Me.subinc_chi_edu_ele_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn1.TabIndex = 12
        Me.subinc_chi_edu_ele_val_det_btn1.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label1
        '
        Me.subinc_chi_edu_ele_val_label1.AutoSize = True
        Me.subinc_chi_edu_ele_val_label1.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label1.Name = "subinc_chi_edu_ele_val_label1"
        Me.subinc_chi_edu_ele_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label1.TabIndex = 13
        Me.subinc_chi_edu_ele_val_label1.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn1
        '
        Me.subinc_chi_edu_kind_val_det_btn1.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn1.Name = "subinc_chi_edu_kind_val_det_btn1"
        Me.subinc_chi_edu_kind_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn1.TabIndex = 14
        Me.subinc_chi_edu_kind_val_det_btn1.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label1
        '
        Me.subinc_chi_edu_kind_val_label1.AutoSize = True
        Me.subinc_chi_edu_kind_val_label1.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label1.Name = "subinc_chi_edu_kind_val_label1"
        Me.subinc_chi_edu_kind_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label1.TabIndex = 15
        Me.subinc_chi_edu_kind_val_label1.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label1
        '
        Me.subinc_chi_edu_school_val_label1.AutoSize = True
        Me.subinc_chi_edu_school_val_label1.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label1.Name = "subinc_chi_edu_school_val_label1"
        Me.subinc_chi_edu_school_val_label1.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label1.TabIndex = 16
        Me.subinc_chi_edu_school_val_label1.Text = "教育費"
        '
        'subinc_chi_edu_school_test_val_btn1
        '
        Me.subinc_chi_edu_school_test_val_btn1.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn1.Name = "subinc_chi_edu_school_test_val_btn1"
        Me.subinc_chi_edu_school_test_val_btn1.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn1.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn1.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn1.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel1
        '
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_area_mno1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_area_label1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_study_mno1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_colleges_label1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_college_mno1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_high_school_mno1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_mid_school_mno1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_ele_school_mno1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_kind_school_mno1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_school_type_label1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_college_label1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_high_school_label1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_mid_school_label1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_ele_school_label1)
        Me.subinc_chi_edu_school_type_panel1.Controls.Add(Me.subinc_chi_edu_kind_school_label1)
        Me.subinc_chi_edu_school_type_panel1.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel1.Name = "subinc_chi_edu_school_type_panel1"
        Me.subinc_chi_edu_school_type_panel1.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel1.TabIndex = 10
        '
        'subinc_chi_edu_area_mno1
        '
        Me.subinc_chi_edu_area_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_1BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno1.DataSource = Me.Areamst4BindingSource1
        Me.subinc_chi_edu_area_mno1.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno1.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno1.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno1.Name = "subinc_chi_edu_area_mno1"
        Me.subinc_chi_edu_area_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno1.TabIndex = 0
        Me.subinc_chi_edu_area_mno1.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label1
        '
        Me.subinc_chi_edu_area_label1.AutoSize = True
        Me.subinc_chi_edu_area_label1.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label1.Name = "subinc_chi_edu_area_label1"
        Me.subinc_chi_edu_area_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label1.TabIndex = 1
        Me.subinc_chi_edu_area_label1.Text = "住まい"
        '
        'subinc_chi_edu_study_mno1
        '
        Me.subinc_chi_edu_study_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_1BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno1.DataSource = Me.Studymst4BindingSource1
        Me.subinc_chi_edu_study_mno1.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno1.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno1.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno1.Name = "subinc_chi_edu_study_mno1"
        Me.subinc_chi_edu_study_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno1.TabIndex = 2
        Me.subinc_chi_edu_study_mno1.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label1
        '
        Me.subinc_chi_edu_colleges_label1.AutoSize = True
        Me.subinc_chi_edu_colleges_label1.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label1.Name = "subinc_chi_edu_colleges_label1"
        Me.subinc_chi_edu_colleges_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label1.TabIndex = 3
        Me.subinc_chi_edu_colleges_label1.Text = "学部"
        '
        'subinc_chi_edu_college_mno1
        '
        Me.subinc_chi_edu_college_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_1BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno1.DataSource = Me.Collengemst4BindingSource1
        Me.subinc_chi_edu_college_mno1.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno1.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno1.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno1.Name = "subinc_chi_edu_college_mno1"
        Me.subinc_chi_edu_college_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno1.TabIndex = 4
        Me.subinc_chi_edu_college_mno1.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno1
        '
        Me.subinc_chi_edu_high_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_1BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno1.DataSource = Me.SchoolmstsiBindingSource
        Me.subinc_chi_edu_high_school_mno1.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno1.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno1.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno1.Name = "subinc_chi_edu_high_school_mno1"
        Me.subinc_chi_edu_high_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno1.TabIndex = 5
        Me.subinc_chi_edu_high_school_mno1.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno1
        '
        Me.subinc_chi_edu_mid_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_1BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno1.DataSource = Me.Schoolmstsi1BindingSource1
        Me.subinc_chi_edu_mid_school_mno1.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno1.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno1.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno1.Name = "subinc_chi_edu_mid_school_mno1"
        Me.subinc_chi_edu_mid_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno1.TabIndex = 6
        Me.subinc_chi_edu_mid_school_mno1.ValueMember = "school_name"
        '
        'subinc_chi_edu_ele_school_mno1
        '
        Me.subinc_chi_edu_ele_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_1BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno1.DataSource = Me.Schoolmstsi2BindingSource1
        Me.subinc_chi_edu_ele_school_mno1.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno1.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno1.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno1.Name = "subinc_chi_edu_ele_school_mno1"
        Me.subinc_chi_edu_ele_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno1.TabIndex = 7
        Me.subinc_chi_edu_ele_school_mno1.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno1
        '
        Me.subinc_chi_edu_kind_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_1BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno1.DataSource = Me.Schoolmstsi3BindingSource1
        Me.subinc_chi_edu_kind_school_mno1.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno1.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno1.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno1.Name = "subinc_chi_edu_kind_school_mno1"
        Me.subinc_chi_edu_kind_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno1.TabIndex = 8
        Me.subinc_chi_edu_kind_school_mno1.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label1
        '
        Me.subinc_chi_edu_school_type_label1.AutoSize = True
        Me.subinc_chi_edu_school_type_label1.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label1.Name = "subinc_chi_edu_school_type_label1"
        Me.subinc_chi_edu_school_type_label1.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label1.TabIndex = 9
        Me.subinc_chi_edu_school_type_label1.Text = "学校種別"
        '
        'subinc_chi_edu_college_label1
        '
        Me.subinc_chi_edu_college_label1.AutoSize = True
        Me.subinc_chi_edu_college_label1.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label1.Name = "subinc_chi_edu_college_label1"
        Me.subinc_chi_edu_college_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label1.TabIndex = 10
        Me.subinc_chi_edu_college_label1.Text = "大学"
        '
        'subinc_chi_edu_high_school_label1
        '
        Me.subinc_chi_edu_high_school_label1.AutoSize = True
        Me.subinc_chi_edu_high_school_label1.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label1.Name = "subinc_chi_edu_high_school_label1"
        Me.subinc_chi_edu_high_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label1.TabIndex = 11
        Me.subinc_chi_edu_high_school_label1.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label1
        '
        Me.subinc_chi_edu_mid_school_label1.AutoSize = True
        Me.subinc_chi_edu_mid_school_label1.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label1.Name = "subinc_chi_edu_mid_school_label1"
        Me.subinc_chi_edu_mid_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label1.TabIndex = 12
        Me.subinc_chi_edu_mid_school_label1.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label1
        '
        Me.subinc_chi_edu_ele_school_label1.AutoSize = True
        Me.subinc_chi_edu_ele_school_label1.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label1.Name = "subinc_chi_edu_ele_school_label1"
        Me.subinc_chi_edu_ele_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label1.TabIndex = 13
        Me.subinc_chi_edu_ele_school_label1.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label1
        '
        Me.subinc_chi_edu_kind_school_label1.AutoSize = True
        Me.subinc_chi_edu_kind_school_label1.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label1.Name = "subinc_chi_edu_kind_school_label1"
        Me.subinc_chi_edu_kind_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label1.TabIndex = 14
        Me.subinc_chi_edu_kind_school_label1.Text = "幼稚園"
        '
        'subinc_chi_edu_all_val_panel1
        '
        Me.subinc_chi_edu_all_val_panel1.Controls.Add(Me.subinc_chi_edu_all_val_label1)
        Me.subinc_chi_edu_all_val_panel1.Controls.Add(Me.subinc_chi_edu_all_upval_label1)
        Me.subinc_chi_edu_all_val_panel1.Controls.Add(Me.subinc_chi_edu_all_vals_label1)
        Me.subinc_chi_edu_all_val_panel1.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel1.Name = "subinc_chi_edu_all_val_panel1"
        Me.subinc_chi_edu_all_val_panel1.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel1.TabIndex = 11
        '
        'subinc_chi_edu_all_val_label1
        '
        Me.subinc_chi_edu_all_val_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label1.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label1.Name = "subinc_chi_edu_all_val_label1"
        Me.subinc_chi_edu_all_val_label1.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label1.TabIndex = 0
        '
        'subinc_chi_edu_all_upval_label1
        '
        Me.subinc_chi_edu_all_upval_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_1BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label1.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label1.Name = "subinc_chi_edu_all_upval_label1"
        Me.subinc_chi_edu_all_upval_label1.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label1.TabIndex = 1
        '
        'subinc_chi_edu_all_vals_label1
        '
        Me.subinc_chi_edu_all_vals_label1.AutoSize = True
        Me.subinc_chi_edu_all_vals_label1.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label1.Name = "subinc_chi_edu_all_vals_label1"
        Me.subinc_chi_edu_all_vals_label1.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label1.TabIndex = 2
        Me.subinc_chi_edu_all_vals_label1.Text = "合計金額"
        '
        'subinc_chi_edu2
        '
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_grade_label2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_year_label2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_year_text2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_status_label2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_status_combo2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_fs_age_label2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_age_label2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_fsno_label2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_fsno_text2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_school_val_panel2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_school_type_panel2)
        Me.subinc_chi_edu2.Controls.Add(Me.subinc_chi_edu_all_val_panel2)
        Me.subinc_chi_edu2.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu2.Location = New System.Drawing.Point(6, 166)
        Me.subinc_chi_edu2.Name = "subinc_chi_edu2"
        Me.subinc_chi_edu2.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu2.TabIndex = 3
        '
        'subinc_chi_edu_grade_label2
        '
        Me.subinc_chi_edu_grade_label2.AutoSize = True
        Me.subinc_chi_edu_grade_label2.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label2.Name = "subinc_chi_edu_grade_label2"
        Me.subinc_chi_edu_grade_label2.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label2.TabIndex = 0
        Me.subinc_chi_edu_grade_label2.Text = "年生"
        '
        'subinc_chi_edu_year_label2
        '
        Me.subinc_chi_edu_year_label2.AutoSize = True
        Me.subinc_chi_edu_year_label2.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label2.Name = "subinc_chi_edu_year_label2"
        Me.subinc_chi_edu_year_label2.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label2.TabIndex = 1
        Me.subinc_chi_edu_year_label2.Text = "学年"
        '
        'subinc_chi_edu_year_text2
        '
        Me.subinc_chi_edu_year_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text2.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text2.Name = "subinc_chi_edu_year_text2"
        Me.subinc_chi_edu_year_text2.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text2.TabIndex = 2
        '
        'subinc_chi_edu_status_label2
        '
        Me.subinc_chi_edu_status_label2.AutoSize = True
        Me.subinc_chi_edu_status_label2.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label2.Name = "subinc_chi_edu_status_label2"
        Me.subinc_chi_edu_status_label2.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label2.TabIndex = 3
        Me.subinc_chi_edu_status_label2.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo2
        '
        Me.subinc_chi_edu_status_combo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo2.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo2.Name = "subinc_chi_edu_status_combo2"
        Me.subinc_chi_edu_status_combo2.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo2.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label2
        '
        Me.subinc_chi_edu_fs_age_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label2.AutoSize = True
        Me.subinc_chi_edu_fs_age_label2.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label2.Name = "subinc_chi_edu_fs_age_label2"
        Me.subinc_chi_edu_fs_age_label2.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label2.TabIndex = 5
        '
        'subinc_chi_edu_age_label2
        '
        Me.subinc_chi_edu_age_label2.AutoSize = True
        Me.subinc_chi_edu_age_label2.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label2.Name = "subinc_chi_edu_age_label2"
        Me.subinc_chi_edu_age_label2.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label2.TabIndex = 6
        Me.subinc_chi_edu_age_label2.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label2
        '
        Me.subinc_chi_edu_fsno_label2.AutoSize = True
        Me.subinc_chi_edu_fsno_label2.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label2.Name = "subinc_chi_edu_fsno_label2"
        Me.subinc_chi_edu_fsno_label2.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label2.TabIndex = 7
        Me.subinc_chi_edu_fsno_label2.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text2
        '
        Me.subinc_chi_edu_fsno_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text2.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text2.Name = "subinc_chi_edu_fsno_text2"
        Me.subinc_chi_edu_fsno_text2.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text2.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel2
        '
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_ele_school_val2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_mid_school_val2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_high_school_val2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_college_school_val2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_kind_school_val2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_colleges_val_label2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_college_val_det_btn2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_college_val_label2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_high_val_det_btn2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_high_val_label2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_mid_val_label2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_ele_val_label2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_kind_val_label2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_school_val_label2)
        Me.subinc_chi_edu_school_val_panel2.Controls.Add(Me.subinc_chi_edu_school_test_val_btn2)
        Me.subinc_chi_edu_school_val_panel2.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel2.Name = "subinc_chi_edu_school_val_panel2"
        Me.subinc_chi_edu_school_val_panel2.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel2.TabIndex = 9
        '
        'subinc_chi_edu_ele_school_val2
        '
        Me.subinc_chi_edu_ele_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val2.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val2.Name = "subinc_chi_edu_ele_school_val2"
        Me.subinc_chi_edu_ele_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val2.TabIndex = 0
        '
        'subinc_chi_edu_mid_school_val2
        '
        Me.subinc_chi_edu_mid_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val2.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val2.Name = "subinc_chi_edu_mid_school_val2"
        Me.subinc_chi_edu_mid_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val2.TabIndex = 1
        '
        'subinc_chi_edu_high_school_val2
        '
        Me.subinc_chi_edu_high_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val2.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val2.Name = "subinc_chi_edu_high_school_val2"
        Me.subinc_chi_edu_high_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val2.TabIndex = 2
        '
        'subinc_chi_edu_college_school_val2
        '
        Me.subinc_chi_edu_college_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val2.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val2.Name = "subinc_chi_edu_college_school_val2"
        Me.subinc_chi_edu_college_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val2.TabIndex = 3
        '
        'subinc_chi_edu_kind_school_val2
        '
        Me.subinc_chi_edu_kind_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val2.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val2.Name = "subinc_chi_edu_kind_school_val2"
        Me.subinc_chi_edu_kind_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val2.TabIndex = 4
        '
        'subinc_chi_edu_colleges_val_label2
        '
        Me.subinc_chi_edu_colleges_val_label2.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label2.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label2.Name = "subinc_chi_edu_colleges_val_label2"
        Me.subinc_chi_edu_colleges_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label2.TabIndex = 5
        Me.subinc_chi_edu_colleges_val_label2.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn2
        '
        Me.subinc_chi_edu_college_val_det_btn2.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn2.Name = "subinc_chi_edu_college_val_det_btn2"
        Me.subinc_chi_edu_college_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn2.TabIndex = 6
        Me.subinc_chi_edu_college_val_det_btn2.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label2
        '
        Me.subinc_chi_edu_college_val_label2.AutoSize = True
        Me.subinc_chi_edu_college_val_label2.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label2.Name = "subinc_chi_edu_college_val_label2"
        Me.subinc_chi_edu_college_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label2.TabIndex = 7
        Me.subinc_chi_edu_college_val_label2.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn2
        '
        Me.subinc_chi_edu_high_val_det_btn2.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn2.Name = "subinc_chi_edu_high_val_det_btn2"
        Me.subinc_chi_edu_high_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn2.TabIndex = 8
        Me.subinc_chi_edu_high_val_det_btn2.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label2
        '
        Me.subinc_chi_edu_high_val_label2.AutoSize = True
        Me.subinc_chi_edu_high_val_label2.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label2.Name = "subinc_chi_edu_high_val_label2"
        Me.subinc_chi_edu_high_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label2.TabIndex = 9
        Me.subinc_chi_edu_high_val_label2.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn2
        '
        Me.subinc_chi_edu_mid_val_det_btn2.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn2.Name = "subinc_chi_edu_mid_val_det_btn2"
        Me.subinc_chi_edu_mid_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn2.TabIndex = 10
        Me.subinc_chi_edu_mid_val_det_btn2.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label2
        '
        Me.subinc_chi_edu_mid_val_label2.AutoSize = True
        Me.subinc_chi_edu_mid_val_label2.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label2.Name = "subinc_chi_edu_mid_val_label2"
        Me.subinc_chi_edu_mid_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label2.TabIndex = 11
        Me.subinc_chi_edu_mid_val_label2.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn2
        '
        Me.subinc_chi_edu_ele_val_det_btn2.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn2.Name = "subinc_chi_edu_ele_val_det_btn2"
        Me.subinc_chi_edu_ele_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn2.TabIndex = 12
        Me.subinc_chi_edu_ele_val_det_btn2.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label2
        '
        Me.subinc_chi_edu_ele_val_label2.AutoSize = True
        Me.subinc_chi_edu_ele_val_label2.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label2.Name = "subinc_chi_edu_ele_val_label2"
        Me.subinc_chi_edu_ele_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label2.TabIndex = 13
        Me.subinc_chi_edu_ele_val_label2.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn2
        '
        Me.subinc_chi_edu_kind_val_det_btn2.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn2.Name = "subinc_chi_edu_kind_val_det_btn2"
        Me.subinc_chi_edu_kind_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn2.TabIndex = 14
        Me.subinc_chi_edu_kind_val_det_btn2.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label2
        '
        Me.subinc_chi_edu_kind_val_label2.AutoSize = True
        Me.subinc_chi_edu_kind_val_label2.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label2.Name = "subinc_chi_edu_kind_val_label2"
        Me.subinc_chi_edu_kind_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label2.TabIndex = 15
        Me.subinc_chi_edu_kind_val_label2.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label2
        '
        Me.subinc_chi_edu_school_val_label2.AutoSize = True
        Me.subinc_chi_edu_school_val_label2.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label2.Name = "subinc_chi_edu_school_val_label2"
        Me.subinc_chi_edu_school_val_label2.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label2.TabIndex = 16
        Me.subinc_chi_edu_school_val_label2.Text = "教育費"
        '
        'subinc_chi_edu_school_test_val_btn2
        '
        Me.subinc_chi_edu_school_test_val_btn2.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn2.Name = "subinc_chi_edu_school_test_val_btn2"
        Me.subinc_chi_edu_school_test_val_btn2.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn2.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn2.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn2.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel2
        '
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_area_mno2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_area_label2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_study_mno2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_colleges_label2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_college_mno2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_high_school_mno2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_mid_school_mno2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_ele_school_mno2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_kind_school_mno2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_school_type_label2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_college_label2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_high_school_label2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_mid_school_label2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_ele_school_label2)
        Me.subinc_chi_edu_school_type_panel2.Controls.Add(Me.subinc_chi_edu_kind_school_label2)
        Me.subinc_chi_edu_school_type_panel2.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel2.Name = "subinc_chi_edu_school_type_panel2"
        Me.subinc_chi_edu_school_type_panel2.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel2.TabIndex = 10
        '
        'subinc_chi_edu_area_mno2
        '
        Me.subinc_chi_edu_area_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_2BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno2.DataSource = Me.Areamst14BindingSource
        Me.subinc_chi_edu_area_mno2.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno2.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno2.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno2.Name = "subinc_chi_edu_area_mno2"
        Me.subinc_chi_edu_area_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno2.TabIndex = 0
        Me.subinc_chi_edu_area_mno2.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label2
        '
        Me.subinc_chi_edu_area_label2.AutoSize = True
        Me.subinc_chi_edu_area_label2.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label2.Name = "subinc_chi_edu_area_label2"
        Me.subinc_chi_edu_area_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label2.TabIndex = 1
        Me.subinc_chi_edu_area_label2.Text = "住まい"
        '
        'subinc_chi_edu_study_mno2
        '
        Me.subinc_chi_edu_study_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_2BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno2.DataSource = Me.Studymst14BindingSource
        Me.subinc_chi_edu_study_mno2.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno2.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno2.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno2.Name = "subinc_chi_edu_study_mno2"
        Me.subinc_chi_edu_study_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno2.TabIndex = 2
        Me.subinc_chi_edu_study_mno2.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label2
        '
        Me.subinc_chi_edu_colleges_label2.AutoSize = True
        Me.subinc_chi_edu_colleges_label2.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label2.Name = "subinc_chi_edu_colleges_label2"
        Me.subinc_chi_edu_colleges_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label2.TabIndex = 3
        Me.subinc_chi_edu_colleges_label2.Text = "学部"
        '
        'subinc_chi_edu_college_mno2
        '
        Me.subinc_chi_edu_college_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_2BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno2.DataSource = Me.Collengemst14BindingSource
        Me.subinc_chi_edu_college_mno2.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno2.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno2.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno2.Name = "subinc_chi_edu_college_mno2"
        Me.subinc_chi_edu_college_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno2.TabIndex = 4
        Me.subinc_chi_edu_college_mno2.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno2
        '
        Me.subinc_chi_edu_high_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_2BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno2.DataSource = Me.Schoolmstsi1BindingSource
        Me.subinc_chi_edu_high_school_mno2.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno2.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno2.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno2.Name = "subinc_chi_edu_high_school_mno2"
        Me.subinc_chi_edu_high_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno2.TabIndex = 5
        Me.subinc_chi_edu_high_school_mno2.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno2
        '
        Me.subinc_chi_edu_mid_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_2BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno2.DataSource = Me.Schoolmstsi11BindingSource
        Me.subinc_chi_edu_mid_school_mno2.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno2.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno2.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno2.Name = "subinc_chi_edu_mid_school_mno2"
        Me.subinc_chi_edu_mid_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno2.TabIndex = 6
        Me.subinc_chi_edu_mid_school_mno2.ValueMember = "school_name"
        '
        'subinc_chi_edu_ele_school_mno2
        '
        Me.subinc_chi_edu_ele_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_2BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno2.DataSource = Me.Schoolmstsi12BindingSource
        Me.subinc_chi_edu_ele_school_mno2.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno2.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno2.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno2.Name = "subinc_chi_edu_ele_school_mno2"
        Me.subinc_chi_edu_ele_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno2.TabIndex = 7
        Me.subinc_chi_edu_ele_school_mno2.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno2
        '
        Me.subinc_chi_edu_kind_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_2BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno2.DataSource = Me.Schoolmstsi13BindingSource
        Me.subinc_chi_edu_kind_school_mno2.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno2.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno2.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno2.Name = "subinc_chi_edu_kind_school_mno2"
        Me.subinc_chi_edu_kind_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno2.TabIndex = 8
        Me.subinc_chi_edu_kind_school_mno2.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label2
        '
        Me.subinc_chi_edu_school_type_label2.AutoSize = True
        Me.subinc_chi_edu_school_type_label2.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label2.Name = "subinc_chi_edu_school_type_label2"
        Me.subinc_chi_edu_school_type_label2.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label2.TabIndex = 9
        Me.subinc_chi_edu_school_type_label2.Text = "学校種別"
        '
        'subinc_chi_edu_college_label2
        '
        Me.subinc_chi_edu_college_label2.AutoSize = True
        Me.subinc_chi_edu_college_label2.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label2.Name = "subinc_chi_edu_college_label2"
        Me.subinc_chi_edu_college_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label2.TabIndex = 10
        Me.subinc_chi_edu_college_label2.Text = "大学"
        '
        'subinc_chi_edu_high_school_label2
        '
        Me.subinc_chi_edu_high_school_label2.AutoSize = True
        Me.subinc_chi_edu_high_school_label2.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label2.Name = "subinc_chi_edu_high_school_label2"
        Me.subinc_chi_edu_high_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label2.TabIndex = 11
        Me.subinc_chi_edu_high_school_label2.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label2
        '
        Me.subinc_chi_edu_mid_school_label2.AutoSize = True
        Me.subinc_chi_edu_mid_school_label2.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label2.Name = "subinc_chi_edu_mid_school_label2"
        Me.subinc_chi_edu_mid_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label2.TabIndex = 12
        Me.subinc_chi_edu_mid_school_label2.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label2
        '
        Me.subinc_chi_edu_ele_school_label2.AutoSize = True
        Me.subinc_chi_edu_ele_school_label2.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label2.Name = "subinc_chi_edu_ele_school_label2"
        Me.subinc_chi_edu_ele_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label2.TabIndex = 13
        Me.subinc_chi_edu_ele_school_label2.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label2
        '
        Me.subinc_chi_edu_kind_school_label2.AutoSize = True
        Me.subinc_chi_edu_kind_school_label2.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label2.Name = "subinc_chi_edu_kind_school_label2"
        Me.subinc_chi_edu_kind_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label2.TabIndex = 14
        Me.subinc_chi_edu_kind_school_label2.Text = "幼稚園"
        '
        'subinc_chi_edu_all_val_panel2
        '
        Me.subinc_chi_edu_all_val_panel2.Controls.Add(Me.subinc_chi_edu_all_val_label2)
        Me.subinc_chi_edu_all_val_panel2.Controls.Add(Me.subinc_chi_edu_all_upval_label2)
        Me.subinc_chi_edu_all_val_panel2.Controls.Add(Me.subinc_chi_edu_all_vals_label2)
        Me.subinc_chi_edu_all_val_panel2.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel2.Name = "subinc_chi_edu_all_val_panel2"
        Me.subinc_chi_edu_all_val_panel2.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel2.TabIndex = 11
        '
        'subinc_chi_edu_all_val_label2
        '
        Me.subinc_chi_edu_all_val_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label2.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label2.Name = "subinc_chi_edu_all_val_label2"
        Me.subinc_chi_edu_all_val_label2.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label2.TabIndex = 0
        '
        'subinc_chi_edu_all_upval_label2
        '
        Me.subinc_chi_edu_all_upval_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_2BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label2.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label2.Name = "subinc_chi_edu_all_upval_label2"
        Me.subinc_chi_edu_all_upval_label2.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label2.TabIndex = 1
        '
        'subinc_chi_edu_all_vals_label2
        '
        Me.subinc_chi_edu_all_vals_label2.AutoSize = True
        Me.subinc_chi_edu_all_vals_label2.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label2.Name = "subinc_chi_edu_all_vals_label2"
        Me.subinc_chi_edu_all_vals_label2.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label2.TabIndex = 2
        Me.subinc_chi_edu_all_vals_label2.Text = "合計金額"
        '
        'subinc_chi_edu3
        '
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_grade_label3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_year_label3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_year_text3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_status_label3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_status_combo3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_fs_age_label3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_age_label3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_fsno_label3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_fsno_text3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_school_val_panel3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_school_type_panel3)
        Me.subinc_chi_edu3.Controls.Add(Me.subinc_chi_edu_all_val_panel3)
        Me.subinc_chi_edu3.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu3.Location = New System.Drawing.Point(6, 294)
        Me.subinc_chi_edu3.Name = "subinc_chi_edu3"
        Me.subinc_chi_edu3.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu3.TabIndex = 4
        '
        'subinc_chi_edu_grade_label3
        '
        Me.subinc_chi_edu_grade_label3.AutoSize = True
        Me.subinc_chi_edu_grade_label3.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label3.Name = "subinc_chi_edu_grade_label3"
        Me.subinc_chi_edu_grade_label3.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label3.TabIndex = 0
        Me.subinc_chi_edu_grade_label3.Text = "年生"
        '
        'subinc_chi_edu_year_label3
        '
        Me.subinc_chi_edu_year_label3.AutoSize = True
        Me.subinc_chi_edu_year_label3.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label3.Name = "subinc_chi_edu_year_label3"
        Me.subinc_chi_edu_year_label3.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label3.TabIndex = 1
        Me.subinc_chi_edu_year_label3.Text = "学年"
        '
        'subinc_chi_edu_year_text3
        '
        Me.subinc_chi_edu_year_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text3.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text3.Name = "subinc_chi_edu_year_text3"
        Me.subinc_chi_edu_year_text3.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text3.TabIndex = 2
        '
        'subinc_chi_edu_status_label3
        '
        Me.subinc_chi_edu_status_label3.AutoSize = True
        Me.subinc_chi_edu_status_label3.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label3.Name = "subinc_chi_edu_status_label3"
        Me.subinc_chi_edu_status_label3.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label3.TabIndex = 3
        Me.subinc_chi_edu_status_label3.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo3
        '
        Me.subinc_chi_edu_status_combo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo3.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo3.Name = "subinc_chi_edu_status_combo3"
        Me.subinc_chi_edu_status_combo3.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo3.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label3
        '
        Me.subinc_chi_edu_fs_age_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label3.AutoSize = True
        Me.subinc_chi_edu_fs_age_label3.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label3.Name = "subinc_chi_edu_fs_age_label3"
        Me.subinc_chi_edu_fs_age_label3.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label3.TabIndex = 5
        '
        'subinc_chi_edu_age_label3
        '
        Me.subinc_chi_edu_age_label3.AutoSize = True
        Me.subinc_chi_edu_age_label3.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label3.Name = "subinc_chi_edu_age_label3"
        Me.subinc_chi_edu_age_label3.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label3.TabIndex = 6
        Me.subinc_chi_edu_age_label3.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label3
        '
        Me.subinc_chi_edu_fsno_label3.AutoSize = True
        Me.subinc_chi_edu_fsno_label3.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label3.Name = "subinc_chi_edu_fsno_label3"
        Me.subinc_chi_edu_fsno_label3.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label3.TabIndex = 7
        Me.subinc_chi_edu_fsno_label3.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text3
        '
        Me.subinc_chi_edu_fsno_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text3.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text3.Name = "subinc_chi_edu_fsno_text3"
        Me.subinc_chi_edu_fsno_text3.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text3.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel3
        '
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_ele_school_val3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_mid_school_val3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_high_school_val3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_college_school_val3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_kind_school_val3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_colleges_val_label3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_college_val_det_btn3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_college_val_label3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_high_val_det_btn3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_high_val_label3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_mid_val_label3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_ele_val_label3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_kind_val_label3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_school_val_label3)
        Me.subinc_chi_edu_school_val_panel3.Controls.Add(Me.subinc_chi_edu_school_test_val_btn3)
        Me.subinc_chi_edu_school_val_panel3.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel3.Name = "subinc_chi_edu_school_val_panel3"
        Me.subinc_chi_edu_school_val_panel3.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel3.TabIndex = 9
        '
        'subinc_chi_edu_ele_school_val3
        '
        Me.subinc_chi_edu_ele_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val3.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val3.Name = "subinc_chi_edu_ele_school_val3"
        Me.subinc_chi_edu_ele_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val3.TabIndex = 0
        '
        'subinc_chi_edu_mid_school_val3
        '
        Me.subinc_chi_edu_mid_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val3.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val3.Name = "subinc_chi_edu_mid_school_val3"
        Me.subinc_chi_edu_mid_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val3.TabIndex = 1
        '
        'subinc_chi_edu_high_school_val3
        '
        Me.subinc_chi_edu_high_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val3.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val3.Name = "subinc_chi_edu_high_school_val3"
        Me.subinc_chi_edu_high_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val3.TabIndex = 2
        '
        'subinc_chi_edu_college_school_val3
        '
        Me.subinc_chi_edu_college_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val3.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val3.Name = "subinc_chi_edu_college_school_val3"
        Me.subinc_chi_edu_college_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val3.TabIndex = 3
        '
        'subinc_chi_edu_kind_school_val3
        '
        Me.subinc_chi_edu_kind_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val3.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val3.Name = "subinc_chi_edu_kind_school_val3"
        Me.subinc_chi_edu_kind_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val3.TabIndex = 4
        '
        'subinc_chi_edu_colleges_val_label3
        '
        Me.subinc_chi_edu_colleges_val_label3.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label3.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label3.Name = "subinc_chi_edu_colleges_val_label3"
        Me.subinc_chi_edu_colleges_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label3.TabIndex = 5
        Me.subinc_chi_edu_colleges_val_label3.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn3
        '
        Me.subinc_chi_edu_college_val_det_btn3.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn3.Name = "subinc_chi_edu_college_val_det_btn3"
        Me.subinc_chi_edu_college_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn3.TabIndex = 6
        Me.subinc_chi_edu_college_val_det_btn3.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label3
        '
        Me.subinc_chi_edu_college_val_label3.AutoSize = True
        Me.subinc_chi_edu_college_val_label3.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label3.Name = "subinc_chi_edu_college_val_label3"
        Me.subinc_chi_edu_college_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label3.TabIndex = 7
        Me.subinc_chi_edu_college_val_label3.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn3
        '
        Me.subinc_chi_edu_high_val_det_btn3.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn3.Name = "subinc_chi_edu_high_val_det_btn3"
        Me.subinc_chi_edu_high_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn3.TabIndex = 8
        Me.subinc_chi_edu_high_val_det_btn3.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label3
        '
        Me.subinc_chi_edu_high_val_label3.AutoSize = True
        Me.subinc_chi_edu_high_val_label3.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label3.Name = "subinc_chi_edu_high_val_label3"
        Me.subinc_chi_edu_high_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label3.TabIndex = 9
        Me.subinc_chi_edu_high_val_label3.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn3
        '
        Me.subinc_chi_edu_mid_val_det_btn3.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn3.Name = "subinc_chi_edu_mid_val_det_btn3"
        Me.subinc_chi_edu_mid_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn3.TabIndex = 10
        Me.subinc_chi_edu_mid_val_det_btn3.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label3
        '
        Me.subinc_chi_edu_mid_val_label3.AutoSize = True
        Me.subinc_chi_edu_mid_val_label3.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label3.Name = "subinc_chi_edu_mid_val_label3"
        Me.subinc_chi_edu_mid_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label3.TabIndex = 11
        Me.subinc_chi_edu_mid_val_label3.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn3
        '
        Me.subinc_chi_edu_ele_val_det_btn3.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn3.Name = "subinc_chi_edu_ele_val_det_btn3"
        Me.subinc_chi_edu_ele_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn3.TabIndex = 12
        Me.subinc_chi_edu_ele_val_det_btn3.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label3
        '
        Me.subinc_chi_edu_ele_val_label3.AutoSize = True
        Me.subinc_chi_edu_ele_val_label3.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label3.Name = "subinc_chi_edu_ele_val_label3"
        Me.subinc_chi_edu_ele_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label3.TabIndex = 13
        Me.subinc_chi_edu_ele_val_label3.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn3
        '
        Me.subinc_chi_edu_kind_val_det_btn3.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn3.Name = "subinc_chi_edu_kind_val_det_btn3"
        Me.subinc_chi_edu_kind_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn3.TabIndex = 14
        Me.subinc_chi_edu_kind_val_det_btn3.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label3
        '
        Me.subinc_chi_edu_kind_val_label3.AutoSize = True
        Me.subinc_chi_edu_kind_val_label3.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label3.Name = "subinc_chi_edu_kind_val_label3"
        Me.subinc_chi_edu_kind_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label3.TabIndex = 15
        Me.subinc_chi_edu_kind_val_label3.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label3
        '
        Me.subinc_chi_edu_school_val_label3.AutoSize = True
        Me.subinc_chi_edu_school_val_label3.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label3.Name = "subinc_chi_edu_school_val_label3"
        Me.subinc_chi_edu_school_val_label3.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label3.TabIndex = 16
        Me.subinc_chi_edu_school_val_label3.Text = "教育費"
        '
        'subinc_chi_edu_school_test_val_btn3
        '
        Me.subinc_chi_edu_school_test_val_btn3.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn3.Name = "subinc_chi_edu_school_test_val_btn3"
        Me.subinc_chi_edu_school_test_val_btn3.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn3.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn3.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn3.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel3
        '
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_area_mno3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_area_label3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_study_mno3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_colleges_label3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_college_mno3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_high_school_mno3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_mid_school_mno3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_ele_school_mno3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_kind_school_mno3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_school_type_label3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_college_label3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_high_school_label3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_mid_school_label3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_ele_school_label3)
        Me.subinc_chi_edu_school_type_panel3.Controls.Add(Me.subinc_chi_edu_kind_school_label3)
        Me.subinc_chi_edu_school_type_panel3.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel3.Name = "subinc_chi_edu_school_type_panel3"
        Me.subinc_chi_edu_school_type_panel3.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel3.TabIndex = 10
        '
        'subinc_chi_edu_area_mno3
        '
        Me.subinc_chi_edu_area_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_3BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno3.DataSource = Me.Areamst24BindingSource
        Me.subinc_chi_edu_area_mno3.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno3.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno3.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno3.Name = "subinc_chi_edu_area_mno3"
        Me.subinc_chi_edu_area_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno3.TabIndex = 0
        Me.subinc_chi_edu_area_mno3.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label3
        '
        Me.subinc_chi_edu_area_label3.AutoSize = True
        Me.subinc_chi_edu_area_label3.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label3.Name = "subinc_chi_edu_area_label3"
        Me.subinc_chi_edu_area_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label3.TabIndex = 1
        Me.subinc_chi_edu_area_label3.Text = "住まい"
        '
        'subinc_chi_edu_study_mno3
        '
        Me.subinc_chi_edu_study_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_3BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno3.DataSource = Me.Studymst24BindingSource
        Me.subinc_chi_edu_study_mno3.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno3.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno3.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno3.Name = "subinc_chi_edu_study_mno3"
        Me.subinc_chi_edu_study_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno3.TabIndex = 2
        Me.subinc_chi_edu_study_mno3.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label3
        '
        Me.subinc_chi_edu_colleges_label3.AutoSize = True
        Me.subinc_chi_edu_colleges_label3.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label3.Name = "subinc_chi_edu_colleges_label3"
        Me.subinc_chi_edu_colleges_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label3.TabIndex = 3
        Me.subinc_chi_edu_colleges_label3.Text = "学部"
        '
        'subinc_chi_edu_college_mno3
        '
        Me.subinc_chi_edu_college_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_3BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno3.DataSource = Me.Collengemst24BindingSource
        Me.subinc_chi_edu_college_mno3.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno3.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno3.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno3.Name = "subinc_chi_edu_college_mno3"
        Me.subinc_chi_edu_college_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno3.TabIndex = 4
        Me.subinc_chi_edu_college_mno3.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno3
        '
        Me.subinc_chi_edu_high_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_3BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno3.DataSource = Me.Schoolmstsi2BindingSource
        Me.subinc_chi_edu_high_school_mno3.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno3.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno3.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno3.Name = "subinc_chi_edu_high_school_mno3"
        Me.subinc_chi_edu_high_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno3.TabIndex = 5
        Me.subinc_chi_edu_high_school_mno3.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno3
        '
        Me.subinc_chi_edu_mid_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_3BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno3.DataSource = Me.Schoolmstsi21BindingSource
        Me.subinc_chi_edu_mid_school_mno3.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno3.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno3.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno3.Name = "subinc_chi_edu_mid_school_mno3"
        Me.subinc_chi_edu_mid_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno3.TabIndex = 6
        Me.subinc_chi_edu_mid_school_mno3.ValueMember = "school_name"
        '
        'subinc_chi_edu_ele_school_mno3
        '
        Me.subinc_chi_edu_ele_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_3BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno3.DataSource = Me.Schoolmstsi22BindingSource
        Me.subinc_chi_edu_ele_school_mno3.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno3.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno3.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno3.Name = "subinc_chi_edu_ele_school_mno3"
        Me.subinc_chi_edu_ele_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno3.TabIndex = 7
        Me.subinc_chi_edu_ele_school_mno3.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno3
        '
        Me.subinc_chi_edu_kind_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_3BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno3.DataSource = Me.Schoolmstsi23BindingSource
        Me.subinc_chi_edu_kind_school_mno3.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno3.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno3.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno3.Name = "subinc_chi_edu_kind_school_mno3"
        Me.subinc_chi_edu_kind_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno3.TabIndex = 8
        Me.subinc_chi_edu_kind_school_mno3.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label3
        '
        Me.subinc_chi_edu_school_type_label3.AutoSize = True
        Me.subinc_chi_edu_school_type_label3.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label3.Name = "subinc_chi_edu_school_type_label3"
        Me.subinc_chi_edu_school_type_label3.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label3.TabIndex = 9
        Me.subinc_chi_edu_school_type_label3.Text = "学校種別"
        '
        'subinc_chi_edu_college_label3
        '
        Me.subinc_chi_edu_college_label3.AutoSize = True
        Me.subinc_chi_edu_college_label3.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label3.Name = "subinc_chi_edu_college_label3"
        Me.subinc_chi_edu_college_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label3.TabIndex = 10
        Me.subinc_chi_edu_college_label3.Text = "大学"
        '
        'subinc_chi_edu_high_school_label3
        '
        Me.subinc_chi_edu_high_school_label3.AutoSize = True
        Me.subinc_chi_edu_high_school_label3.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label3.Name = "subinc_chi_edu_high_school_label3"
        Me.subinc_chi_edu_high_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label3.TabIndex = 11
        Me.subinc_chi_edu_high_school_label3.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label3
        '
        Me.subinc_chi_edu_mid_school_label3.AutoSize = True
        Me.subinc_chi_edu_mid_school_label3.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label3.Name = "subinc_chi_edu_mid_school_label3"
        Me.subinc_chi_edu_mid_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label3.TabIndex = 12
        Me.subinc_chi_edu_mid_school_label3.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label3
        '
        Me.subinc_chi_edu_ele_school_label3.AutoSize = True
        Me.subinc_chi_edu_ele_school_label3.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label3.Name = "subinc_chi_edu_ele_school_label3"
        Me.subinc_chi_edu_ele_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label3.TabIndex = 13
        Me.subinc_chi_edu_ele_school_label3.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label3
        '
        Me.subinc_chi_edu_kind_school_label3.AutoSize = True
        Me.subinc_chi_edu_kind_school_label3.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label3.Name = "subinc_chi_edu_kind_school_label3"
        Me.subinc_chi_edu_kind_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label3.TabIndex = 14
        Me.subinc_chi_edu_kind_school_label3.Text = "幼稚園"
        '
        'subinc_chi_edu_all_val_panel3
        '
        Me.subinc_chi_edu_all_val_panel3.Controls.Add(Me.subinc_chi_edu_all_val_label3)
        Me.subinc_chi_edu_all_val_panel3.Controls.Add(Me.subinc_chi_edu_all_upval_label3)
        Me.subinc_chi_edu_all_val_panel3.Controls.Add(Me.subinc_chi_edu_all_vals_label3)
        Me.subinc_chi_edu_all_val_panel3.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel3.Name = "subinc_chi_edu_all_val_panel3"
        Me.subinc_chi_edu_all_val_panel3.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel3.TabIndex = 11
        '
        'subinc_chi_edu_all_val_label3
        '
        Me.subinc_chi_edu_all_val_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label3.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label3.Name = "subinc_chi_edu_all_val_label3"
        Me.subinc_chi_edu_all_val_label3.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label3.TabIndex = 0
        '
        'subinc_chi_edu_all_upval_label3
        '
        Me.subinc_chi_edu_all_upval_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_3BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label3.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label3.Name = "subinc_chi_edu_all_upval_label3"
        Me.subinc_chi_edu_all_upval_label3.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label3.TabIndex = 1
        '
        'subinc_chi_edu_all_vals_label3
        '
        Me.subinc_chi_edu_all_vals_label3.AutoSize = True
        Me.subinc_chi_edu_all_vals_label3.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label3.Name = "subinc_chi_edu_all_vals_label3"
        Me.subinc_chi_edu_all_vals_label3.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label3.TabIndex = 2
        Me.subinc_chi_edu_all_vals_label3.Text = "合計金額"
        '
        'subinc_chi_edu4
        '
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_grade_label4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_year_label4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_year_text4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_status_label4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_status_combo4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_fs_age_label4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_age_label4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_fsno_label4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_fsno_text4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_school_val_panel4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_school_type_panel4)
        Me.subinc_chi_edu4.Controls.Add(Me.subinc_chi_edu_all_val_panel4)
        Me.subinc_chi_edu4.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu4.Location = New System.Drawing.Point(6, 422)
        Me.subinc_chi_edu4.Name = "subinc_chi_edu4"
        Me.subinc_chi_edu4.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu4.TabIndex = 5
        '
        'subinc_chi_edu_grade_label4
        '
        Me.subinc_chi_edu_grade_label4.AutoSize = True
        Me.subinc_chi_edu_grade_label4.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label4.Name = "subinc_chi_edu_grade_label4"
        Me.subinc_chi_edu_grade_label4.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label4.TabIndex = 0
        Me.subinc_chi_edu_grade_label4.Text = "年生"
        '
        'subinc_chi_edu_year_label4
        '
        Me.subinc_chi_edu_year_label4.AutoSize = True
        Me.subinc_chi_edu_year_label4.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label4.Name = "subinc_chi_edu_year_label4"
        Me.subinc_chi_edu_year_label4.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label4.TabIndex = 1
        Me.subinc_chi_edu_year_label4.Text = "学年"
        '
        'subinc_chi_edu_year_text4
        '
        Me.subinc_chi_edu_year_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text4.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text4.Name = "subinc_chi_edu_year_text4"
        Me.subinc_chi_edu_year_text4.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text4.TabIndex = 2
        '
        'subinc_chi_edu_status_label4
        '
        Me.subinc_chi_edu_status_label4.AutoSize = True
        Me.subinc_chi_edu_status_label4.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label4.Name = "subinc_chi_edu_status_label4"
        Me.subinc_chi_edu_status_label4.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label4.TabIndex = 3
        Me.subinc_chi_edu_status_label4.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo4
        '
        Me.subinc_chi_edu_status_combo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo4.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo4.Name = "subinc_chi_edu_status_combo4"
        Me.subinc_chi_edu_status_combo4.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo4.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label4
        '
        Me.subinc_chi_edu_fs_age_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label4.AutoSize = True
        Me.subinc_chi_edu_fs_age_label4.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label4.Name = "subinc_chi_edu_fs_age_label4"
        Me.subinc_chi_edu_fs_age_label4.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label4.TabIndex = 5
        '
        'subinc_chi_edu_age_label4
        '
        Me.subinc_chi_edu_age_label4.AutoSize = True
        Me.subinc_chi_edu_age_label4.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label4.Name = "subinc_chi_edu_age_label4"
        Me.subinc_chi_edu_age_label4.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label4.TabIndex = 6
        Me.subinc_chi_edu_age_label4.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label4
        '
        Me.subinc_chi_edu_fsno_label4.AutoSize = True
        Me.subinc_chi_edu_fsno_label4.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label4.Name = "subinc_chi_edu_fsno_label4"
        Me.subinc_chi_edu_fsno_label4.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label4.TabIndex = 7
        Me.subinc_chi_edu_fsno_label4.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text4
        '
        Me.subinc_chi_edu_fsno_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text4.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text4.Name = "subinc_chi_edu_fsno_text4"
        Me.subinc_chi_edu_fsno_text4.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text4.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel4
        '
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_ele_school_val4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_mid_school_val4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_high_school_val4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_college_school_val4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_kind_school_val4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_colleges_val_label4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_college_val_det_btn4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_college_val_label4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_high_val_det_btn4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_high_val_label4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_mid_val_label4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_ele_val_label4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_kind_val_label4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_school_val_label4)
        Me.subinc_chi_edu_school_val_panel4.Controls.Add(Me.subinc_chi_edu_school_test_val_btn4)
        Me.subinc_chi_edu_school_val_panel4.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel4.Name = "subinc_chi_edu_school_val_panel4"
        Me.subinc_chi_edu_school_val_panel4.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel4.TabIndex = 9
        '
        'subinc_chi_edu_ele_school_val4
        '
        Me.subinc_chi_edu_ele_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val4.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val4.Name = "subinc_chi_edu_ele_school_val4"
        Me.subinc_chi_edu_ele_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val4.TabIndex = 0
        '
        'subinc_chi_edu_mid_school_val4
        '
        Me.subinc_chi_edu_mid_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val4.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val4.Name = "subinc_chi_edu_mid_school_val4"
        Me.subinc_chi_edu_mid_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val4.TabIndex = 1
        '
        'subinc_chi_edu_high_school_val4
        '
        Me.subinc_chi_edu_high_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val4.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val4.Name = "subinc_chi_edu_high_school_val4"
        Me.subinc_chi_edu_high_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val4.TabIndex = 2
        '
        'subinc_chi_edu_college_school_val4
        '
        Me.subinc_chi_edu_college_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val4.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val4.Name = "subinc_chi_edu_college_school_val4"
        Me.subinc_chi_edu_college_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val4.TabIndex = 3
        '
        'subinc_chi_edu_kind_school_val4
        '
        Me.subinc_chi_edu_kind_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val4.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val4.Name = "subinc_chi_edu_kind_school_val4"
        Me.subinc_chi_edu_kind_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val4.TabIndex = 4
        '
        'subinc_chi_edu_colleges_val_label4
        '
        Me.subinc_chi_edu_colleges_val_label4.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label4.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label4.Name = "subinc_chi_edu_colleges_val_label4"
        Me.subinc_chi_edu_colleges_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label4.TabIndex = 5
        Me.subinc_chi_edu_colleges_val_label4.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn4
        '
        Me.subinc_chi_edu_college_val_det_btn4.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn4.Name = "subinc_chi_edu_college_val_det_btn4"
        Me.subinc_chi_edu_college_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn4.TabIndex = 6
        Me.subinc_chi_edu_college_val_det_btn4.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label4
        '
        Me.subinc_chi_edu_college_val_label4.AutoSize = True
        Me.subinc_chi_edu_college_val_label4.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label4.Name = "subinc_chi_edu_college_val_label4"
        Me.subinc_chi_edu_college_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label4.TabIndex = 7
        Me.subinc_chi_edu_college_val_label4.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn4
        '
        Me.subinc_chi_edu_high_val_det_btn4.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn4.Name = "subinc_chi_edu_high_val_det_btn4"
        Me.subinc_chi_edu_high_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn4.TabIndex = 8
        Me.subinc_chi_edu_high_val_det_btn4.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label4
        '
        Me.subinc_chi_edu_high_val_label4.AutoSize = True
        Me.subinc_chi_edu_high_val_label4.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label4.Name = "subinc_chi_edu_high_val_label4"
        Me.subinc_chi_edu_high_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label4.TabIndex = 9
        Me.subinc_chi_edu_high_val_label4.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn4
        '
        Me.subinc_chi_edu_mid_val_det_btn4.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn4.Name = "subinc_chi_edu_mid_val_det_btn4"
        Me.subinc_chi_edu_mid_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn4.TabIndex = 10
        Me.subinc_chi_edu_mid_val_det_btn4.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label4
        '
        Me.subinc_chi_edu_mid_val_label4.AutoSize = True
        Me.subinc_chi_edu_mid_val_label4.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label4.Name = "subinc_chi_edu_mid_val_label4"
        Me.subinc_chi_edu_mid_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label4.TabIndex = 11
        Me.subinc_chi_edu_mid_val_label4.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn4
        '
        Me.subinc_chi_edu_ele_val_det_btn4.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn4.Name = "subinc_chi_edu_ele_val_det_btn4"
        Me.subinc_chi_edu_ele_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn4.TabIndex = 12
        Me.subinc_chi_edu_ele_val_det_btn4.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label4
        '
        Me.subinc_chi_edu_ele_val_label4.AutoSize = True
        Me.subinc_chi_edu_ele_val_label4.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label4.Name = "subinc_chi_edu_ele_val_label4"
        Me.subinc_chi_edu_ele_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label4.TabIndex = 13
        Me.subinc_chi_edu_ele_val_label4.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn4
        '
        Me.subinc_chi_edu_kind_val_det_btn4.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn4.Name = "subinc_chi_edu_kind_val_det_btn4"
        Me.subinc_chi_edu_kind_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn4.TabIndex = 14
        Me.subinc_chi_edu_kind_val_det_btn4.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label4
        '
        Me.subinc_chi_edu_kind_val_label4.AutoSize = True
        Me.subinc_chi_edu_kind_val_label4.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label4.Name = "subinc_chi_edu_kind_val_label4"
        Me.subinc_chi_edu_kind_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label4.TabIndex = 15
        Me.subinc_chi_edu_kind_val_label4.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label4
        '
        Me.subinc_chi_edu_school_val_label4.AutoSize = True
        Me.subinc_chi_edu_school_val_label4.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label4.Name = "subinc_chi_edu_school_val_label4"
        Me.subinc_chi_edu_school_val_label4.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label4.TabIndex = 16
        Me.subinc_chi_edu_school_val_label4.Text = "教育費"
        '
        'subinc_chi_edu_school_test_val_btn4
        '
        Me.subinc_chi_edu_school_test_val_btn4.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn4.Name = "subinc_chi_edu_school_test_val_btn4"
        Me.subinc_chi_edu_school_test_val_btn4.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn4.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn4.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn4.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel4
        '
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_area_mno4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_area_label4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_study_mno4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_colleges_label4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_college_mno4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_high_school_mno4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_mid_school_mno4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_ele_school_mno4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_kind_school_mno4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_school_type_label4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_college_label4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_high_school_label4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_mid_school_label4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_ele_school_label4)
        Me.subinc_chi_edu_school_type_panel4.Controls.Add(Me.subinc_chi_edu_kind_school_label4)
        Me.subinc_chi_edu_school_type_panel4.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel4.Name = "subinc_chi_edu_school_type_panel4"
        Me.subinc_chi_edu_school_type_panel4.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel4.TabIndex = 10
        '
        'subinc_chi_edu_area_mno4
        '
        Me.subinc_chi_edu_area_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_4BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno4.DataSource = Me.Areamst34BindingSource
        Me.subinc_chi_edu_area_mno4.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno4.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno4.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno4.Name = "subinc_chi_edu_area_mno4"
        Me.subinc_chi_edu_area_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno4.TabIndex = 0
        Me.subinc_chi_edu_area_mno4.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label4
        '
        Me.subinc_chi_edu_area_label4.AutoSize = True
        Me.subinc_chi_edu_area_label4.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label4.Name = "subinc_chi_edu_area_label4"
        Me.subinc_chi_edu_area_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label4.TabIndex = 1
        Me.subinc_chi_edu_area_label4.Text = "住まい"
        '
        'subinc_chi_edu_study_mno4
        '
        Me.subinc_chi_edu_study_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_4BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno4.DataSource = Me.Studymst34BindingSource
        Me.subinc_chi_edu_study_mno4.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno4.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno4.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno4.Name = "subinc_chi_edu_study_mno4"
        Me.subinc_chi_edu_study_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno4.TabIndex = 2
        Me.subinc_chi_edu_study_mno4.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label4
        '
        Me.subinc_chi_edu_colleges_label4.AutoSize = True
        Me.subinc_chi_edu_colleges_label4.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label4.Name = "subinc_chi_edu_colleges_label4"
        Me.subinc_chi_edu_colleges_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label4.TabIndex = 3
        Me.subinc_chi_edu_colleges_label4.Text = "学部"
        '
        'subinc_chi_edu_college_mno4
        '
        Me.subinc_chi_edu_college_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_4BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno4.DataSource = Me.Collengemst34BindingSource
        Me.subinc_chi_edu_college_mno4.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno4.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno4.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno4.Name = "subinc_chi_edu_college_mno4"
        Me.subinc_chi_edu_college_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno4.TabIndex = 4
        Me.subinc_chi_edu_college_mno4.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno4
        '
        Me.subinc_chi_edu_high_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_4BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno4.DataSource = Me.Schoolmstsi3BindingSource
        Me.subinc_chi_edu_high_school_mno4.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno4.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno4.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno4.Name = "subinc_chi_edu_high_school_mno4"
        Me.subinc_chi_edu_high_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno4.TabIndex = 5
        Me.subinc_chi_edu_high_school_mno4.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno4
        '
        Me.subinc_chi_edu_mid_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_4BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno4.DataSource = Me.Schoolmstsi31BindingSource
        Me.subinc_chi_edu_mid_school_mno4.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno4.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno4.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno4.Name = "subinc_chi_edu_mid_school_mno4"
        Me.subinc_chi_edu_mid_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno4.TabIndex = 6
        Me.subinc_chi_edu_mid_school_mno4.ValueMember = "school_name"
        '
        'subinc_chi_edu_ele_school_mno4
        '
        Me.subinc_chi_edu_ele_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_4BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno4.DataSource = Me.Schoolmstsi32BindingSource
        Me.subinc_chi_edu_ele_school_mno4.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno4.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno4.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno4.Name = "subinc_chi_edu_ele_school_mno4"
        Me.subinc_chi_edu_ele_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno4.TabIndex = 7
        Me.subinc_chi_edu_ele_school_mno4.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno4
        '
        Me.subinc_chi_edu_kind_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_4BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno4.DataSource = Me.Schoolmstsi33BindingSource
        Me.subinc_chi_edu_kind_school_mno4.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno4.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno4.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno4.Name = "subinc_chi_edu_kind_school_mno4"
        Me.subinc_chi_edu_kind_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno4.TabIndex = 8
        Me.subinc_chi_edu_kind_school_mno4.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label4
        '
        Me.subinc_chi_edu_school_type_label4.AutoSize = True
        Me.subinc_chi_edu_school_type_label4.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label4.Name = "subinc_chi_edu_school_type_label4"
        Me.subinc_chi_edu_school_type_label4.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label4.TabIndex = 9
        Me.subinc_chi_edu_school_type_label4.Text = "学校種別"
        '
        'subinc_chi_edu_college_label4
        '
        Me.subinc_chi_edu_college_label4.AutoSize = True
        Me.subinc_chi_edu_college_label4.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label4.Name = "subinc_chi_edu_college_label4"
        Me.subinc_chi_edu_college_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label4.TabIndex = 10
        Me.subinc_chi_edu_college_label4.Text = "大学"
        '
        'subinc_chi_edu_high_school_label4
        '
        Me.subinc_chi_edu_high_school_label4.AutoSize = True
        Me.subinc_chi_edu_high_school_label4.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label4.Name = "subinc_chi_edu_high_school_label4"
        Me.subinc_chi_edu_high_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label4.TabIndex = 11
        Me.subinc_chi_edu_high_school_label4.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label4
        '
        Me.subinc_chi_edu_mid_school_label4.AutoSize = True
        Me.subinc_chi_edu_mid_school_label4.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label4.Name = "subinc_chi_edu_mid_school_label4"
        Me.subinc_chi_edu_mid_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label4.TabIndex = 12
        Me.subinc_chi_edu_mid_school_label4.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label4
        '
        Me.subinc_chi_edu_ele_school_label4.AutoSize = True
        Me.subinc_chi_edu_ele_school_label4.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label4.Name = "subinc_chi_edu_ele_school_label4"
        Me.subinc_chi_edu_ele_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label4.TabIndex = 13
        Me.subinc_chi_edu_ele_school_label4.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label4
        '
        Me.subinc_chi_edu_kind_school_label4.AutoSize = True
        Me.subinc_chi_edu_kind_school_label4.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label4.Name = "subinc_chi_edu_kind_school_label4"
        Me.subinc_chi_edu_kind_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label4.TabIndex = 14
        Me.subinc_chi_edu_kind_school_label4.Text = "幼稚園"
        '
        'subinc_chi_edu_all_val_panel4
        '
        Me.subinc_chi_edu_all_val_panel4.Controls.Add(Me.subinc_chi_edu_all_val_label4)
        Me.subinc_chi_edu_all_val_panel4.Controls.Add(Me.subinc_chi_edu_all_upval_label4)
        Me.subinc_chi_edu_all_val_panel4.Controls.Add(Me.subinc_chi_edu_all_vals_label4)
        Me.subinc_chi_edu_all_val_panel4.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel4.Name = "subinc_chi_edu_all_val_panel4"
        Me.subinc_chi_edu_all_val_panel4.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel4.TabIndex = 11
        '
        'subinc_chi_edu_all_val_label4
        '
        Me.subinc_chi_edu_all_val_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label4.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label4.Name = "subinc_chi_edu_all_val_label4"
        Me.subinc_chi_edu_all_val_label4.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label4.TabIndex = 0
        '
        'subinc_chi_edu_all_upval_label4
        '
        Me.subinc_chi_edu_all_upval_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_4BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label4.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label4.Name = "subinc_chi_edu_all_upval_label4"
        Me.subinc_chi_edu_all_upval_label4.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label4.TabIndex = 1
        '
        'subinc_chi_edu_all_vals_label4
        '
        Me.subinc_chi_edu_all_vals_label4.AutoSize = True
        Me.subinc_chi_edu_all_vals_label4.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label4.Name = "subinc_chi_edu_all_vals_label4"
        Me.subinc_chi_edu_all_vals_label4.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label4.TabIndex = 2
        Me.subinc_chi_edu_all_vals_label4.Text = "合計金額"
        '
        'subinc_chi_edu5
        '
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_grade_label5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_year_label5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_year_text5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_status_label5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_status_combo5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_fs_age_label5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_age_label5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_fsno_label5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_fsno_text5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_school_val_panel5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_school_type_panel5)
        Me.subinc_chi_edu5.Controls.Add(Me.subinc_chi_edu_all_val_panel5)
        Me.subinc_chi_edu5.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu5.Location = New System.Drawing.Point(6, 550)
        Me.subinc_chi_edu5.Name = "subinc_chi_edu5"
        Me.subinc_chi_edu5.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu5.TabIndex = 6
        '
        'subinc_chi_edu_grade_label5
        '
        Me.subinc_chi_edu_grade_label5.AutoSize = True
        Me.subinc_chi_edu_grade_label5.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label5.Name = "subinc_chi_edu_grade_label5"
        Me.subinc_chi_edu_grade_label5.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label5.TabIndex = 0
        Me.subinc_chi_edu_grade_label5.Text = "年生"
        '
        'subinc_chi_edu_year_label5
        '
        Me.subinc_chi_edu_year_label5.AutoSize = True
        Me.subinc_chi_edu_year_label5.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label5.Name = "subinc_chi_edu_year_label5"
        Me.subinc_chi_edu_year_label5.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label5.TabIndex = 1
        Me.subinc_chi_edu_year_label5.Text = "学年"
        '
        'subinc_chi_edu_year_text5
        '
        Me.subinc_chi_edu_year_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text5.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text5.Name = "subinc_chi_edu_year_text5"
        Me.subinc_chi_edu_year_text5.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text5.TabIndex = 2
        '
        'subinc_chi_edu_status_label5
        '
        Me.subinc_chi_edu_status_label5.AutoSize = True
        Me.subinc_chi_edu_status_label5.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label5.Name = "subinc_chi_edu_status_label5"
        Me.subinc_chi_edu_status_label5.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label5.TabIndex = 3
        Me.subinc_chi_edu_status_label5.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo5
        '
        Me.subinc_chi_edu_status_combo5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo5.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo5.Name = "subinc_chi_edu_status_combo5"
        Me.subinc_chi_edu_status_combo5.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo5.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label5
        '
        Me.subinc_chi_edu_fs_age_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label5.AutoSize = True
        Me.subinc_chi_edu_fs_age_label5.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label5.Name = "subinc_chi_edu_fs_age_label5"
        Me.subinc_chi_edu_fs_age_label5.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label5.TabIndex = 5
        '
        'subinc_chi_edu_age_label5
        '
        Me.subinc_chi_edu_age_label5.AutoSize = True
        Me.subinc_chi_edu_age_label5.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label5.Name = "subinc_chi_edu_age_label5"
        Me.subinc_chi_edu_age_label5.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label5.TabIndex = 6
        Me.subinc_chi_edu_age_label5.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label5
        '
        Me.subinc_chi_edu_fsno_label5.AutoSize = True
        Me.subinc_chi_edu_fsno_label5.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label5.Name = "subinc_chi_edu_fsno_label5"
        Me.subinc_chi_edu_fsno_label5.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label5.TabIndex = 7
        Me.subinc_chi_edu_fsno_label5.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text5
        '
        Me.subinc_chi_edu_fsno_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text5.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text5.Name = "subinc_chi_edu_fsno_text5"
        Me.subinc_chi_edu_fsno_text5.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text5.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel5
        '
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_kind_school_val5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_colleges_val_label5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_college_val_det_btn5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_college_val_label5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_high_val_det_btn5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_high_val_label5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_mid_val_label5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_ele_val_label5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_kind_val_label5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_school_val_label5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_ele_school_val5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_mid_school_val5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_high_school_val5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_college_school_val5)
        Me.subinc_chi_edu_school_val_panel5.Controls.Add(Me.subinc_chi_edu_school_test_val_btn5)
        Me.subinc_chi_edu_school_val_panel5.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel5.Name = "subinc_chi_edu_school_val_panel5"
        Me.subinc_chi_edu_school_val_panel5.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel5.TabIndex = 9
        '
        'subinc_chi_edu_kind_school_val5
        '
        Me.subinc_chi_edu_kind_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val5.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val5.Name = "subinc_chi_edu_kind_school_val5"
        Me.subinc_chi_edu_kind_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val5.TabIndex = 0
        '
        'subinc_chi_edu_colleges_val_label5
        '
        Me.subinc_chi_edu_colleges_val_label5.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label5.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label5.Name = "subinc_chi_edu_colleges_val_label5"
        Me.subinc_chi_edu_colleges_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label5.TabIndex = 1
        Me.subinc_chi_edu_colleges_val_label5.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn5
        '
        Me.subinc_chi_edu_college_val_det_btn5.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn5.Name = "subinc_chi_edu_college_val_det_btn5"
        Me.subinc_chi_edu_college_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn5.TabIndex = 2
        Me.subinc_chi_edu_college_val_det_btn5.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label5
        '
        Me.subinc_chi_edu_college_val_label5.AutoSize = True
        Me.subinc_chi_edu_college_val_label5.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label5.Name = "subinc_chi_edu_college_val_label5"
        Me.subinc_chi_edu_college_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label5.TabIndex = 3
        Me.subinc_chi_edu_college_val_label5.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn5
        '
        Me.subinc_chi_edu_high_val_det_btn5.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn5.Name = "subinc_chi_edu_high_val_det_btn5"
        Me.subinc_chi_edu_high_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn5.TabIndex = 4
        Me.subinc_chi_edu_high_val_det_btn5.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label5
        '
        Me.subinc_chi_edu_high_val_label5.AutoSize = True
        Me.subinc_chi_edu_high_val_label5.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label5.Name = "subinc_chi_edu_high_val_label5"
        Me.subinc_chi_edu_high_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label5.TabIndex = 5
        Me.subinc_chi_edu_high_val_label5.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn5
        '
        Me.subinc_chi_edu_mid_val_det_btn5.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn5.Name = "subinc_chi_edu_mid_val_det_btn5"
        Me.subinc_chi_edu_mid_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn5.TabIndex = 6
        Me.subinc_chi_edu_mid_val_det_btn5.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label5
        '
        Me.subinc_chi_edu_mid_val_label5.AutoSize = True
        Me.subinc_chi_edu_mid_val_label5.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label5.Name = "subinc_chi_edu_mid_val_label5"
        Me.subinc_chi_edu_mid_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label5.TabIndex = 7
        Me.subinc_chi_edu_mid_val_label5.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn5
        '
        Me.subinc_chi_edu_ele_val_det_btn5.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn5.Name = "subinc_chi_edu_ele_val_det_btn5"
        Me.subinc_chi_edu_ele_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn5.TabIndex = 8
        Me.subinc_chi_edu_ele_val_det_btn5.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label5
        '
        Me.subinc_chi_edu_ele_val_label5.AutoSize = True
        Me.subinc_chi_edu_ele_val_label5.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label5.Name = "subinc_chi_edu_ele_val_label5"
        Me.subinc_chi_edu_ele_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label5.TabIndex = 9
        Me.subinc_chi_edu_ele_val_label5.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn5
        '
        Me.subinc_chi_edu_kind_val_det_btn5.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn5.Name = "subinc_chi_edu_kind_val_det_btn5"
        Me.subinc_chi_edu_kind_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn5.TabIndex = 10
        Me.subinc_chi_edu_kind_val_det_btn5.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label5
        '
        Me.subinc_chi_edu_kind_val_label5.AutoSize = True
        Me.subinc_chi_edu_kind_val_label5.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label5.Name = "subinc_chi_edu_kind_val_label5"
        Me.subinc_chi_edu_kind_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label5.TabIndex = 11
        Me.subinc_chi_edu_kind_val_label5.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label5
        '
        Me.subinc_chi_edu_school_val_label5.AutoSize = True
        Me.subinc_chi_edu_school_val_label5.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label5.Name = "subinc_chi_edu_school_val_label5"
        Me.subinc_chi_edu_school_val_label5.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label5.TabIndex = 12
        Me.subinc_chi_edu_school_val_label5.Text = "教育費"
        '
        'subinc_chi_edu_ele_school_val5
        '
        Me.subinc_chi_edu_ele_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val5.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val5.Name = "subinc_chi_edu_ele_school_val5"
        Me.subinc_chi_edu_ele_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val5.TabIndex = 13
        '
        'subinc_chi_edu_mid_school_val5
        '
        Me.subinc_chi_edu_mid_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val5.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val5.Name = "subinc_chi_edu_mid_school_val5"
        Me.subinc_chi_edu_mid_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val5.TabIndex = 14
        '
        'subinc_chi_edu_high_school_val5
        '
        Me.subinc_chi_edu_high_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val5.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val5.Name = "subinc_chi_edu_high_school_val5"
        Me.subinc_chi_edu_high_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val5.TabIndex = 15
        '
        'subinc_chi_edu_college_school_val5
        '
        Me.subinc_chi_edu_college_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val5.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val5.Name = "subinc_chi_edu_college_school_val5"
        Me.subinc_chi_edu_college_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val5.TabIndex = 16
        '
        'subinc_chi_edu_school_test_val_btn5
        '
        Me.subinc_chi_edu_school_test_val_btn5.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn5.Name = "subinc_chi_edu_school_test_val_btn5"
        Me.subinc_chi_edu_school_test_val_btn5.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn5.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn5.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn5.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel5
        '
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_area_mno5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_area_label5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_study_mno5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_colleges_label5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_college_mno5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_high_school_mno5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_mid_school_mno5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_ele_school_mno5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_kind_school_mno5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_school_type_label5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_college_label5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_high_school_label5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_mid_school_label5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_ele_school_label5)
        Me.subinc_chi_edu_school_type_panel5.Controls.Add(Me.subinc_chi_edu_kind_school_label5)
        Me.subinc_chi_edu_school_type_panel5.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel5.Name = "subinc_chi_edu_school_type_panel5"
        Me.subinc_chi_edu_school_type_panel5.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel5.TabIndex = 10
        '
        'subinc_chi_edu_area_mno5
        '
        Me.subinc_chi_edu_area_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_5BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno5.DataSource = Me.Areamst44BindingSource
        Me.subinc_chi_edu_area_mno5.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno5.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno5.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno5.Name = "subinc_chi_edu_area_mno5"
        Me.subinc_chi_edu_area_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno5.TabIndex = 0
        Me.subinc_chi_edu_area_mno5.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label5
        '
        Me.subinc_chi_edu_area_label5.AutoSize = True
        Me.subinc_chi_edu_area_label5.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label5.Name = "subinc_chi_edu_area_label5"
        Me.subinc_chi_edu_area_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label5.TabIndex = 1
        Me.subinc_chi_edu_area_label5.Text = "住まい"
        '
        'subinc_chi_edu_study_mno5
        '
        Me.subinc_chi_edu_study_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_5BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno5.DataSource = Me.Studymst44BindingSource
        Me.subinc_chi_edu_study_mno5.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno5.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno5.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno5.Name = "subinc_chi_edu_study_mno5"
        Me.subinc_chi_edu_study_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno5.TabIndex = 2
        Me.subinc_chi_edu_study_mno5.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label5
        '
        Me.subinc_chi_edu_colleges_label5.AutoSize = True
        Me.subinc_chi_edu_colleges_label5.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label5.Name = "subinc_chi_edu_colleges_label5"
        Me.subinc_chi_edu_colleges_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label5.TabIndex = 3
        Me.subinc_chi_edu_colleges_label5.Text = "学部"
        '
        'subinc_chi_edu_college_mno5
        '
        Me.subinc_chi_edu_college_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_5BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno5.DataSource = Me.Collengemst44BindingSource
        Me.subinc_chi_edu_college_mno5.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno5.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno5.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno5.Name = "subinc_chi_edu_college_mno5"
        Me.subinc_chi_edu_college_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno5.TabIndex = 4
        Me.subinc_chi_edu_college_mno5.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno5
        '
        Me.subinc_chi_edu_high_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_5BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno5.DataSource = Me.Schoolmstsi4BindingSource
        Me.subinc_chi_edu_high_school_mno5.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno5.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno5.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno5.Name = "subinc_chi_edu_high_school_mno5"
        Me.subinc_chi_edu_high_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno5.TabIndex = 5
        Me.subinc_chi_edu_high_school_mno5.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno5
        '
        Me.subinc_chi_edu_mid_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_5BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno5.DataSource = Me.Schoolmstsi41BindingSource
        Me.subinc_chi_edu_mid_school_mno5.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno5.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno5.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno5.Name = "subinc_chi_edu_mid_school_mno5"
        Me.subinc_chi_edu_mid_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno5.TabIndex = 6
        Me.subinc_chi_edu_mid_school_mno5.ValueMember = "school_name"
        '
        'subinc_chi_edu_ele_school_mno5
        '
        Me.subinc_chi_edu_ele_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_5BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno5.DataSource = Me.Schoolmstsi42BindingSource
        Me.subinc_chi_edu_ele_school_mno5.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno5.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno5.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno5.Name = "subinc_chi_edu_ele_school_mno5"
        Me.subinc_chi_edu_ele_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno5.TabIndex = 7
        Me.subinc_chi_edu_ele_school_mno5.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno5
        '
        Me.subinc_chi_edu_kind_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_5BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno5.DataSource = Me.Schoolmstsi43BindingSource
        Me.subinc_chi_edu_kind_school_mno5.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno5.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno5.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno5.Name = "subinc_chi_edu_kind_school_mno5"
        Me.subinc_chi_edu_kind_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno5.TabIndex = 8
        Me.subinc_chi_edu_kind_school_mno5.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label5
        '
        Me.subinc_chi_edu_school_type_label5.AutoSize = True
        Me.subinc_chi_edu_school_type_label5.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label5.Name = "subinc_chi_edu_school_type_label5"
        Me.subinc_chi_edu_school_type_label5.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label5.TabIndex = 9
        Me.subinc_chi_edu_school_type_label5.Text = "学校種別"
        '
        'subinc_chi_edu_college_label5
        '
        Me.subinc_chi_edu_college_label5.AutoSize = True
        Me.subinc_chi_edu_college_label5.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label5.Name = "subinc_chi_edu_college_label5"
        Me.subinc_chi_edu_college_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label5.TabIndex = 10
        Me.subinc_chi_edu_college_label5.Text = "大学"
        '
        'subinc_chi_edu_high_school_label5
        '
        Me.subinc_chi_edu_high_school_label5.AutoSize = True
        Me.subinc_chi_edu_high_school_label5.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label5.Name = "subinc_chi_edu_high_school_label5"
        Me.subinc_chi_edu_high_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label5.TabIndex = 11
        Me.subinc_chi_edu_high_school_label5.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label5
        '
        Me.subinc_chi_edu_mid_school_label5.AutoSize = True
        Me.subinc_chi_edu_mid_school_label5.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label5.Name = "subinc_chi_edu_mid_school_label5"
        Me.subinc_chi_edu_mid_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label5.TabIndex = 12
        Me.subinc_chi_edu_mid_school_label5.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label5
        '
        Me.subinc_chi_edu_ele_school_label5.AutoSize = True
        Me.subinc_chi_edu_ele_school_label5.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label5.Name = "subinc_chi_edu_ele_school_label5"
        Me.subinc_chi_edu_ele_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label5.TabIndex = 13
        Me.subinc_chi_edu_ele_school_label5.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label5
        '
        Me.subinc_chi_edu_kind_school_label5.AutoSize = True
        Me.subinc_chi_edu_kind_school_label5.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label5.Name = "subinc_chi_edu_kind_school_label5"
        Me.subinc_chi_edu_kind_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label5.TabIndex = 14
        Me.subinc_chi_edu_kind_school_label5.Text = "幼稚園"
        '
        'subinc_chi_edu_all_val_panel5
        '
        Me.subinc_chi_edu_all_val_panel5.Controls.Add(Me.subinc_chi_edu_all_vals_label5)
        Me.subinc_chi_edu_all_val_panel5.Controls.Add(Me.subinc_chi_edu_all_val_label5)
        Me.subinc_chi_edu_all_val_panel5.Controls.Add(Me.subinc_chi_edu_all_upval_label5)
        Me.subinc_chi_edu_all_val_panel5.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel5.Name = "subinc_chi_edu_all_val_panel5"
        Me.subinc_chi_edu_all_val_panel5.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel5.TabIndex = 11
        '
        'subinc_chi_edu_all_vals_label5
        '
        Me.subinc_chi_edu_all_vals_label5.AutoSize = True
        Me.subinc_chi_edu_all_vals_label5.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label5.Name = "subinc_chi_edu_all_vals_label5"
        Me.subinc_chi_edu_all_vals_label5.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label5.TabIndex = 0
        Me.subinc_chi_edu_all_vals_label5.Text = "合計金額"
        '
        'subinc_chi_edu_all_val_label5
        '
        Me.subinc_chi_edu_all_val_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label5.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label5.Name = "subinc_chi_edu_all_val_label5"
        Me.subinc_chi_edu_all_val_label5.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label5.TabIndex = 1
        '
        'subinc_chi_edu_all_upval_label5
        '
        Me.subinc_chi_edu_all_upval_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_5BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label5.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label5.Name = "subinc_chi_edu_all_upval_label5"
        Me.subinc_chi_edu_all_upval_label5.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label5.TabIndex = 2
        '
        'subinc_chi_edu6
        '
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_grade_label6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_year_label6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_year_text6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_status_label6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_status_combo6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_fs_age_label6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_age_label6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_fsno_label6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_fsno_text6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_school_val_panel6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_school_type_panel6)
        Me.subinc_chi_edu6.Controls.Add(Me.subinc_chi_edu_all_val_panel6)
        Me.subinc_chi_edu6.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu6.Location = New System.Drawing.Point(6, 678)
        Me.subinc_chi_edu6.Name = "subinc_chi_edu6"
        Me.subinc_chi_edu6.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu6.TabIndex = 7
        '
        'subinc_chi_edu_grade_label6
        '
        Me.subinc_chi_edu_grade_label6.AutoSize = True
        Me.subinc_chi_edu_grade_label6.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label6.Name = "subinc_chi_edu_grade_label6"
        Me.subinc_chi_edu_grade_label6.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label6.TabIndex = 0
        Me.subinc_chi_edu_grade_label6.Text = "年生"
        '
        'subinc_chi_edu_year_label6
        '
        Me.subinc_chi_edu_year_label6.AutoSize = True
        Me.subinc_chi_edu_year_label6.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label6.Name = "subinc_chi_edu_year_label6"
        Me.subinc_chi_edu_year_label6.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label6.TabIndex = 1
        Me.subinc_chi_edu_year_label6.Text = "学年"
        '
        'subinc_chi_edu_year_text6
        '
        Me.subinc_chi_edu_year_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text6.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text6.Name = "subinc_chi_edu_year_text6"
        Me.subinc_chi_edu_year_text6.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text6.TabIndex = 2
        '
        'subinc_chi_edu_status_label6
        '
        Me.subinc_chi_edu_status_label6.AutoSize = True
        Me.subinc_chi_edu_status_label6.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label6.Name = "subinc_chi_edu_status_label6"
        Me.subinc_chi_edu_status_label6.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label6.TabIndex = 3
        Me.subinc_chi_edu_status_label6.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo6
        '
        Me.subinc_chi_edu_status_combo6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo6.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo6.Name = "subinc_chi_edu_status_combo6"
        Me.subinc_chi_edu_status_combo6.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo6.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label6
        '
        Me.subinc_chi_edu_fs_age_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label6.AutoSize = True
        Me.subinc_chi_edu_fs_age_label6.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label6.Name = "subinc_chi_edu_fs_age_label6"
        Me.subinc_chi_edu_fs_age_label6.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label6.TabIndex = 5
        '
        'subinc_chi_edu_age_label6
        '
        Me.subinc_chi_edu_age_label6.AutoSize = True
        Me.subinc_chi_edu_age_label6.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label6.Name = "subinc_chi_edu_age_label6"
        Me.subinc_chi_edu_age_label6.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label6.TabIndex = 6
        Me.subinc_chi_edu_age_label6.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label6
        '
        Me.subinc_chi_edu_fsno_label6.AutoSize = True
        Me.subinc_chi_edu_fsno_label6.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label6.Name = "subinc_chi_edu_fsno_label6"
        Me.subinc_chi_edu_fsno_label6.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label6.TabIndex = 7
        Me.subinc_chi_edu_fsno_label6.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text6
        '
        Me.subinc_chi_edu_fsno_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text6.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text6.Name = "subinc_chi_edu_fsno_text6"
        Me.subinc_chi_edu_fsno_text6.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text6.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel6
        '
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_mid_school_val6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_high_school_val6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_college_school_val6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_kind_school_val6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_colleges_val_label6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_college_val_det_btn6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_college_val_label6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_high_val_det_btn6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_high_val_label6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_mid_val_label6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_ele_val_label6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_kind_val_label6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_school_val_label6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_ele_school_val6)
        Me.subinc_chi_edu_school_val_panel6.Controls.Add(Me.subinc_chi_edu_school_test_val_btn6)
        Me.subinc_chi_edu_school_val_panel6.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel6.Name = "subinc_chi_edu_school_val_panel6"
        Me.subinc_chi_edu_school_val_panel6.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel6.TabIndex = 9
        '
        'subinc_chi_edu_mid_school_val6
        '
        Me.subinc_chi_edu_mid_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val6.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val6.Name = "subinc_chi_edu_mid_school_val6"
        Me.subinc_chi_edu_mid_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val6.TabIndex = 0
        '
        'subinc_chi_edu_high_school_val6
        '
        Me.subinc_chi_edu_high_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val6.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val6.Name = "subinc_chi_edu_high_school_val6"
        Me.subinc_chi_edu_high_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val6.TabIndex = 1
        '
        'subinc_chi_edu_college_school_val6
        '
        Me.subinc_chi_edu_college_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val6.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val6.Name = "subinc_chi_edu_college_school_val6"
        Me.subinc_chi_edu_college_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val6.TabIndex = 2
        '
        'subinc_chi_edu_kind_school_val6
        '
        Me.subinc_chi_edu_kind_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val6.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val6.Name = "subinc_chi_edu_kind_school_val6"
        Me.subinc_chi_edu_kind_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val6.TabIndex = 3
        '
        'subinc_chi_edu_colleges_val_label6
        '
        Me.subinc_chi_edu_colleges_val_label6.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label6.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label6.Name = "subinc_chi_edu_colleges_val_label6"
        Me.subinc_chi_edu_colleges_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label6.TabIndex = 4
        Me.subinc_chi_edu_colleges_val_label6.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn6
        '
        Me.subinc_chi_edu_college_val_det_btn6.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn6.Name = "subinc_chi_edu_college_val_det_btn6"
        Me.subinc_chi_edu_college_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn6.TabIndex = 5
        Me.subinc_chi_edu_college_val_det_btn6.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label6
        '
        Me.subinc_chi_edu_college_val_label6.AutoSize = True
        Me.subinc_chi_edu_college_val_label6.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label6.Name = "subinc_chi_edu_college_val_label6"
        Me.subinc_chi_edu_college_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label6.TabIndex = 6
        Me.subinc_chi_edu_college_val_label6.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn6
        '
        Me.subinc_chi_edu_high_val_det_btn6.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn6.Name = "subinc_chi_edu_high_val_det_btn6"
        Me.subinc_chi_edu_high_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn6.TabIndex = 7
        Me.subinc_chi_edu_high_val_det_btn6.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label6
        '
        Me.subinc_chi_edu_high_val_label6.AutoSize = True
        Me.subinc_chi_edu_high_val_label6.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label6.Name = "subinc_chi_edu_high_val_label6"
        Me.subinc_chi_edu_high_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label6.TabIndex = 8
        Me.subinc_chi_edu_high_val_label6.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn6
        '
        Me.subinc_chi_edu_mid_val_det_btn6.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn6.Name = "subinc_chi_edu_mid_val_det_btn6"
        Me.subinc_chi_edu_mid_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn6.TabIndex = 9
        Me.subinc_chi_edu_mid_val_det_btn6.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label6
        '
        Me.subinc_chi_edu_mid_val_label6.AutoSize = True
        Me.subinc_chi_edu_mid_val_label6.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label6.Name = "subinc_chi_edu_mid_val_label6"
        Me.subinc_chi_edu_mid_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label6.TabIndex = 10
        Me.subinc_chi_edu_mid_val_label6.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn6
        '
        Me.subinc_chi_edu_ele_val_det_btn6.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn6.Name = "subinc_chi_edu_ele_val_det_btn6"
        Me.subinc_chi_edu_ele_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn6.TabIndex = 11
        Me.subinc_chi_edu_ele_val_det_btn6.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label6
        '
        Me.subinc_chi_edu_ele_val_label6.AutoSize = True
        Me.subinc_chi_edu_ele_val_label6.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label6.Name = "subinc_chi_edu_ele_val_label6"
        Me.subinc_chi_edu_ele_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label6.TabIndex = 12
        Me.subinc_chi_edu_ele_val_label6.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn6
        '
        Me.subinc_chi_edu_kind_val_det_btn6.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn6.Name = "subinc_chi_edu_kind_val_det_btn6"
        Me.subinc_chi_edu_kind_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn6.TabIndex = 13
        Me.subinc_chi_edu_kind_val_det_btn6.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label6
        '
        Me.subinc_chi_edu_kind_val_label6.AutoSize = True
        Me.subinc_chi_edu_kind_val_label6.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label6.Name = "subinc_chi_edu_kind_val_label6"
        Me.subinc_chi_edu_kind_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label6.TabIndex = 14
        Me.subinc_chi_edu_kind_val_label6.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label6
        '
        Me.subinc_chi_edu_school_val_label6.AutoSize = True
        Me.subinc_chi_edu_school_val_label6.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label6.Name = "subinc_chi_edu_school_val_label6"
        Me.subinc_chi_edu_school_val_label6.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label6.TabIndex = 15
        Me.subinc_chi_edu_school_val_label6.Text = "教育費"
        '
        'subinc_chi_edu_ele_school_val6
        '
        Me.subinc_chi_edu_ele_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val6.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val6.Name = "subinc_chi_edu_ele_school_val6"
        Me.subinc_chi_edu_ele_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val6.TabIndex = 16
        '
        'subinc_chi_edu_school_test_val_btn6
        '
        Me.subinc_chi_edu_school_test_val_btn6.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn6.Name = "subinc_chi_edu_school_test_val_btn6"
        Me.subinc_chi_edu_school_test_val_btn6.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn6.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn6.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn6.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel6
        '
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_ele_school_mno6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_kind_school_mno6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_school_type_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_college_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_high_school_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_mid_school_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_ele_school_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_kind_school_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_area_mno6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_area_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_study_mno6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_colleges_label6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_college_mno6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_high_school_mno6)
        Me.subinc_chi_edu_school_type_panel6.Controls.Add(Me.subinc_chi_edu_mid_school_mno6)
        Me.subinc_chi_edu_school_type_panel6.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel6.Name = "subinc_chi_edu_school_type_panel6"
        Me.subinc_chi_edu_school_type_panel6.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel6.TabIndex = 10
        '
        'subinc_chi_edu_ele_school_mno6
        '
        Me.subinc_chi_edu_ele_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_6BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno6.DataSource = Me.Schoolmstsi52BindingSource
        Me.subinc_chi_edu_ele_school_mno6.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno6.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno6.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno6.Name = "subinc_chi_edu_ele_school_mno6"
        Me.subinc_chi_edu_ele_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno6.TabIndex = 0
        Me.subinc_chi_edu_ele_school_mno6.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno6
        '
        Me.subinc_chi_edu_kind_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_6BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno6.DataSource = Me.Schoolmstsi53BindingSource
        Me.subinc_chi_edu_kind_school_mno6.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno6.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno6.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno6.Name = "subinc_chi_edu_kind_school_mno6"
        Me.subinc_chi_edu_kind_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno6.TabIndex = 1
        Me.subinc_chi_edu_kind_school_mno6.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label6
        '
        Me.subinc_chi_edu_school_type_label6.AutoSize = True
        Me.subinc_chi_edu_school_type_label6.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label6.Name = "subinc_chi_edu_school_type_label6"
        Me.subinc_chi_edu_school_type_label6.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label6.TabIndex = 2
        Me.subinc_chi_edu_school_type_label6.Text = "学校種別"
        '
        'subinc_chi_edu_college_label6
        '
        Me.subinc_chi_edu_college_label6.AutoSize = True
        Me.subinc_chi_edu_college_label6.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label6.Name = "subinc_chi_edu_college_label6"
        Me.subinc_chi_edu_college_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label6.TabIndex = 3
        Me.subinc_chi_edu_college_label6.Text = "大学"
        '
        'subinc_chi_edu_high_school_label6
        '
        Me.subinc_chi_edu_high_school_label6.AutoSize = True
        Me.subinc_chi_edu_high_school_label6.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label6.Name = "subinc_chi_edu_high_school_label6"
        Me.subinc_chi_edu_high_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label6.TabIndex = 4
        Me.subinc_chi_edu_high_school_label6.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label6
        '
        Me.subinc_chi_edu_mid_school_label6.AutoSize = True
        Me.subinc_chi_edu_mid_school_label6.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label6.Name = "subinc_chi_edu_mid_school_label6"
        Me.subinc_chi_edu_mid_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label6.TabIndex = 5
        Me.subinc_chi_edu_mid_school_label6.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label6
        '
        Me.subinc_chi_edu_ele_school_label6.AutoSize = True
        Me.subinc_chi_edu_ele_school_label6.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label6.Name = "subinc_chi_edu_ele_school_label6"
        Me.subinc_chi_edu_ele_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label6.TabIndex = 6
        Me.subinc_chi_edu_ele_school_label6.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label6
        '
        Me.subinc_chi_edu_kind_school_label6.AutoSize = True
        Me.subinc_chi_edu_kind_school_label6.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label6.Name = "subinc_chi_edu_kind_school_label6"
        Me.subinc_chi_edu_kind_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label6.TabIndex = 7
        Me.subinc_chi_edu_kind_school_label6.Text = "幼稚園"
        '
        'subinc_chi_edu_area_mno6
        '
        Me.subinc_chi_edu_area_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_6BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno6.DataSource = Me.Areamst54BindingSource
        Me.subinc_chi_edu_area_mno6.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno6.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno6.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno6.Name = "subinc_chi_edu_area_mno6"
        Me.subinc_chi_edu_area_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno6.TabIndex = 8
        Me.subinc_chi_edu_area_mno6.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label6
        '
        Me.subinc_chi_edu_area_label6.AutoSize = True
        Me.subinc_chi_edu_area_label6.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label6.Name = "subinc_chi_edu_area_label6"
        Me.subinc_chi_edu_area_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label6.TabIndex = 9
        Me.subinc_chi_edu_area_label6.Text = "住まい"
        '
        'subinc_chi_edu_study_mno6
        '
        Me.subinc_chi_edu_study_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_6BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno6.DataSource = Me.Studymst54BindingSource
        Me.subinc_chi_edu_study_mno6.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno6.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno6.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno6.Name = "subinc_chi_edu_study_mno6"
        Me.subinc_chi_edu_study_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno6.TabIndex = 10
        Me.subinc_chi_edu_study_mno6.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label6
        '
        Me.subinc_chi_edu_colleges_label6.AutoSize = True
        Me.subinc_chi_edu_colleges_label6.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label6.Name = "subinc_chi_edu_colleges_label6"
        Me.subinc_chi_edu_colleges_label6.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label6.TabIndex = 11
        Me.subinc_chi_edu_colleges_label6.Text = "学部"
        '
        'subinc_chi_edu_college_mno6
        '
        Me.subinc_chi_edu_college_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_6BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno6.DataSource = Me.Collengemst55BindingSource
        Me.subinc_chi_edu_college_mno6.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno6.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno6.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno6.Name = "subinc_chi_edu_college_mno6"
        Me.subinc_chi_edu_college_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno6.TabIndex = 12
        Me.subinc_chi_edu_college_mno6.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno6
        '
        Me.subinc_chi_edu_high_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_6BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno6.DataSource = Me.Schoolmstsi5BindingSource
        Me.subinc_chi_edu_high_school_mno6.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno6.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno6.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno6.Name = "subinc_chi_edu_high_school_mno6"
        Me.subinc_chi_edu_high_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno6.TabIndex = 13
        Me.subinc_chi_edu_high_school_mno6.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno6
        '
        Me.subinc_chi_edu_mid_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_6BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno6.DataSource = Me.Schoolmstsi51BindingSource
        Me.subinc_chi_edu_mid_school_mno6.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno6.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno6.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno6.Name = "subinc_chi_edu_mid_school_mno6"
        Me.subinc_chi_edu_mid_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno6.TabIndex = 14
        Me.subinc_chi_edu_mid_school_mno6.ValueMember = "school_name"
        '
        'subinc_chi_edu_all_val_panel6
        '
        Me.subinc_chi_edu_all_val_panel6.Controls.Add(Me.subinc_chi_edu_all_vals_label6)
        Me.subinc_chi_edu_all_val_panel6.Controls.Add(Me.subinc_chi_edu_all_val_label6)
        Me.subinc_chi_edu_all_val_panel6.Controls.Add(Me.subinc_chi_edu_all_upval_label6)
        Me.subinc_chi_edu_all_val_panel6.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel6.Name = "subinc_chi_edu_all_val_panel6"
        Me.subinc_chi_edu_all_val_panel6.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel6.TabIndex = 11
        '
        'subinc_chi_edu_all_vals_label6
        '
        Me.subinc_chi_edu_all_vals_label6.AutoSize = True
        Me.subinc_chi_edu_all_vals_label6.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label6.Name = "subinc_chi_edu_all_vals_label6"
        Me.subinc_chi_edu_all_vals_label6.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label6.TabIndex = 0
        Me.subinc_chi_edu_all_vals_label6.Text = "合計金額"
        '
        'subinc_chi_edu_all_val_label6
        '
        Me.subinc_chi_edu_all_val_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label6.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label6.Name = "subinc_chi_edu_all_val_label6"
        Me.subinc_chi_edu_all_val_label6.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label6.TabIndex = 1
        '
        'subinc_chi_edu_all_upval_label6
        '
        Me.subinc_chi_edu_all_upval_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_6BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label6.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label6.Name = "subinc_chi_edu_all_upval_label6"
        Me.subinc_chi_edu_all_upval_label6.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label6.TabIndex = 2
        '
        'subinc_chi_edu7
        '
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_grade_label7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_year_label7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_year_text7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_status_label7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_status_combo7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_fs_age_label7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_age_label7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_fsno_label7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_fsno_text7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_school_val_panel7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_school_type_panel7)
        Me.subinc_chi_edu7.Controls.Add(Me.subinc_chi_edu_all_val_panel7)
        Me.subinc_chi_edu7.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu7.Location = New System.Drawing.Point(6, 806)
        Me.subinc_chi_edu7.Name = "subinc_chi_edu7"
        Me.subinc_chi_edu7.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu7.TabIndex = 8
        '
        'subinc_chi_edu_grade_label7
        '
        Me.subinc_chi_edu_grade_label7.AutoSize = True
        Me.subinc_chi_edu_grade_label7.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label7.Name = "subinc_chi_edu_grade_label7"
        Me.subinc_chi_edu_grade_label7.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label7.TabIndex = 0
        Me.subinc_chi_edu_grade_label7.Text = "年生"
        '
        'subinc_chi_edu_year_label7
        '
        Me.subinc_chi_edu_year_label7.AutoSize = True
        Me.subinc_chi_edu_year_label7.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label7.Name = "subinc_chi_edu_year_label7"
        Me.subinc_chi_edu_year_label7.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label7.TabIndex = 1
        Me.subinc_chi_edu_year_label7.Text = "学年"
        '
        'subinc_chi_edu_year_text7
        '
        Me.subinc_chi_edu_year_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text7.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text7.Name = "subinc_chi_edu_year_text7"
        Me.subinc_chi_edu_year_text7.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text7.TabIndex = 2
        '
        'subinc_chi_edu_status_label7
        '
        Me.subinc_chi_edu_status_label7.AutoSize = True
        Me.subinc_chi_edu_status_label7.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label7.Name = "subinc_chi_edu_status_label7"
        Me.subinc_chi_edu_status_label7.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label7.TabIndex = 3
        Me.subinc_chi_edu_status_label7.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo7
        '
        Me.subinc_chi_edu_status_combo7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo7.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo7.Name = "subinc_chi_edu_status_combo7"
        Me.subinc_chi_edu_status_combo7.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo7.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label7
        '
        Me.subinc_chi_edu_fs_age_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label7.AutoSize = True
        Me.subinc_chi_edu_fs_age_label7.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label7.Name = "subinc_chi_edu_fs_age_label7"
        Me.subinc_chi_edu_fs_age_label7.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label7.TabIndex = 5
        '
        'subinc_chi_edu_age_label7
        '
        Me.subinc_chi_edu_age_label7.AutoSize = True
        Me.subinc_chi_edu_age_label7.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label7.Name = "subinc_chi_edu_age_label7"
        Me.subinc_chi_edu_age_label7.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label7.TabIndex = 6
        Me.subinc_chi_edu_age_label7.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label7
        '
        Me.subinc_chi_edu_fsno_label7.AutoSize = True
        Me.subinc_chi_edu_fsno_label7.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label7.Name = "subinc_chi_edu_fsno_label7"
        Me.subinc_chi_edu_fsno_label7.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label7.TabIndex = 7
        Me.subinc_chi_edu_fsno_label7.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text7
        '
        Me.subinc_chi_edu_fsno_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text7.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text7.Name = "subinc_chi_edu_fsno_text7"
        Me.subinc_chi_edu_fsno_text7.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text7.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel7
        '
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_ele_school_val7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_mid_school_val7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_high_school_val7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_college_school_val7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_kind_school_val7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_colleges_val_label7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_college_val_det_btn7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_college_val_label7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_high_val_det_btn7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_high_val_label7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_mid_val_label7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_ele_val_label7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_kind_val_label7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_school_val_label7)
        Me.subinc_chi_edu_school_val_panel7.Controls.Add(Me.subinc_chi_edu_school_test_val_btn7)
        Me.subinc_chi_edu_school_val_panel7.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel7.Name = "subinc_chi_edu_school_val_panel7"
        Me.subinc_chi_edu_school_val_panel7.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel7.TabIndex = 9
        '
        'subinc_chi_edu_ele_school_val7
        '
        Me.subinc_chi_edu_ele_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val7.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val7.Name = "subinc_chi_edu_ele_school_val7"
        Me.subinc_chi_edu_ele_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val7.TabIndex = 0
        '
        'subinc_chi_edu_mid_school_val7
        '
        Me.subinc_chi_edu_mid_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val7.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val7.Name = "subinc_chi_edu_mid_school_val7"
        Me.subinc_chi_edu_mid_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val7.TabIndex = 1
        '
        'subinc_chi_edu_high_school_val7
        '
        Me.subinc_chi_edu_high_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val7.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val7.Name = "subinc_chi_edu_high_school_val7"
        Me.subinc_chi_edu_high_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val7.TabIndex = 2
        '
        'subinc_chi_edu_college_school_val7
        '
        Me.subinc_chi_edu_college_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val7.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val7.Name = "subinc_chi_edu_college_school_val7"
        Me.subinc_chi_edu_college_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val7.TabIndex = 3
        '
        'subinc_chi_edu_kind_school_val7
        '
        Me.subinc_chi_edu_kind_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val7.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val7.Name = "subinc_chi_edu_kind_school_val7"
        Me.subinc_chi_edu_kind_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val7.TabIndex = 4
        '
        'subinc_chi_edu_colleges_val_label7
        '
        Me.subinc_chi_edu_colleges_val_label7.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label7.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label7.Name = "subinc_chi_edu_colleges_val_label7"
        Me.subinc_chi_edu_colleges_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label7.TabIndex = 5
        Me.subinc_chi_edu_colleges_val_label7.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn7
        '
        Me.subinc_chi_edu_college_val_det_btn7.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn7.Name = "subinc_chi_edu_college_val_det_btn7"
        Me.subinc_chi_edu_college_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn7.TabIndex = 6
        Me.subinc_chi_edu_college_val_det_btn7.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label7
        '
        Me.subinc_chi_edu_college_val_label7.AutoSize = True
        Me.subinc_chi_edu_college_val_label7.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label7.Name = "subinc_chi_edu_college_val_label7"
        Me.subinc_chi_edu_college_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label7.TabIndex = 7
        Me.subinc_chi_edu_college_val_label7.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn7
        '
        Me.subinc_chi_edu_high_val_det_btn7.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn7.Name = "subinc_chi_edu_high_val_det_btn7"
        Me.subinc_chi_edu_high_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn7.TabIndex = 8
        Me.subinc_chi_edu_high_val_det_btn7.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label7
        '
        Me.subinc_chi_edu_high_val_label7.AutoSize = True
        Me.subinc_chi_edu_high_val_label7.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label7.Name = "subinc_chi_edu_high_val_label7"
        Me.subinc_chi_edu_high_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label7.TabIndex = 9
        Me.subinc_chi_edu_high_val_label7.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn7
        '
        Me.subinc_chi_edu_mid_val_det_btn7.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn7.Name = "subinc_chi_edu_mid_val_det_btn7"
        Me.subinc_chi_edu_mid_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn7.TabIndex = 10
        Me.subinc_chi_edu_mid_val_det_btn7.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label7
        '
        Me.subinc_chi_edu_mid_val_label7.AutoSize = True
        Me.subinc_chi_edu_mid_val_label7.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label7.Name = "subinc_chi_edu_mid_val_label7"
        Me.subinc_chi_edu_mid_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label7.TabIndex = 11
        Me.subinc_chi_edu_mid_val_label7.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn7
        '
        Me.subinc_chi_edu_ele_val_det_btn7.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn7.Name = "subinc_chi_edu_ele_val_det_btn7"
        Me.subinc_chi_edu_ele_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn7.TabIndex = 12
        Me.subinc_chi_edu_ele_val_det_btn7.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label7
        '
        Me.subinc_chi_edu_ele_val_label7.AutoSize = True
        Me.subinc_chi_edu_ele_val_label7.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label7.Name = "subinc_chi_edu_ele_val_label7"
        Me.subinc_chi_edu_ele_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label7.TabIndex = 13
        Me.subinc_chi_edu_ele_val_label7.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn7
        '
        Me.subinc_chi_edu_kind_val_det_btn7.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn7.Name = "subinc_chi_edu_kind_val_det_btn7"
        Me.subinc_chi_edu_kind_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn7.TabIndex = 14
        Me.subinc_chi_edu_kind_val_det_btn7.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label7
        '
        Me.subinc_chi_edu_kind_val_label7.AutoSize = True
        Me.subinc_chi_edu_kind_val_label7.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label7.Name = "subinc_chi_edu_kind_val_label7"
        Me.subinc_chi_edu_kind_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label7.TabIndex = 15
        Me.subinc_chi_edu_kind_val_label7.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label7
        '
        Me.subinc_chi_edu_school_val_label7.AutoSize = True
        Me.subinc_chi_edu_school_val_label7.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label7.Name = "subinc_chi_edu_school_val_label7"
        Me.subinc_chi_edu_school_val_label7.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label7.TabIndex = 16
        Me.subinc_chi_edu_school_val_label7.Text = "教育費"
        '
        'subinc_chi_edu_school_test_val_btn7
        '
        Me.subinc_chi_edu_school_test_val_btn7.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn7.Name = "subinc_chi_edu_school_test_val_btn7"
        Me.subinc_chi_edu_school_test_val_btn7.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn7.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn7.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn7.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel7
        '
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_area_mno7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_area_label7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_study_mno7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_colleges_label7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_college_mno7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_high_school_mno7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_mid_school_mno7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_ele_school_mno7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_kind_school_mno7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_school_type_label7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_college_label7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_high_school_label7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_mid_school_label7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_ele_school_label7)
        Me.subinc_chi_edu_school_type_panel7.Controls.Add(Me.subinc_chi_edu_kind_school_label7)
        Me.subinc_chi_edu_school_type_panel7.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel7.Name = "subinc_chi_edu_school_type_panel7"
        Me.subinc_chi_edu_school_type_panel7.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel7.TabIndex = 10
        '
        'subinc_chi_edu_area_mno7
        '
        Me.subinc_chi_edu_area_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_7BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno7.DataSource = Me.Areamst64BindingSource
        Me.subinc_chi_edu_area_mno7.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno7.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno7.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno7.Name = "subinc_chi_edu_area_mno7"
        Me.subinc_chi_edu_area_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno7.TabIndex = 0
        Me.subinc_chi_edu_area_mno7.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label7
        '
        Me.subinc_chi_edu_area_label7.AutoSize = True
        Me.subinc_chi_edu_area_label7.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label7.Name = "subinc_chi_edu_area_label7"
        Me.subinc_chi_edu_area_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label7.TabIndex = 1
        Me.subinc_chi_edu_area_label7.Text = "住まい"
        '
        'subinc_chi_edu_study_mno7
        '
        Me.subinc_chi_edu_study_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_7BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno7.DataSource = Me.Studymst64BindingSource
        Me.subinc_chi_edu_study_mno7.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno7.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno7.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno7.Name = "subinc_chi_edu_study_mno7"
        Me.subinc_chi_edu_study_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno7.TabIndex = 2
        Me.subinc_chi_edu_study_mno7.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label7
        '
        Me.subinc_chi_edu_colleges_label7.AutoSize = True
        Me.subinc_chi_edu_colleges_label7.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label7.Name = "subinc_chi_edu_colleges_label7"
        Me.subinc_chi_edu_colleges_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label7.TabIndex = 3
        Me.subinc_chi_edu_colleges_label7.Text = "学部"
        '
        'subinc_chi_edu_college_mno7
        '
        Me.subinc_chi_edu_college_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_7BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno7.DataSource = Me.Collengemst64BindingSource
        Me.subinc_chi_edu_college_mno7.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno7.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno7.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno7.Name = "subinc_chi_edu_college_mno7"
        Me.subinc_chi_edu_college_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno7.TabIndex = 4
        Me.subinc_chi_edu_college_mno7.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno7
        '
        Me.subinc_chi_edu_high_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_7BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno7.DataSource = Me.Schoolmstsi6BindingSource
        Me.subinc_chi_edu_high_school_mno7.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno7.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno7.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno7.Name = "subinc_chi_edu_high_school_mno7"
        Me.subinc_chi_edu_high_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno7.TabIndex = 5
        Me.subinc_chi_edu_high_school_mno7.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno7
        '
        Me.subinc_chi_edu_mid_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_7BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno7.DataSource = Me.Schoolmstsi61BindingSource
        Me.subinc_chi_edu_mid_school_mno7.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno7.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno7.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno7.Name = "subinc_chi_edu_mid_school_mno7"
        Me.subinc_chi_edu_mid_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno7.TabIndex = 6
        Me.subinc_chi_edu_mid_school_mno7.ValueMember = "school_name"
        '
        'subinc_chi_edu_ele_school_mno7
        '
        Me.subinc_chi_edu_ele_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_7BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno7.DataSource = Me.Schoolmstsi62BindingSource
        Me.subinc_chi_edu_ele_school_mno7.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno7.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno7.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno7.Name = "subinc_chi_edu_ele_school_mno7"
        Me.subinc_chi_edu_ele_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno7.TabIndex = 7
        Me.subinc_chi_edu_ele_school_mno7.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno7
        '
        Me.subinc_chi_edu_kind_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_7BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno7.DataSource = Me.Schoolmstsi63BindingSource
        Me.subinc_chi_edu_kind_school_mno7.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno7.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno7.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno7.Name = "subinc_chi_edu_kind_school_mno7"
        Me.subinc_chi_edu_kind_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno7.TabIndex = 8
        Me.subinc_chi_edu_kind_school_mno7.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label7
        '
        Me.subinc_chi_edu_school_type_label7.AutoSize = True
        Me.subinc_chi_edu_school_type_label7.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label7.Name = "subinc_chi_edu_school_type_label7"
        Me.subinc_chi_edu_school_type_label7.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label7.TabIndex = 9
        Me.subinc_chi_edu_school_type_label7.Text = "学校種別"
        '
        'subinc_chi_edu_college_label7
        '
        Me.subinc_chi_edu_college_label7.AutoSize = True
        Me.subinc_chi_edu_college_label7.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label7.Name = "subinc_chi_edu_college_label7"
        Me.subinc_chi_edu_college_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label7.TabIndex = 10
        Me.subinc_chi_edu_college_label7.Text = "大学"
        '
        'subinc_chi_edu_high_school_label7
        '
        Me.subinc_chi_edu_high_school_label7.AutoSize = True
        Me.subinc_chi_edu_high_school_label7.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label7.Name = "subinc_chi_edu_high_school_label7"
        Me.subinc_chi_edu_high_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label7.TabIndex = 11
        Me.subinc_chi_edu_high_school_label7.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label7
        '
        Me.subinc_chi_edu_mid_school_label7.AutoSize = True
        Me.subinc_chi_edu_mid_school_label7.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label7.Name = "subinc_chi_edu_mid_school_label7"
        Me.subinc_chi_edu_mid_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label7.TabIndex = 12
        Me.subinc_chi_edu_mid_school_label7.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label7
        '
        Me.subinc_chi_edu_ele_school_label7.AutoSize = True
        Me.subinc_chi_edu_ele_school_label7.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label7.Name = "subinc_chi_edu_ele_school_label7"
        Me.subinc_chi_edu_ele_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label7.TabIndex = 13
        Me.subinc_chi_edu_ele_school_label7.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label7
        '
        Me.subinc_chi_edu_kind_school_label7.AutoSize = True
        Me.subinc_chi_edu_kind_school_label7.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label7.Name = "subinc_chi_edu_kind_school_label7"
        Me.subinc_chi_edu_kind_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label7.TabIndex = 14
        Me.subinc_chi_edu_kind_school_label7.Text = "幼稚園"
        '
        'subinc_chi_edu_all_val_panel7
        '
        Me.subinc_chi_edu_all_val_panel7.Controls.Add(Me.subinc_chi_edu_all_val_label7)
        Me.subinc_chi_edu_all_val_panel7.Controls.Add(Me.subinc_chi_edu_all_upval_label7)
        Me.subinc_chi_edu_all_val_panel7.Controls.Add(Me.subinc_chi_edu_all_vals_label7)
        Me.subinc_chi_edu_all_val_panel7.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel7.Name = "subinc_chi_edu_all_val_panel7"
        Me.subinc_chi_edu_all_val_panel7.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel7.TabIndex = 11
        '
        'subinc_chi_edu_all_val_label7
        '
        Me.subinc_chi_edu_all_val_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label7.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label7.Name = "subinc_chi_edu_all_val_label7"
        Me.subinc_chi_edu_all_val_label7.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label7.TabIndex = 0
        '
        'subinc_chi_edu_all_upval_label7
        '
        Me.subinc_chi_edu_all_upval_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_7BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label7.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label7.Name = "subinc_chi_edu_all_upval_label7"
        Me.subinc_chi_edu_all_upval_label7.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label7.TabIndex = 1
        '
        'subinc_chi_edu_all_vals_label7
        '
        Me.subinc_chi_edu_all_vals_label7.AutoSize = True
        Me.subinc_chi_edu_all_vals_label7.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label7.Name = "subinc_chi_edu_all_vals_label7"
        Me.subinc_chi_edu_all_vals_label7.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label7.TabIndex = 2
        Me.subinc_chi_edu_all_vals_label7.Text = "合計金額"
        '
        'subinc_chi_edu8
        '
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_grade_label8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_year_label8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_year_text8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_status_label8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_status_combo8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_fs_age_label8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_age_label8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_fsno_label8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_fsno_text8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_school_val_panel8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_school_type_panel8)
        Me.subinc_chi_edu8.Controls.Add(Me.subinc_chi_edu_all_val_panel8)
        Me.subinc_chi_edu8.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_chi_edu8.Location = New System.Drawing.Point(6, 934)
        Me.subinc_chi_edu8.Name = "subinc_chi_edu8"
        Me.subinc_chi_edu8.Size = New System.Drawing.Size(951, 124)
        Me.subinc_chi_edu8.TabIndex = 9
        '
        'subinc_chi_edu_grade_label8
        '
        Me.subinc_chi_edu_grade_label8.AutoSize = True
        Me.subinc_chi_edu_grade_label8.Location = New System.Drawing.Point(413, 8)
        Me.subinc_chi_edu_grade_label8.Name = "subinc_chi_edu_grade_label8"
        Me.subinc_chi_edu_grade_label8.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_grade_label8.TabIndex = 0
        Me.subinc_chi_edu_grade_label8.Text = "年生"
        '
        'subinc_chi_edu_year_label8
        '
        Me.subinc_chi_edu_year_label8.AutoSize = True
        Me.subinc_chi_edu_year_label8.Location = New System.Drawing.Point(351, 8)
        Me.subinc_chi_edu_year_label8.Name = "subinc_chi_edu_year_label8"
        Me.subinc_chi_edu_year_label8.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_year_label8.TabIndex = 1
        Me.subinc_chi_edu_year_label8.Text = "学年"
        '
        'subinc_chi_edu_year_text8
        '
        Me.subinc_chi_edu_year_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "sch_status_grade", True))
        Me.subinc_chi_edu_year_text8.Location = New System.Drawing.Point(387, 8)
        Me.subinc_chi_edu_year_text8.Name = "subinc_chi_edu_year_text8"
        Me.subinc_chi_edu_year_text8.Size = New System.Drawing.Size(20, 12)
        Me.subinc_chi_edu_year_text8.TabIndex = 2
        '
        'subinc_chi_edu_status_label8
        '
        Me.subinc_chi_edu_status_label8.AutoSize = True
        Me.subinc_chi_edu_status_label8.Location = New System.Drawing.Point(229, 8)
        Me.subinc_chi_edu_status_label8.Name = "subinc_chi_edu_status_label8"
        Me.subinc_chi_edu_status_label8.Size = New System.Drawing.Size(50, 12)
        Me.subinc_chi_edu_status_label8.TabIndex = 3
        Me.subinc_chi_edu_status_label8.Text = "就学状況"
        '
        'subinc_chi_edu_status_combo8
        '
        Me.subinc_chi_edu_status_combo8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "sch_status_mno", True))
        Me.subinc_chi_edu_status_combo8.Location = New System.Drawing.Point(285, 8)
        Me.subinc_chi_edu_status_combo8.Name = "subinc_chi_edu_status_combo8"
        Me.subinc_chi_edu_status_combo8.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_status_combo8.TabIndex = 4
        '
        'subinc_chi_edu_fs_age_label8
        '
        Me.subinc_chi_edu_fs_age_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "age", True))
        Me.subinc_chi_edu_fs_age_label8.AutoSize = True
        Me.subinc_chi_edu_fs_age_label8.Location = New System.Drawing.Point(183, 8)
        Me.subinc_chi_edu_fs_age_label8.Name = "subinc_chi_edu_fs_age_label8"
        Me.subinc_chi_edu_fs_age_label8.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fs_age_label8.TabIndex = 5
        '
        'subinc_chi_edu_age_label8
        '
        Me.subinc_chi_edu_age_label8.AutoSize = True
        Me.subinc_chi_edu_age_label8.Location = New System.Drawing.Point(147, 8)
        Me.subinc_chi_edu_age_label8.Name = "subinc_chi_edu_age_label8"
        Me.subinc_chi_edu_age_label8.Size = New System.Drawing.Size(30, 12)
        Me.subinc_chi_edu_age_label8.TabIndex = 6
        Me.subinc_chi_edu_age_label8.Text = "年齢"
        '
        'subinc_chi_edu_fsno_label8
        '
        Me.subinc_chi_edu_fsno_label8.AutoSize = True
        Me.subinc_chi_edu_fsno_label8.Location = New System.Drawing.Point(5, 8)
        Me.subinc_chi_edu_fsno_label8.Name = "subinc_chi_edu_fsno_label8"
        Me.subinc_chi_edu_fsno_label8.Size = New System.Drawing.Size(40, 12)
        Me.subinc_chi_edu_fsno_label8.TabIndex = 7
        Me.subinc_chi_edu_fsno_label8.Text = "お子様"
        '
        'subinc_chi_edu_fsno_text8
        '
        Me.subinc_chi_edu_fsno_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "child_edu_fs_no", True))
        Me.subinc_chi_edu_fsno_text8.Location = New System.Drawing.Point(51, 8)
        Me.subinc_chi_edu_fsno_text8.Name = "subinc_chi_edu_fsno_text8"
        Me.subinc_chi_edu_fsno_text8.Size = New System.Drawing.Size(90, 12)
        Me.subinc_chi_edu_fsno_text8.TabIndex = 8
        '
        'subinc_chi_edu_school_val_panel8
        '
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_ele_school_val8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_mid_school_val8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_high_school_val8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_college_school_val8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_kind_school_val8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_colleges_val_label8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_college_val_det_btn8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_college_val_label8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_high_val_det_btn8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_high_val_label8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_mid_val_det_btn8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_mid_val_label8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_ele_val_det_btn8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_ele_val_label8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_kind_val_det_btn8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_kind_val_label8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_school_val_label8)
        Me.subinc_chi_edu_school_val_panel8.Controls.Add(Me.subinc_chi_edu_school_test_val_btn8)
        Me.subinc_chi_edu_school_val_panel8.Location = New System.Drawing.Point(3, 74)
        Me.subinc_chi_edu_school_val_panel8.Name = "subinc_chi_edu_school_val_panel8"
        Me.subinc_chi_edu_school_val_panel8.Size = New System.Drawing.Size(845, 46)
        Me.subinc_chi_edu_school_val_panel8.TabIndex = 9
        '
        'subinc_chi_edu_ele_school_val8
        '
        Me.subinc_chi_edu_ele_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "ele_school_val", True))
        Me.subinc_chi_edu_ele_school_val8.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_val8.Name = "subinc_chi_edu_ele_school_val8"
        Me.subinc_chi_edu_ele_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_ele_school_val8.TabIndex = 0
        '
        'subinc_chi_edu_mid_school_val8
        '
        Me.subinc_chi_edu_mid_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "mid_school_val", True))
        Me.subinc_chi_edu_mid_school_val8.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_val8.Name = "subinc_chi_edu_mid_school_val8"
        Me.subinc_chi_edu_mid_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_mid_school_val8.TabIndex = 1
        '
        'subinc_chi_edu_high_school_val8
        '
        Me.subinc_chi_edu_high_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "high_school_val", True))
        Me.subinc_chi_edu_high_school_val8.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_val8.Name = "subinc_chi_edu_high_school_val8"
        Me.subinc_chi_edu_high_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_high_school_val8.TabIndex = 2
        '
        'subinc_chi_edu_college_school_val8
        '
        Me.subinc_chi_edu_college_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "univ_school_val", True))
        Me.subinc_chi_edu_college_school_val8.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_school_val8.Name = "subinc_chi_edu_college_school_val8"
        Me.subinc_chi_edu_college_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_college_school_val8.TabIndex = 3
        '
        'subinc_chi_edu_kind_school_val8
        '
        Me.subinc_chi_edu_kind_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "kind_school_val", True))
        Me.subinc_chi_edu_kind_school_val8.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_val8.Name = "subinc_chi_edu_kind_school_val8"
        Me.subinc_chi_edu_kind_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subinc_chi_edu_kind_school_val8.TabIndex = 4
        '
        'subinc_chi_edu_colleges_val_label8
        '
        Me.subinc_chi_edu_colleges_val_label8.AutoSize = True
        Me.subinc_chi_edu_colleges_val_label8.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_val_label8.Name = "subinc_chi_edu_colleges_val_label8"
        Me.subinc_chi_edu_colleges_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_val_label8.TabIndex = 5
        Me.subinc_chi_edu_colleges_val_label8.Text = "大学等"
        '
        'subinc_chi_edu_college_val_det_btn8
        '
        Me.subinc_chi_edu_college_val_det_btn8.Location = New System.Drawing.Point(570, 18)
        Me.subinc_chi_edu_college_val_det_btn8.Name = "subinc_chi_edu_college_val_det_btn8"
        Me.subinc_chi_edu_college_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_college_val_det_btn8.TabIndex = 6
        Me.subinc_chi_edu_college_val_det_btn8.Text = "詳細"
        Me.subinc_chi_edu_college_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_college_val_label8
        '
        Me.subinc_chi_edu_college_val_label8.AutoSize = True
        Me.subinc_chi_edu_college_val_label8.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_val_label8.Name = "subinc_chi_edu_college_val_label8"
        Me.subinc_chi_edu_college_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_val_label8.TabIndex = 7
        Me.subinc_chi_edu_college_val_label8.Text = "大学"
        '
        'subinc_chi_edu_high_val_det_btn8
        '
        Me.subinc_chi_edu_high_val_det_btn8.Location = New System.Drawing.Point(460, 18)
        Me.subinc_chi_edu_high_val_det_btn8.Name = "subinc_chi_edu_high_val_det_btn8"
        Me.subinc_chi_edu_high_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_high_val_det_btn8.TabIndex = 8
        Me.subinc_chi_edu_high_val_det_btn8.Text = "詳細"
        Me.subinc_chi_edu_high_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_high_val_label8
        '
        Me.subinc_chi_edu_high_val_label8.AutoSize = True
        Me.subinc_chi_edu_high_val_label8.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_val_label8.Name = "subinc_chi_edu_high_val_label8"
        Me.subinc_chi_edu_high_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_val_label8.TabIndex = 9
        Me.subinc_chi_edu_high_val_label8.Text = "高校"
        '
        'subinc_chi_edu_mid_val_det_btn8
        '
        Me.subinc_chi_edu_mid_val_det_btn8.Location = New System.Drawing.Point(350, 18)
        Me.subinc_chi_edu_mid_val_det_btn8.Name = "subinc_chi_edu_mid_val_det_btn8"
        Me.subinc_chi_edu_mid_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_mid_val_det_btn8.TabIndex = 10
        Me.subinc_chi_edu_mid_val_det_btn8.Text = "詳細"
        Me.subinc_chi_edu_mid_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_mid_val_label8
        '
        Me.subinc_chi_edu_mid_val_label8.AutoSize = True
        Me.subinc_chi_edu_mid_val_label8.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_val_label8.Name = "subinc_chi_edu_mid_val_label8"
        Me.subinc_chi_edu_mid_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_val_label8.TabIndex = 11
        Me.subinc_chi_edu_mid_val_label8.Text = "中学校"
        '
        'subinc_chi_edu_ele_val_det_btn8
        '
        Me.subinc_chi_edu_ele_val_det_btn8.Location = New System.Drawing.Point(240, 18)
        Me.subinc_chi_edu_ele_val_det_btn8.Name = "subinc_chi_edu_ele_val_det_btn8"
        Me.subinc_chi_edu_ele_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_ele_val_det_btn8.TabIndex = 12
        Me.subinc_chi_edu_ele_val_det_btn8.Text = "詳細"
        Me.subinc_chi_edu_ele_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_ele_val_label8
        '
        Me.subinc_chi_edu_ele_val_label8.AutoSize = True
        Me.subinc_chi_edu_ele_val_label8.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_val_label8.Name = "subinc_chi_edu_ele_val_label8"
        Me.subinc_chi_edu_ele_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_val_label8.TabIndex = 13
        Me.subinc_chi_edu_ele_val_label8.Text = "小学校"
        '
        'subinc_chi_edu_kind_val_det_btn8
        '
        Me.subinc_chi_edu_kind_val_det_btn8.Location = New System.Drawing.Point(130, 18)
        Me.subinc_chi_edu_kind_val_det_btn8.Name = "subinc_chi_edu_kind_val_det_btn8"
        Me.subinc_chi_edu_kind_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subinc_chi_edu_kind_val_det_btn8.TabIndex = 14
        Me.subinc_chi_edu_kind_val_det_btn8.Text = "詳細"
        Me.subinc_chi_edu_kind_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_kind_val_label8
        '
        Me.subinc_chi_edu_kind_val_label8.AutoSize = True
        Me.subinc_chi_edu_kind_val_label8.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_val_label8.Name = "subinc_chi_edu_kind_val_label8"
        Me.subinc_chi_edu_kind_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_val_label8.TabIndex = 15
        Me.subinc_chi_edu_kind_val_label8.Text = "幼稚園"
        '
        'subinc_chi_edu_school_val_label8
        '
        Me.subinc_chi_edu_school_val_label8.AutoSize = True
        Me.subinc_chi_edu_school_val_label8.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_val_label8.Name = "subinc_chi_edu_school_val_label8"
        Me.subinc_chi_edu_school_val_label8.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_val_label8.TabIndex = 16
        Me.subinc_chi_edu_school_val_label8.Text = "教育費"
        '
        'subinc_chi_edu_school_test_val_btn8
        '
        Me.subinc_chi_edu_school_test_val_btn8.Location = New System.Drawing.Point(620, 17)
        Me.subinc_chi_edu_school_test_val_btn8.Name = "subinc_chi_edu_school_test_val_btn8"
        Me.subinc_chi_edu_school_test_val_btn8.Size = New System.Drawing.Size(100, 23)
        Me.subinc_chi_edu_school_test_val_btn8.TabIndex = 17
        Me.subinc_chi_edu_school_test_val_btn8.Text = "教育費参考資料"
        Me.subinc_chi_edu_school_test_val_btn8.UseVisualStyleBackColor = True
        '
        'subinc_chi_edu_school_type_panel8
        '
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_area_mno8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_area_label8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_study_mno8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_colleges_label8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_college_mno8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_high_school_mno8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_mid_school_mno8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_ele_school_mno8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_kind_school_mno8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_school_type_label8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_college_label8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_high_school_label8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_mid_school_label8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_ele_school_label8)
        Me.subinc_chi_edu_school_type_panel8.Controls.Add(Me.subinc_chi_edu_kind_school_label8)
        Me.subinc_chi_edu_school_type_panel8.Location = New System.Drawing.Point(3, 26)
        Me.subinc_chi_edu_school_type_panel8.Name = "subinc_chi_edu_school_type_panel8"
        Me.subinc_chi_edu_school_type_panel8.Size = New System.Drawing.Size(941, 46)
        Me.subinc_chi_edu_school_type_panel8.TabIndex = 10
        '
        'subinc_chi_edu_area_mno8
        '
        Me.subinc_chi_edu_area_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_8BindingSource, "area_mno", True))
        Me.subinc_chi_edu_area_mno8.DataSource = Me.Areamst74BindingSource
        Me.subinc_chi_edu_area_mno8.DisplayMember = "area_name"
        Me.subinc_chi_edu_area_mno8.FormattingEnabled = True
        Me.subinc_chi_edu_area_mno8.Location = New System.Drawing.Point(730, 19)
        Me.subinc_chi_edu_area_mno8.Name = "subinc_chi_edu_area_mno8"
        Me.subinc_chi_edu_area_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_area_mno8.TabIndex = 0
        Me.subinc_chi_edu_area_mno8.ValueMember = "area_name"
        '
        'subinc_chi_edu_area_label8
        '
        Me.subinc_chi_edu_area_label8.AutoSize = True
        Me.subinc_chi_edu_area_label8.Location = New System.Drawing.Point(730, 3)
        Me.subinc_chi_edu_area_label8.Name = "subinc_chi_edu_area_label8"
        Me.subinc_chi_edu_area_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_area_label8.TabIndex = 1
        Me.subinc_chi_edu_area_label8.Text = "住まい"
        '
        'subinc_chi_edu_study_mno8
        '
        Me.subinc_chi_edu_study_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_8BindingSource, "study_mno", True))
        Me.subinc_chi_edu_study_mno8.DataSource = Me.Studymst74BindingSource
        Me.subinc_chi_edu_study_mno8.DisplayMember = "study_name"
        Me.subinc_chi_edu_study_mno8.FormattingEnabled = True
        Me.subinc_chi_edu_study_mno8.Location = New System.Drawing.Point(620, 19)
        Me.subinc_chi_edu_study_mno8.Name = "subinc_chi_edu_study_mno8"
        Me.subinc_chi_edu_study_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_study_mno8.TabIndex = 2
        Me.subinc_chi_edu_study_mno8.ValueMember = "study_name"
        '
        'subinc_chi_edu_colleges_label8
        '
        Me.subinc_chi_edu_colleges_label8.AutoSize = True
        Me.subinc_chi_edu_colleges_label8.Location = New System.Drawing.Point(620, 3)
        Me.subinc_chi_edu_colleges_label8.Name = "subinc_chi_edu_colleges_label8"
        Me.subinc_chi_edu_colleges_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_colleges_label8.TabIndex = 3
        Me.subinc_chi_edu_colleges_label8.Text = "学部"
        '
        'subinc_chi_edu_college_mno8
        '
        Me.subinc_chi_edu_college_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_8BindingSource, "collenge_mno", True))
        Me.subinc_chi_edu_college_mno8.DataSource = Me.Collengemst74BindingSource
        Me.subinc_chi_edu_college_mno8.DisplayMember = "collenge_name"
        Me.subinc_chi_edu_college_mno8.FormattingEnabled = True
        Me.subinc_chi_edu_college_mno8.Location = New System.Drawing.Point(510, 19)
        Me.subinc_chi_edu_college_mno8.Name = "subinc_chi_edu_college_mno8"
        Me.subinc_chi_edu_college_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_college_mno8.TabIndex = 4
        Me.subinc_chi_edu_college_mno8.ValueMember = "collenge_name"
        '
        'subinc_chi_edu_high_school_mno8
        '
        Me.subinc_chi_edu_high_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_8BindingSource, "high_school_mno", True))
        Me.subinc_chi_edu_high_school_mno8.DataSource = Me.Schoolmstsi7BindingSource
        Me.subinc_chi_edu_high_school_mno8.DisplayMember = "school_name"
        Me.subinc_chi_edu_high_school_mno8.FormattingEnabled = True
        Me.subinc_chi_edu_high_school_mno8.Location = New System.Drawing.Point(400, 19)
        Me.subinc_chi_edu_high_school_mno8.Name = "subinc_chi_edu_high_school_mno8"
        Me.subinc_chi_edu_high_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_high_school_mno8.TabIndex = 5
        Me.subinc_chi_edu_high_school_mno8.ValueMember = "school_name"
        '
        'subinc_chi_edu_mid_school_mno8
        '
        Me.subinc_chi_edu_mid_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_8BindingSource, "mid_school_mno", True))
        Me.subinc_chi_edu_mid_school_mno8.DataSource = Me.Schoolmstsi71BindingSource
        Me.subinc_chi_edu_mid_school_mno8.DisplayMember = "school_name"
        Me.subinc_chi_edu_mid_school_mno8.FormattingEnabled = True
        Me.subinc_chi_edu_mid_school_mno8.Location = New System.Drawing.Point(290, 19)
        Me.subinc_chi_edu_mid_school_mno8.Name = "subinc_chi_edu_mid_school_mno8"
        Me.subinc_chi_edu_mid_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_mid_school_mno8.TabIndex = 6
        Me.subinc_chi_edu_mid_school_mno8.ValueMember = "school_name"
        '
        'subinc_chi_edu_ele_school_mno8
        '
        Me.subinc_chi_edu_ele_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_8BindingSource, "ele_school_mno", True))
        Me.subinc_chi_edu_ele_school_mno8.DataSource = Me.Schoolmstsi72BindingSource
        Me.subinc_chi_edu_ele_school_mno8.DisplayMember = "school_name"
        Me.subinc_chi_edu_ele_school_mno8.FormattingEnabled = True
        Me.subinc_chi_edu_ele_school_mno8.Location = New System.Drawing.Point(180, 19)
        Me.subinc_chi_edu_ele_school_mno8.Name = "subinc_chi_edu_ele_school_mno8"
        Me.subinc_chi_edu_ele_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_ele_school_mno8.TabIndex = 7
        Me.subinc_chi_edu_ele_school_mno8.ValueMember = "school_name"
        '
        'subinc_chi_edu_kind_school_mno8
        '
        Me.subinc_chi_edu_kind_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl4_8BindingSource, "kind_school_mno", True))
        Me.subinc_chi_edu_kind_school_mno8.DataSource = Me.Schoolmstsi73BindingSource
        Me.subinc_chi_edu_kind_school_mno8.DisplayMember = "school_name"
        Me.subinc_chi_edu_kind_school_mno8.FormattingEnabled = True
        Me.subinc_chi_edu_kind_school_mno8.Location = New System.Drawing.Point(70, 19)
        Me.subinc_chi_edu_kind_school_mno8.Name = "subinc_chi_edu_kind_school_mno8"
        Me.subinc_chi_edu_kind_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subinc_chi_edu_kind_school_mno8.TabIndex = 8
        Me.subinc_chi_edu_kind_school_mno8.ValueMember = "school_name"
        '
        'subinc_chi_edu_school_type_label8
        '
        Me.subinc_chi_edu_school_type_label8.AutoSize = True
        Me.subinc_chi_edu_school_type_label8.Location = New System.Drawing.Point(5, 24)
        Me.subinc_chi_edu_school_type_label8.Name = "subinc_chi_edu_school_type_label8"
        Me.subinc_chi_edu_school_type_label8.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_school_type_label8.TabIndex = 9
        Me.subinc_chi_edu_school_type_label8.Text = "学校種別"
        '
        'subinc_chi_edu_college_label8
        '
        Me.subinc_chi_edu_college_label8.AutoSize = True
        Me.subinc_chi_edu_college_label8.Location = New System.Drawing.Point(510, 3)
        Me.subinc_chi_edu_college_label8.Name = "subinc_chi_edu_college_label8"
        Me.subinc_chi_edu_college_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_college_label8.TabIndex = 10
        Me.subinc_chi_edu_college_label8.Text = "大学"
        '
        'subinc_chi_edu_high_school_label8
        '
        Me.subinc_chi_edu_high_school_label8.AutoSize = True
        Me.subinc_chi_edu_high_school_label8.Location = New System.Drawing.Point(400, 3)
        Me.subinc_chi_edu_high_school_label8.Name = "subinc_chi_edu_high_school_label8"
        Me.subinc_chi_edu_high_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_high_school_label8.TabIndex = 11
        Me.subinc_chi_edu_high_school_label8.Text = "高校"
        '
        'subinc_chi_edu_mid_school_label8
        '
        Me.subinc_chi_edu_mid_school_label8.AutoSize = True
        Me.subinc_chi_edu_mid_school_label8.Location = New System.Drawing.Point(290, 3)
        Me.subinc_chi_edu_mid_school_label8.Name = "subinc_chi_edu_mid_school_label8"
        Me.subinc_chi_edu_mid_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_mid_school_label8.TabIndex = 12
        Me.subinc_chi_edu_mid_school_label8.Text = "中学校"
        '
        'subinc_chi_edu_ele_school_label8
        '
        Me.subinc_chi_edu_ele_school_label8.AutoSize = True
        Me.subinc_chi_edu_ele_school_label8.Location = New System.Drawing.Point(180, 3)
        Me.subinc_chi_edu_ele_school_label8.Name = "subinc_chi_edu_ele_school_label8"
        Me.subinc_chi_edu_ele_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_ele_school_label8.TabIndex = 13
        Me.subinc_chi_edu_ele_school_label8.Text = "小学校"
        '
        'subinc_chi_edu_kind_school_label8
        '
        Me.subinc_chi_edu_kind_school_label8.AutoSize = True
        Me.subinc_chi_edu_kind_school_label8.Location = New System.Drawing.Point(70, 3)
        Me.subinc_chi_edu_kind_school_label8.Name = "subinc_chi_edu_kind_school_label8"
        Me.subinc_chi_edu_kind_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subinc_chi_edu_kind_school_label8.TabIndex = 14
        Me.subinc_chi_edu_kind_school_label8.Text = "幼稚園"
        '
        'subinc_chi_edu_all_val_panel8
        '
        Me.subinc_chi_edu_all_val_panel8.Controls.Add(Me.subinc_chi_edu_all_val_label8)
        Me.subinc_chi_edu_all_val_panel8.Controls.Add(Me.subinc_chi_edu_all_upval_label8)
        Me.subinc_chi_edu_all_val_panel8.Controls.Add(Me.subinc_chi_edu_all_vals_label8)
        Me.subinc_chi_edu_all_val_panel8.Location = New System.Drawing.Point(851, 74)
        Me.subinc_chi_edu_all_val_panel8.Name = "subinc_chi_edu_all_val_panel8"
        Me.subinc_chi_edu_all_val_panel8.Size = New System.Drawing.Size(91, 46)
        Me.subinc_chi_edu_all_val_panel8.TabIndex = 11
        '
        'subinc_chi_edu_all_val_label8
        '
        Me.subinc_chi_edu_all_val_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "all_val", True))
        Me.subinc_chi_edu_all_val_label8.Location = New System.Drawing.Point(3, 17)
        Me.subinc_chi_edu_all_val_label8.Name = "subinc_chi_edu_all_val_label8"
        Me.subinc_chi_edu_all_val_label8.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_val_label8.TabIndex = 0
        '
        'subinc_chi_edu_all_upval_label8
        '
        Me.subinc_chi_edu_all_upval_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl4_8BindingSource, "upall_val", True))
        Me.subinc_chi_edu_all_upval_label8.Location = New System.Drawing.Point(3, 30)
        Me.subinc_chi_edu_all_upval_label8.Name = "subinc_chi_edu_all_upval_label8"
        Me.subinc_chi_edu_all_upval_label8.Size = New System.Drawing.Size(80, 12)
        Me.subinc_chi_edu_all_upval_label8.TabIndex = 1
        '
        'subinc_chi_edu_all_vals_label8
        '
        Me.subinc_chi_edu_all_vals_label8.AutoSize = True
        Me.subinc_chi_edu_all_vals_label8.Location = New System.Drawing.Point(3, 3)
        Me.subinc_chi_edu_all_vals_label8.Name = "subinc_chi_edu_all_vals_label8"
        Me.subinc_chi_edu_all_vals_label8.Size = New System.Drawing.Size(60, 12)
        Me.subinc_chi_edu_all_vals_label8.TabIndex = 2
        Me.subinc_chi_edu_all_vals_label8.Text = "合計金額"
        '
        'subinc_child_edu_all_panel
        '
        Me.subinc_child_edu_all_panel.Controls.Add(Me.subinc_child_edu_all_label)
        Me.subinc_child_edu_all_panel.Controls.Add(Me.subinc_child_edu_all_text)
        Me.subinc_child_edu_all_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_child_edu_all_panel.Location = New System.Drawing.Point(6, 1062)
        Me.subinc_child_edu_all_panel.Name = "subinc_child_edu_all_panel"
        Me.subinc_child_edu_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.subinc_child_edu_all_panel.TabIndex = 10
        '
        'subinc_child_edu_all_label
        '
        Me.subinc_child_edu_all_label.AutoSize = True
        Me.subinc_child_edu_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_child_edu_all_label.Name = "subinc_child_edu_all_label"
        Me.subinc_child_edu_all_label.Size = New System.Drawing.Size(98, 12)
        Me.subinc_child_edu_all_label.TabIndex = 0
        Me.subinc_child_edu_all_label.Text = "お子様の教育合計"
        '
        'subinc_child_edu_all_text
        '
        Me.subinc_child_edu_all_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl3BindingSource, "education_all", True))
        Me.subinc_child_edu_all_text.Location = New System.Drawing.Point(103, 3)
        Me.subinc_child_edu_all_text.Name = "subinc_child_edu_all_text"
        Me.subinc_child_edu_all_text.ReadOnly = True
        Me.subinc_child_edu_all_text.Size = New System.Drawing.Size(90, 19)
        Me.subinc_child_edu_all_text.TabIndex = 1
    End Sub

End Class
