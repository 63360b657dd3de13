Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'maineme_chi_edu_ele_school_label2
        '
        Me.maineme_chi_edu_ele_school_label2.AutoSize = True
        Me.maineme_chi_edu_ele_school_label2.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label2.Name = "maineme_chi_edu_ele_school_label2"
        Me.maineme_chi_edu_ele_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label2.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label2.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label2
        '
        Me.maineme_chi_edu_kind_school_label2.AutoSize = True
        Me.maineme_chi_edu_kind_school_label2.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label2.Name = "maineme_chi_edu_kind_school_label2"
        Me.maineme_chi_edu_kind_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label2.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label2.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel2
        '
        Me.maineme_chi_edu_all_val_panel2.Controls.Add(Me.maineme_chi_edu_all_val_label2)
        Me.maineme_chi_edu_all_val_panel2.Controls.Add(Me.maineme_chi_edu_all_upval_label2)
        Me.maineme_chi_edu_all_val_panel2.Controls.Add(Me.maineme_chi_edu_all_vals_label2)
        Me.maineme_chi_edu_all_val_panel2.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel2.Name = "maineme_chi_edu_all_val_panel2"
        Me.maineme_chi_edu_all_val_panel2.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel2.TabIndex = 11
        '
        'maineme_chi_edu_all_val_label2
        '
        Me.maineme_chi_edu_all_val_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label2.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label2.Name = "maineme_chi_edu_all_val_label2"
        Me.maineme_chi_edu_all_val_label2.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label2.TabIndex = 0
        '
        'maineme_chi_edu_all_upval_label2
        '
        Me.maineme_chi_edu_all_upval_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label2.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label2.Name = "maineme_chi_edu_all_upval_label2"
        Me.maineme_chi_edu_all_upval_label2.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label2.TabIndex = 1
        '
        'maineme_chi_edu_all_vals_label2
        '
        Me.maineme_chi_edu_all_vals_label2.AutoSize = True
        Me.maineme_chi_edu_all_vals_label2.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label2.Name = "maineme_chi_edu_all_vals_label2"
        Me.maineme_chi_edu_all_vals_label2.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label2.TabIndex = 2
        Me.maineme_chi_edu_all_vals_label2.Text = "合計金額"
        '
        'maineme_chi_edu3
        '
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_grade_label3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_year_label3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_year_text3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_status_label3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_status_combo3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_fs_age_label3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_age_label3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_fsno_label3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_fsno_text3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_school_val_panel3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_school_type_panel3)
        Me.maineme_chi_edu3.Controls.Add(Me.maineme_chi_edu_all_val_panel3)
        Me.maineme_chi_edu3.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu3.Location = New System.Drawing.Point(6, 294)
        Me.maineme_chi_edu3.Name = "maineme_chi_edu3"
        Me.maineme_chi_edu3.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu3.TabIndex = 4
        '
        'maineme_chi_edu_grade_label3
        '
        Me.maineme_chi_edu_grade_label3.AutoSize = True
        Me.maineme_chi_edu_grade_label3.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label3.Name = "maineme_chi_edu_grade_label3"
        Me.maineme_chi_edu_grade_label3.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label3.TabIndex = 0
        Me.maineme_chi_edu_grade_label3.Text = "年生"
        '
        'maineme_chi_edu_year_label3
        '
        Me.maineme_chi_edu_year_label3.AutoSize = True
        Me.maineme_chi_edu_year_label3.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label3.Name = "maineme_chi_edu_year_label3"
        Me.maineme_chi_edu_year_label3.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label3.TabIndex = 1
        Me.maineme_chi_edu_year_label3.Text = "学年"
        '
        'maineme_chi_edu_year_text3
        '
        Me.maineme_chi_edu_year_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text3.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text3.Name = "maineme_chi_edu_year_text3"
        Me.maineme_chi_edu_year_text3.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text3.TabIndex = 2
        '
        'maineme_chi_edu_status_label3
        '
        Me.maineme_chi_edu_status_label3.AutoSize = True
        Me.maineme_chi_edu_status_label3.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label3.Name = "maineme_chi_edu_status_label3"
        Me.maineme_chi_edu_status_label3.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label3.TabIndex = 3
        Me.maineme_chi_edu_status_label3.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo3
        '
        Me.maineme_chi_edu_status_combo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo3.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo3.Name = "maineme_chi_edu_status_combo3"
        Me.maineme_chi_edu_status_combo3.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo3.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label3
        '
        Me.maineme_chi_edu_fs_age_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label3.AutoSize = True
        Me.maineme_chi_edu_fs_age_label3.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label3.Name = "maineme_chi_edu_fs_age_label3"
        Me.maineme_chi_edu_fs_age_label3.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label3.TabIndex = 5
        '
        'maineme_chi_edu_age_label3
        '
        Me.maineme_chi_edu_age_label3.AutoSize = True
        Me.maineme_chi_edu_age_label3.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label3.Name = "maineme_chi_edu_age_label3"
        Me.maineme_chi_edu_age_label3.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label3.TabIndex = 6
        Me.maineme_chi_edu_age_label3.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label3
        '
        Me.maineme_chi_edu_fsno_label3.AutoSize = True
        Me.maineme_chi_edu_fsno_label3.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label3.Name = "maineme_chi_edu_fsno_label3"
        Me.maineme_chi_edu_fsno_label3.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label3.TabIndex = 7
        Me.maineme_chi_edu_fsno_label3.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text3
        '
        Me.maineme_chi_edu_fsno_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text3.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text3.Name = "maineme_chi_edu_fsno_text3"
        Me.maineme_chi_edu_fsno_text3.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text3.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel3
        '
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_kind_school_val3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_colleges_val_label3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_college_val_det_btn3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_college_val_label3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_high_val_det_btn3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_high_val_label3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_mid_val_label3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_ele_val_label3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_kind_val_label3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_school_val_label3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_ele_school_val3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_mid_school_val3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_high_school_val3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_college_school_val3)
        Me.maineme_chi_edu_school_val_panel3.Controls.Add(Me.maineme_chi_edu_school_test_val_btn3)
        Me.maineme_chi_edu_school_val_panel3.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel3.Name = "maineme_chi_edu_school_val_panel3"
        Me.maineme_chi_edu_school_val_panel3.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel3.TabIndex = 9
        '
        'maineme_chi_edu_kind_school_val3
        '
        Me.maineme_chi_edu_kind_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val3.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val3.Name = "maineme_chi_edu_kind_school_val3"
        Me.maineme_chi_edu_kind_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val3.TabIndex = 0
        '
        'maineme_chi_edu_colleges_val_label3
        '
        Me.maineme_chi_edu_colleges_val_label3.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label3.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label3.Name = "maineme_chi_edu_colleges_val_label3"
        Me.maineme_chi_edu_colleges_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label3.TabIndex = 1
        Me.maineme_chi_edu_colleges_val_label3.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn3
        '
        Me.maineme_chi_edu_college_val_det_btn3.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn3.Name = "maineme_chi_edu_college_val_det_btn3"
        Me.maineme_chi_edu_college_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn3.TabIndex = 2
        Me.maineme_chi_edu_college_val_det_btn3.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label3
        '
        Me.maineme_chi_edu_college_val_label3.AutoSize = True
        Me.maineme_chi_edu_college_val_label3.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label3.Name = "maineme_chi_edu_college_val_label3"
        Me.maineme_chi_edu_college_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label3.TabIndex = 3
        Me.maineme_chi_edu_college_val_label3.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn3
        '
        Me.maineme_chi_edu_high_val_det_btn3.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn3.Name = "maineme_chi_edu_high_val_det_btn3"
        Me.maineme_chi_edu_high_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn3.TabIndex = 4
        Me.maineme_chi_edu_high_val_det_btn3.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label3
        '
        Me.maineme_chi_edu_high_val_label3.AutoSize = True
        Me.maineme_chi_edu_high_val_label3.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label3.Name = "maineme_chi_edu_high_val_label3"
        Me.maineme_chi_edu_high_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label3.TabIndex = 5
        Me.maineme_chi_edu_high_val_label3.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn3
        '
        Me.maineme_chi_edu_mid_val_det_btn3.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn3.Name = "maineme_chi_edu_mid_val_det_btn3"
        Me.maineme_chi_edu_mid_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn3.TabIndex = 6
        Me.maineme_chi_edu_mid_val_det_btn3.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label3
        '
        Me.maineme_chi_edu_mid_val_label3.AutoSize = True
        Me.maineme_chi_edu_mid_val_label3.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label3.Name = "maineme_chi_edu_mid_val_label3"
        Me.maineme_chi_edu_mid_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label3.TabIndex = 7
        Me.maineme_chi_edu_mid_val_label3.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn3
        '
        Me.maineme_chi_edu_ele_val_det_btn3.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn3.Name = "maineme_chi_edu_ele_val_det_btn3"
        Me.maineme_chi_edu_ele_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn3.TabIndex = 8
        Me.maineme_chi_edu_ele_val_det_btn3.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label3
        '
        Me.maineme_chi_edu_ele_val_label3.AutoSize = True
        Me.maineme_chi_edu_ele_val_label3.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label3.Name = "maineme_chi_edu_ele_val_label3"
        Me.maineme_chi_edu_ele_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label3.TabIndex = 9
        Me.maineme_chi_edu_ele_val_label3.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn3
        '
        Me.maineme_chi_edu_kind_val_det_btn3.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn3.Name = "maineme_chi_edu_kind_val_det_btn3"
        Me.maineme_chi_edu_kind_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn3.TabIndex = 10
        Me.maineme_chi_edu_kind_val_det_btn3.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn3.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label3
        '
        Me.maineme_chi_edu_kind_val_label3.AutoSize = True
        Me.maineme_chi_edu_kind_val_label3.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label3.Name = "maineme_chi_edu_kind_val_label3"
        Me.maineme_chi_edu_kind_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label3.TabIndex = 11
        Me.maineme_chi_edu_kind_val_label3.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label3
        '
        Me.maineme_chi_edu_school_val_label3.AutoSize = True
        Me.maineme_chi_edu_school_val_label3.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label3.Name = "maineme_chi_edu_school_val_label3"
        Me.maineme_chi_edu_school_val_label3.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label3.TabIndex = 12
        Me.maineme_chi_edu_school_val_label3.Text = "教育費"
        '
        'maineme_chi_edu_ele_school_val3
        '
        Me.maineme_chi_edu_ele_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val3.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val3.Name = "maineme_chi_edu_ele_school_val3"
        Me.maineme_chi_edu_ele_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val3.TabIndex = 13
        '
        'maineme_chi_edu_mid_school_val3
        '
        Me.maineme_chi_edu_mid_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val3.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val3.Name = "maineme_chi_edu_mid_school_val3"
        Me.maineme_chi_edu_mid_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val3.TabIndex = 14
        '
        'maineme_chi_edu_high_school_val3
        '
        Me.maineme_chi_edu_high_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val3.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val3.Name = "maineme_chi_edu_high_school_val3"
        Me.maineme_chi_edu_high_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val3.TabIndex = 15
        '
        'maineme_chi_edu_college_school_val3
        '
        Me.maineme_chi_edu_college_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val3.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val3.Name = "maineme_chi_edu_college_school_val3"
        Me.maineme_chi_edu_college_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val3.TabIndex = 16
        '
        'maineme_chi_edu_school_test_val_btn3
        '
        Me.maineme_chi_edu_school_test_val_btn3.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn3.Name = "maineme_chi_edu_school_test_val_btn3"
        Me.maineme_chi_edu_school_test_val_btn3.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn3.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn3.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn3.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel3
        '
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_area_mno3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_area_label3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_study_mno3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_colleges_label3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_college_mno3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_high_school_mno3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_mid_school_mno3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_ele_school_mno3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_kind_school_mno3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_school_type_label3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_college_label3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_high_school_label3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_mid_school_label3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_ele_school_label3)
        Me.maineme_chi_edu_school_type_panel3.Controls.Add(Me.maineme_chi_edu_kind_school_label3)
        Me.maineme_chi_edu_school_type_panel3.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel3.Name = "maineme_chi_edu_school_type_panel3"
        Me.maineme_chi_edu_school_type_panel3.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel3.TabIndex = 10
        '
        'maineme_chi_edu_area_mno3
        '
        Me.maineme_chi_edu_area_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_3BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno3.DataSource = Me.Areamst21BindingSource
        Me.maineme_chi_edu_area_mno3.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno3.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno3.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno3.Name = "maineme_chi_edu_area_mno3"
        Me.maineme_chi_edu_area_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno3.TabIndex = 0
        Me.maineme_chi_edu_area_mno3.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label3
        '
        Me.maineme_chi_edu_area_label3.AutoSize = True
        Me.maineme_chi_edu_area_label3.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label3.Name = "maineme_chi_edu_area_label3"
        Me.maineme_chi_edu_area_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label3.TabIndex = 1
        Me.maineme_chi_edu_area_label3.Text = "住まい"
        '
        'maineme_chi_edu_study_mno3
        '
        Me.maineme_chi_edu_study_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_3BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno3.DataSource = Me.Studymst21BindingSource
        Me.maineme_chi_edu_study_mno3.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno3.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno3.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno3.Name = "maineme_chi_edu_study_mno3"
        Me.maineme_chi_edu_study_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno3.TabIndex = 2
        Me.maineme_chi_edu_study_mno3.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label3
        '
        Me.maineme_chi_edu_colleges_label3.AutoSize = True
        Me.maineme_chi_edu_colleges_label3.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label3.Name = "maineme_chi_edu_colleges_label3"
        Me.maineme_chi_edu_colleges_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label3.TabIndex = 3
        Me.maineme_chi_edu_colleges_label3.Text = "学部"
        '
        'maineme_chi_edu_college_mno3
        '
        Me.maineme_chi_edu_college_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_3BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno3.DataSource = Me.Collengemst21BindingSource
        Me.maineme_chi_edu_college_mno3.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno3.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno3.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno3.Name = "maineme_chi_edu_college_mno3"
        Me.maineme_chi_edu_college_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno3.TabIndex = 4
        Me.maineme_chi_edu_college_mno3.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno3
        '
        Me.maineme_chi_edu_high_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_3BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno3.DataSource = Me.Schoolmstme2BindingSource
        Me.maineme_chi_edu_high_school_mno3.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno3.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno3.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno3.Name = "maineme_chi_edu_high_school_mno3"
        Me.maineme_chi_edu_high_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno3.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno3.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno3
        '
        Me.maineme_chi_edu_mid_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_3BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno3.DataSource = Me.Schoolmstme21BindingSource
        Me.maineme_chi_edu_mid_school_mno3.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno3.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno3.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno3.Name = "maineme_chi_edu_mid_school_mno3"
        Me.maineme_chi_edu_mid_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno3.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno3.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno3
        '
        Me.maineme_chi_edu_ele_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_3BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno3.DataSource = Me.Schoolmstme22BindingSource
        Me.maineme_chi_edu_ele_school_mno3.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno3.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno3.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno3.Name = "maineme_chi_edu_ele_school_mno3"
        Me.maineme_chi_edu_ele_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno3.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno3.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno3
        '
        Me.maineme_chi_edu_kind_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_3BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno3.DataSource = Me.Schoolmstme23BindingSource
        Me.maineme_chi_edu_kind_school_mno3.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno3.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno3.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno3.Name = "maineme_chi_edu_kind_school_mno3"
        Me.maineme_chi_edu_kind_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno3.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno3.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label3
        '
        Me.maineme_chi_edu_school_type_label3.AutoSize = True
        Me.maineme_chi_edu_school_type_label3.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label3.Name = "maineme_chi_edu_school_type_label3"
        Me.maineme_chi_edu_school_type_label3.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label3.TabIndex = 9
        Me.maineme_chi_edu_school_type_label3.Text = "学校種別"
        '
        'maineme_chi_edu_college_label3
        '
        Me.maineme_chi_edu_college_label3.AutoSize = True
        Me.maineme_chi_edu_college_label3.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label3.Name = "maineme_chi_edu_college_label3"
        Me.maineme_chi_edu_college_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label3.TabIndex = 10
        Me.maineme_chi_edu_college_label3.Text = "大学"
        '
        'maineme_chi_edu_high_school_label3
        '
        Me.maineme_chi_edu_high_school_label3.AutoSize = True
        Me.maineme_chi_edu_high_school_label3.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label3.Name = "maineme_chi_edu_high_school_label3"
        Me.maineme_chi_edu_high_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label3.TabIndex = 11
        Me.maineme_chi_edu_high_school_label3.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label3
        '
        Me.maineme_chi_edu_mid_school_label3.AutoSize = True
        Me.maineme_chi_edu_mid_school_label3.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label3.Name = "maineme_chi_edu_mid_school_label3"
        Me.maineme_chi_edu_mid_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label3.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label3.Text = "中学校"
        '
        'maineme_chi_edu_ele_school_label3
        '
        Me.maineme_chi_edu_ele_school_label3.AutoSize = True
        Me.maineme_chi_edu_ele_school_label3.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label3.Name = "maineme_chi_edu_ele_school_label3"
        Me.maineme_chi_edu_ele_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label3.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label3.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label3
        '
        Me.maineme_chi_edu_kind_school_label3.AutoSize = True
        Me.maineme_chi_edu_kind_school_label3.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label3.Name = "maineme_chi_edu_kind_school_label3"
        Me.maineme_chi_edu_kind_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label3.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label3.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel3
        '
        Me.maineme_chi_edu_all_val_panel3.Controls.Add(Me.maineme_chi_edu_all_vals_label3)
        Me.maineme_chi_edu_all_val_panel3.Controls.Add(Me.maineme_chi_edu_all_val_label3)
        Me.maineme_chi_edu_all_val_panel3.Controls.Add(Me.maineme_chi_edu_all_upval_label3)
        Me.maineme_chi_edu_all_val_panel3.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel3.Name = "maineme_chi_edu_all_val_panel3"
        Me.maineme_chi_edu_all_val_panel3.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel3.TabIndex = 11
        '
        'maineme_chi_edu_all_vals_label3
        '
        Me.maineme_chi_edu_all_vals_label3.AutoSize = True
        Me.maineme_chi_edu_all_vals_label3.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label3.Name = "maineme_chi_edu_all_vals_label3"
        Me.maineme_chi_edu_all_vals_label3.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label3.TabIndex = 0
        Me.maineme_chi_edu_all_vals_label3.Text = "合計金額"
        '
        'maineme_chi_edu_all_val_label3
        '
        Me.maineme_chi_edu_all_val_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label3.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label3.Name = "maineme_chi_edu_all_val_label3"
        Me.maineme_chi_edu_all_val_label3.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label3.TabIndex = 1
        '
        'maineme_chi_edu_all_upval_label3
        '
        Me.maineme_chi_edu_all_upval_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_3BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label3.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label3.Name = "maineme_chi_edu_all_upval_label3"
        Me.maineme_chi_edu_all_upval_label3.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label3.TabIndex = 2
        '
        'maineme_chi_edu4
        '
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_grade_label4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_year_label4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_year_text4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_status_label4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_status_combo4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_fs_age_label4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_age_label4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_fsno_label4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_fsno_text4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_school_val_panel4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_school_type_panel4)
        Me.maineme_chi_edu4.Controls.Add(Me.maineme_chi_edu_all_val_panel4)
        Me.maineme_chi_edu4.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu4.Location = New System.Drawing.Point(6, 422)
        Me.maineme_chi_edu4.Name = "maineme_chi_edu4"
        Me.maineme_chi_edu4.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu4.TabIndex = 5
        '
        'maineme_chi_edu_grade_label4
        '
        Me.maineme_chi_edu_grade_label4.AutoSize = True
        Me.maineme_chi_edu_grade_label4.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label4.Name = "maineme_chi_edu_grade_label4"
        Me.maineme_chi_edu_grade_label4.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label4.TabIndex = 0
        Me.maineme_chi_edu_grade_label4.Text = "年生"
        '
        'maineme_chi_edu_year_label4
        '
        Me.maineme_chi_edu_year_label4.AutoSize = True
        Me.maineme_chi_edu_year_label4.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label4.Name = "maineme_chi_edu_year_label4"
        Me.maineme_chi_edu_year_label4.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label4.TabIndex = 1
        Me.maineme_chi_edu_year_label4.Text = "学年"
        '
        'maineme_chi_edu_year_text4
        '
        Me.maineme_chi_edu_year_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text4.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text4.Name = "maineme_chi_edu_year_text4"
        Me.maineme_chi_edu_year_text4.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text4.TabIndex = 2
        '
        'maineme_chi_edu_status_label4
        '
        Me.maineme_chi_edu_status_label4.AutoSize = True
        Me.maineme_chi_edu_status_label4.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label4.Name = "maineme_chi_edu_status_label4"
        Me.maineme_chi_edu_status_label4.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label4.TabIndex = 3
        Me.maineme_chi_edu_status_label4.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo4
        '
        Me.maineme_chi_edu_status_combo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo4.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo4.Name = "maineme_chi_edu_status_combo4"
        Me.maineme_chi_edu_status_combo4.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo4.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label4
        '
        Me.maineme_chi_edu_fs_age_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label4.AutoSize = True
        Me.maineme_chi_edu_fs_age_label4.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label4.Name = "maineme_chi_edu_fs_age_label4"
        Me.maineme_chi_edu_fs_age_label4.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label4.TabIndex = 5
        '
        'maineme_chi_edu_age_label4
        '
        Me.maineme_chi_edu_age_label4.AutoSize = True
        Me.maineme_chi_edu_age_label4.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label4.Name = "maineme_chi_edu_age_label4"
        Me.maineme_chi_edu_age_label4.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label4.TabIndex = 6
        Me.maineme_chi_edu_age_label4.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label4
        '
        Me.maineme_chi_edu_fsno_label4.AutoSize = True
        Me.maineme_chi_edu_fsno_label4.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label4.Name = "maineme_chi_edu_fsno_label4"
        Me.maineme_chi_edu_fsno_label4.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label4.TabIndex = 7
        Me.maineme_chi_edu_fsno_label4.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text4
        '
        Me.maineme_chi_edu_fsno_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text4.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text4.Name = "maineme_chi_edu_fsno_text4"
        Me.maineme_chi_edu_fsno_text4.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text4.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel4
        '
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_kind_school_val4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_colleges_val_label4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_college_val_det_btn4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_college_val_label4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_high_val_det_btn4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_high_val_label4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_mid_val_label4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_ele_val_label4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_kind_val_label4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_school_val_label4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_ele_school_val4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_mid_school_val4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_high_school_val4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_college_school_val4)
        Me.maineme_chi_edu_school_val_panel4.Controls.Add(Me.maineme_chi_edu_school_test_val_btn4)
        Me.maineme_chi_edu_school_val_panel4.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel4.Name = "maineme_chi_edu_school_val_panel4"
        Me.maineme_chi_edu_school_val_panel4.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel4.TabIndex = 9
        '
        'maineme_chi_edu_kind_school_val4
        '
        Me.maineme_chi_edu_kind_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val4.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val4.Name = "maineme_chi_edu_kind_school_val4"
        Me.maineme_chi_edu_kind_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val4.TabIndex = 0
        '
        'maineme_chi_edu_colleges_val_label4
        '
        Me.maineme_chi_edu_colleges_val_label4.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label4.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label4.Name = "maineme_chi_edu_colleges_val_label4"
        Me.maineme_chi_edu_colleges_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label4.TabIndex = 1
        Me.maineme_chi_edu_colleges_val_label4.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn4
        '
        Me.maineme_chi_edu_college_val_det_btn4.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn4.Name = "maineme_chi_edu_college_val_det_btn4"
        Me.maineme_chi_edu_college_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn4.TabIndex = 2
        Me.maineme_chi_edu_college_val_det_btn4.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label4
        '
        Me.maineme_chi_edu_college_val_label4.AutoSize = True
        Me.maineme_chi_edu_college_val_label4.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label4.Name = "maineme_chi_edu_college_val_label4"
        Me.maineme_chi_edu_college_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label4.TabIndex = 3
        Me.maineme_chi_edu_college_val_label4.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn4
        '
        Me.maineme_chi_edu_high_val_det_btn4.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn4.Name = "maineme_chi_edu_high_val_det_btn4"
        Me.maineme_chi_edu_high_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn4.TabIndex = 4
        Me.maineme_chi_edu_high_val_det_btn4.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label4
        '
        Me.maineme_chi_edu_high_val_label4.AutoSize = True
        Me.maineme_chi_edu_high_val_label4.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label4.Name = "maineme_chi_edu_high_val_label4"
        Me.maineme_chi_edu_high_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label4.TabIndex = 5
        Me.maineme_chi_edu_high_val_label4.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn4
        '
        Me.maineme_chi_edu_mid_val_det_btn4.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn4.Name = "maineme_chi_edu_mid_val_det_btn4"
        Me.maineme_chi_edu_mid_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn4.TabIndex = 6
        Me.maineme_chi_edu_mid_val_det_btn4.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label4
        '
        Me.maineme_chi_edu_mid_val_label4.AutoSize = True
        Me.maineme_chi_edu_mid_val_label4.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label4.Name = "maineme_chi_edu_mid_val_label4"
        Me.maineme_chi_edu_mid_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label4.TabIndex = 7
        Me.maineme_chi_edu_mid_val_label4.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn4
        '
        Me.maineme_chi_edu_ele_val_det_btn4.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn4.Name = "maineme_chi_edu_ele_val_det_btn4"
        Me.maineme_chi_edu_ele_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn4.TabIndex = 8
        Me.maineme_chi_edu_ele_val_det_btn4.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label4
        '
        Me.maineme_chi_edu_ele_val_label4.AutoSize = True
        Me.maineme_chi_edu_ele_val_label4.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label4.Name = "maineme_chi_edu_ele_val_label4"
        Me.maineme_chi_edu_ele_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label4.TabIndex = 9
        Me.maineme_chi_edu_ele_val_label4.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn4
        '
        Me.maineme_chi_edu_kind_val_det_btn4.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn4.Name = "maineme_chi_edu_kind_val_det_btn4"
        Me.maineme_chi_edu_kind_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn4.TabIndex = 10
        Me.maineme_chi_edu_kind_val_det_btn4.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn4.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label4
        '
        Me.maineme_chi_edu_kind_val_label4.AutoSize = True
        Me.maineme_chi_edu_kind_val_label4.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label4.Name = "maineme_chi_edu_kind_val_label4"
        Me.maineme_chi_edu_kind_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label4.TabIndex = 11
        Me.maineme_chi_edu_kind_val_label4.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label4
        '
        Me.maineme_chi_edu_school_val_label4.AutoSize = True
        Me.maineme_chi_edu_school_val_label4.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label4.Name = "maineme_chi_edu_school_val_label4"
        Me.maineme_chi_edu_school_val_label4.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label4.TabIndex = 12
        Me.maineme_chi_edu_school_val_label4.Text = "教育費"
        '
        'maineme_chi_edu_ele_school_val4
        '
        Me.maineme_chi_edu_ele_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val4.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val4.Name = "maineme_chi_edu_ele_school_val4"
        Me.maineme_chi_edu_ele_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val4.TabIndex = 13
        '
        'maineme_chi_edu_mid_school_val4
        '
        Me.maineme_chi_edu_mid_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val4.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val4.Name = "maineme_chi_edu_mid_school_val4"
        Me.maineme_chi_edu_mid_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val4.TabIndex = 14
        '
        'maineme_chi_edu_high_school_val4
        '
        Me.maineme_chi_edu_high_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val4.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val4.Name = "maineme_chi_edu_high_school_val4"
        Me.maineme_chi_edu_high_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val4.TabIndex = 15
        '
        'maineme_chi_edu_college_school_val4
        '
        Me.maineme_chi_edu_college_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val4.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val4.Name = "maineme_chi_edu_college_school_val4"
        Me.maineme_chi_edu_college_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val4.TabIndex = 16
        '
        'maineme_chi_edu_school_test_val_btn4
        '
        Me.maineme_chi_edu_school_test_val_btn4.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn4.Name = "maineme_chi_edu_school_test_val_btn4"
        Me.maineme_chi_edu_school_test_val_btn4.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn4.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn4.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn4.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel4
        '
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_area_mno4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_area_label4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_study_mno4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_colleges_label4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_college_mno4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_high_school_mno4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_mid_school_mno4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_ele_school_mno4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_kind_school_mno4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_school_type_label4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_college_label4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_high_school_label4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_mid_school_label4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_ele_school_label4)
        Me.maineme_chi_edu_school_type_panel4.Controls.Add(Me.maineme_chi_edu_kind_school_label4)
        Me.maineme_chi_edu_school_type_panel4.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel4.Name = "maineme_chi_edu_school_type_panel4"
        Me.maineme_chi_edu_school_type_panel4.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel4.TabIndex = 10
        '
        'maineme_chi_edu_area_mno4
        '
        Me.maineme_chi_edu_area_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_4BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno4.DataSource = Me.Areamst31BindingSource
        Me.maineme_chi_edu_area_mno4.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno4.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno4.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno4.Name = "maineme_chi_edu_area_mno4"
        Me.maineme_chi_edu_area_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno4.TabIndex = 0
        Me.maineme_chi_edu_area_mno4.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label4
        '
        Me.maineme_chi_edu_area_label4.AutoSize = True
        Me.maineme_chi_edu_area_label4.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label4.Name = "maineme_chi_edu_area_label4"
        Me.maineme_chi_edu_area_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label4.TabIndex = 1
        Me.maineme_chi_edu_area_label4.Text = "住まい"
        '
        'maineme_chi_edu_study_mno4
        '
        Me.maineme_chi_edu_study_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_4BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno4.DataSource = Me.Studymst31BindingSource
        Me.maineme_chi_edu_study_mno4.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno4.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno4.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno4.Name = "maineme_chi_edu_study_mno4"
        Me.maineme_chi_edu_study_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno4.TabIndex = 2
        Me.maineme_chi_edu_study_mno4.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label4
        '
        Me.maineme_chi_edu_colleges_label4.AutoSize = True
        Me.maineme_chi_edu_colleges_label4.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label4.Name = "maineme_chi_edu_colleges_label4"
        Me.maineme_chi_edu_colleges_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label4.TabIndex = 3
        Me.maineme_chi_edu_colleges_label4.Text = "学部"
        '
        'maineme_chi_edu_college_mno4
        '
        Me.maineme_chi_edu_college_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_4BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno4.DataSource = Me.Collengemst31BindingSource
        Me.maineme_chi_edu_college_mno4.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno4.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno4.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno4.Name = "maineme_chi_edu_college_mno4"
        Me.maineme_chi_edu_college_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno4.TabIndex = 4
        Me.maineme_chi_edu_college_mno4.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno4
        '
        Me.maineme_chi_edu_high_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_4BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno4.DataSource = Me.Schoolmstme3BindingSource
        Me.maineme_chi_edu_high_school_mno4.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno4.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno4.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno4.Name = "maineme_chi_edu_high_school_mno4"
        Me.maineme_chi_edu_high_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno4.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno4.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno4
        '
        Me.maineme_chi_edu_mid_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_4BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno4.DataSource = Me.Schoolmstme31BindingSource
        Me.maineme_chi_edu_mid_school_mno4.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno4.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno4.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno4.Name = "maineme_chi_edu_mid_school_mno4"
        Me.maineme_chi_edu_mid_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno4.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno4.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno4
        '
        Me.maineme_chi_edu_ele_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_4BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno4.DataSource = Me.Schoolmstme32BindingSource
        Me.maineme_chi_edu_ele_school_mno4.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno4.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno4.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno4.Name = "maineme_chi_edu_ele_school_mno4"
        Me.maineme_chi_edu_ele_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno4.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno4.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno4
        '
        Me.maineme_chi_edu_kind_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_4BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno4.DataSource = Me.Schoolmstme33BindingSource
        Me.maineme_chi_edu_kind_school_mno4.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno4.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno4.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno4.Name = "maineme_chi_edu_kind_school_mno4"
        Me.maineme_chi_edu_kind_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno4.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno4.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label4
        '
        Me.maineme_chi_edu_school_type_label4.AutoSize = True
        Me.maineme_chi_edu_school_type_label4.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label4.Name = "maineme_chi_edu_school_type_label4"
        Me.maineme_chi_edu_school_type_label4.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label4.TabIndex = 9
        Me.maineme_chi_edu_school_type_label4.Text = "学校種別"
        '
        'maineme_chi_edu_college_label4
        '
        Me.maineme_chi_edu_college_label4.AutoSize = True
        Me.maineme_chi_edu_college_label4.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label4.Name = "maineme_chi_edu_college_label4"
        Me.maineme_chi_edu_college_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label4.TabIndex = 10
        Me.maineme_chi_edu_college_label4.Text = "大学"
        '
        'maineme_chi_edu_high_school_label4
        '
        Me.maineme_chi_edu_high_school_label4.AutoSize = True
        Me.maineme_chi_edu_high_school_label4.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label4.Name = "maineme_chi_edu_high_school_label4"
        Me.maineme_chi_edu_high_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label4.TabIndex = 11
        Me.maineme_chi_edu_high_school_label4.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label4
        '
        Me.maineme_chi_edu_mid_school_label4.AutoSize = True
        Me.maineme_chi_edu_mid_school_label4.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label4.Name = "maineme_chi_edu_mid_school_label4"
        Me.maineme_chi_edu_mid_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label4.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label4.Text = "中学校"
        '
        'maineme_chi_edu_ele_school_label4
        '
        Me.maineme_chi_edu_ele_school_label4.AutoSize = True
        Me.maineme_chi_edu_ele_school_label4.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label4.Name = "maineme_chi_edu_ele_school_label4"
        Me.maineme_chi_edu_ele_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label4.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label4.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label4
        '
        Me.maineme_chi_edu_kind_school_label4.AutoSize = True
        Me.maineme_chi_edu_kind_school_label4.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label4.Name = "maineme_chi_edu_kind_school_label4"
        Me.maineme_chi_edu_kind_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label4.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label4.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel4
        '
        Me.maineme_chi_edu_all_val_panel4.Controls.Add(Me.maineme_chi_edu_all_vals_label4)
        Me.maineme_chi_edu_all_val_panel4.Controls.Add(Me.maineme_chi_edu_all_val_label4)
        Me.maineme_chi_edu_all_val_panel4.Controls.Add(Me.maineme_chi_edu_all_upval_label4)
        Me.maineme_chi_edu_all_val_panel4.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel4.Name = "maineme_chi_edu_all_val_panel4"
        Me.maineme_chi_edu_all_val_panel4.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel4.TabIndex = 11
        '
        'maineme_chi_edu_all_vals_label4
        '
        Me.maineme_chi_edu_all_vals_label4.AutoSize = True
        Me.maineme_chi_edu_all_vals_label4.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label4.Name = "maineme_chi_edu_all_vals_label4"
        Me.maineme_chi_edu_all_vals_label4.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label4.TabIndex = 0
        Me.maineme_chi_edu_all_vals_label4.Text = "合計金額"
        '
        'maineme_chi_edu_all_val_label4
        '
        Me.maineme_chi_edu_all_val_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label4.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label4.Name = "maineme_chi_edu_all_val_label4"
        Me.maineme_chi_edu_all_val_label4.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label4.TabIndex = 1
        '
        'maineme_chi_edu_all_upval_label4
        '
        Me.maineme_chi_edu_all_upval_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_4BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label4.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label4.Name = "maineme_chi_edu_all_upval_label4"
        Me.maineme_chi_edu_all_upval_label4.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label4.TabIndex = 2
        '
        'maineme_chi_edu5
        '
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_grade_label5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_year_label5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_year_text5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_status_label5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_status_combo5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_fs_age_label5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_age_label5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_fsno_label5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_fsno_text5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_school_val_panel5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_school_type_panel5)
        Me.maineme_chi_edu5.Controls.Add(Me.maineme_chi_edu_all_val_panel5)
        Me.maineme_chi_edu5.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu5.Location = New System.Drawing.Point(6, 550)
        Me.maineme_chi_edu5.Name = "maineme_chi_edu5"
        Me.maineme_chi_edu5.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu5.TabIndex = 6
        '
        'maineme_chi_edu_grade_label5
        '
        Me.maineme_chi_edu_grade_label5.AutoSize = True
        Me.maineme_chi_edu_grade_label5.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label5.Name = "maineme_chi_edu_grade_label5"
        Me.maineme_chi_edu_grade_label5.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label5.TabIndex = 0
        Me.maineme_chi_edu_grade_label5.Text = "年生"
        '
        'maineme_chi_edu_year_label5
        '
        Me.maineme_chi_edu_year_label5.AutoSize = True
        Me.maineme_chi_edu_year_label5.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label5.Name = "maineme_chi_edu_year_label5"
        Me.maineme_chi_edu_year_label5.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label5.TabIndex = 1
        Me.maineme_chi_edu_year_label5.Text = "学年"
        '
        'maineme_chi_edu_year_text5
        '
        Me.maineme_chi_edu_year_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text5.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text5.Name = "maineme_chi_edu_year_text5"
        Me.maineme_chi_edu_year_text5.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text5.TabIndex = 2
        '
        'maineme_chi_edu_status_label5
        '
        Me.maineme_chi_edu_status_label5.AutoSize = True
        Me.maineme_chi_edu_status_label5.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label5.Name = "maineme_chi_edu_status_label5"
        Me.maineme_chi_edu_status_label5.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label5.TabIndex = 3
        Me.maineme_chi_edu_status_label5.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo5
        '
        Me.maineme_chi_edu_status_combo5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo5.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo5.Name = "maineme_chi_edu_status_combo5"
        Me.maineme_chi_edu_status_combo5.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo5.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label5
        '
        Me.maineme_chi_edu_fs_age_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label5.AutoSize = True
        Me.maineme_chi_edu_fs_age_label5.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label5.Name = "maineme_chi_edu_fs_age_label5"
        Me.maineme_chi_edu_fs_age_label5.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label5.TabIndex = 5
        '
        'maineme_chi_edu_age_label5
        '
        Me.maineme_chi_edu_age_label5.AutoSize = True
        Me.maineme_chi_edu_age_label5.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label5.Name = "maineme_chi_edu_age_label5"
        Me.maineme_chi_edu_age_label5.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label5.TabIndex = 6
        Me.maineme_chi_edu_age_label5.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label5
        '
        Me.maineme_chi_edu_fsno_label5.AutoSize = True
        Me.maineme_chi_edu_fsno_label5.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label5.Name = "maineme_chi_edu_fsno_label5"
        Me.maineme_chi_edu_fsno_label5.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label5.TabIndex = 7
        Me.maineme_chi_edu_fsno_label5.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text5
        '
        Me.maineme_chi_edu_fsno_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text5.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text5.Name = "maineme_chi_edu_fsno_text5"
        Me.maineme_chi_edu_fsno_text5.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text5.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel5
        '
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_mid_school_val5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_kind_school_val5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_colleges_val_label5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_college_val_det_btn5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_college_val_label5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_high_val_det_btn5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_high_val_label5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_mid_val_label5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_ele_val_label5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_kind_val_label5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_school_val_label5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_ele_school_val5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_high_school_val5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_college_school_val5)
        Me.maineme_chi_edu_school_val_panel5.Controls.Add(Me.maineme_chi_edu_school_test_val_btn5)
        Me.maineme_chi_edu_school_val_panel5.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel5.Name = "maineme_chi_edu_school_val_panel5"
        Me.maineme_chi_edu_school_val_panel5.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel5.TabIndex = 9
        '
        'maineme_chi_edu_mid_school_val5
        '
        Me.maineme_chi_edu_mid_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val5.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val5.Name = "maineme_chi_edu_mid_school_val5"
        Me.maineme_chi_edu_mid_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val5.TabIndex = 0
        '
        'maineme_chi_edu_kind_school_val5
        '
        Me.maineme_chi_edu_kind_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val5.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val5.Name = "maineme_chi_edu_kind_school_val5"
        Me.maineme_chi_edu_kind_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val5.TabIndex = 1
        '
        'maineme_chi_edu_colleges_val_label5
        '
        Me.maineme_chi_edu_colleges_val_label5.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label5.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label5.Name = "maineme_chi_edu_colleges_val_label5"
        Me.maineme_chi_edu_colleges_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label5.TabIndex = 2
        Me.maineme_chi_edu_colleges_val_label5.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn5
        '
        Me.maineme_chi_edu_college_val_det_btn5.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn5.Name = "maineme_chi_edu_college_val_det_btn5"
        Me.maineme_chi_edu_college_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn5.TabIndex = 3
        Me.maineme_chi_edu_college_val_det_btn5.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label5
        '
        Me.maineme_chi_edu_college_val_label5.AutoSize = True
        Me.maineme_chi_edu_college_val_label5.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label5.Name = "maineme_chi_edu_college_val_label5"
        Me.maineme_chi_edu_college_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label5.TabIndex = 4
        Me.maineme_chi_edu_college_val_label5.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn5
        '
        Me.maineme_chi_edu_high_val_det_btn5.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn5.Name = "maineme_chi_edu_high_val_det_btn5"
        Me.maineme_chi_edu_high_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn5.TabIndex = 5
        Me.maineme_chi_edu_high_val_det_btn5.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label5
        '
        Me.maineme_chi_edu_high_val_label5.AutoSize = True
        Me.maineme_chi_edu_high_val_label5.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label5.Name = "maineme_chi_edu_high_val_label5"
        Me.maineme_chi_edu_high_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label5.TabIndex = 6
        Me.maineme_chi_edu_high_val_label5.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn5
        '
        Me.maineme_chi_edu_mid_val_det_btn5.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn5.Name = "maineme_chi_edu_mid_val_det_btn5"
        Me.maineme_chi_edu_mid_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn5.TabIndex = 7
        Me.maineme_chi_edu_mid_val_det_btn5.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label5
        '
        Me.maineme_chi_edu_mid_val_label5.AutoSize = True
        Me.maineme_chi_edu_mid_val_label5.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label5.Name = "maineme_chi_edu_mid_val_label5"
        Me.maineme_chi_edu_mid_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label5.TabIndex = 8
        Me.maineme_chi_edu_mid_val_label5.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn5
        '
        Me.maineme_chi_edu_ele_val_det_btn5.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn5.Name = "maineme_chi_edu_ele_val_det_btn5"
        Me.maineme_chi_edu_ele_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn5.TabIndex = 9
        Me.maineme_chi_edu_ele_val_det_btn5.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label5
        '
        Me.maineme_chi_edu_ele_val_label5.AutoSize = True
        Me.maineme_chi_edu_ele_val_label5.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label5.Name = "maineme_chi_edu_ele_val_label5"
        Me.maineme_chi_edu_ele_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label5.TabIndex = 10
        Me.maineme_chi_edu_ele_val_label5.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn5
        '
        Me.maineme_chi_edu_kind_val_det_btn5.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn5.Name = "maineme_chi_edu_kind_val_det_btn5"
        Me.maineme_chi_edu_kind_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn5.TabIndex = 11
        Me.maineme_chi_edu_kind_val_det_btn5.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn5.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label5
        '
        Me.maineme_chi_edu_kind_val_label5.AutoSize = True
        Me.maineme_chi_edu_kind_val_label5.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label5.Name = "maineme_chi_edu_kind_val_label5"
        Me.maineme_chi_edu_kind_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label5.TabIndex = 12
        Me.maineme_chi_edu_kind_val_label5.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label5
        '
        Me.maineme_chi_edu_school_val_label5.AutoSize = True
        Me.maineme_chi_edu_school_val_label5.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label5.Name = "maineme_chi_edu_school_val_label5"
        Me.maineme_chi_edu_school_val_label5.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label5.TabIndex = 13
        Me.maineme_chi_edu_school_val_label5.Text = "教育費"
        '
        'maineme_chi_edu_ele_school_val5
        '
        Me.maineme_chi_edu_ele_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val5.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val5.Name = "maineme_chi_edu_ele_school_val5"
        Me.maineme_chi_edu_ele_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val5.TabIndex = 14
        '
        'maineme_chi_edu_high_school_val5
        '
        Me.maineme_chi_edu_high_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val5.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val5.Name = "maineme_chi_edu_high_school_val5"
        Me.maineme_chi_edu_high_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val5.TabIndex = 15
        '
        'maineme_chi_edu_college_school_val5
        '
        Me.maineme_chi_edu_college_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val5.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val5.Name = "maineme_chi_edu_college_school_val5"
        Me.maineme_chi_edu_college_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val5.TabIndex = 16
        '
        'maineme_chi_edu_school_test_val_btn5
        '
        Me.maineme_chi_edu_school_test_val_btn5.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn5.Name = "maineme_chi_edu_school_test_val_btn5"
        Me.maineme_chi_edu_school_test_val_btn5.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn5.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn5.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn5.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel5
        '
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_area_mno5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_area_label5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_study_mno5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_colleges_label5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_college_mno5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_high_school_mno5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_mid_school_mno5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_ele_school_mno5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_kind_school_mno5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_school_type_label5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_college_label5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_high_school_label5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_mid_school_label5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_ele_school_label5)
        Me.maineme_chi_edu_school_type_panel5.Controls.Add(Me.maineme_chi_edu_kind_school_label5)
        Me.maineme_chi_edu_school_type_panel5.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel5.Name = "maineme_chi_edu_school_type_panel5"
        Me.maineme_chi_edu_school_type_panel5.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel5.TabIndex = 10
        '
        'maineme_chi_edu_area_mno5
        '
        Me.maineme_chi_edu_area_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_5BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno5.DataSource = Me.Areamst41BindingSource
        Me.maineme_chi_edu_area_mno5.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno5.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno5.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno5.Name = "maineme_chi_edu_area_mno5"
        Me.maineme_chi_edu_area_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno5.TabIndex = 0
        Me.maineme_chi_edu_area_mno5.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label5
        '
        Me.maineme_chi_edu_area_label5.AutoSize = True
        Me.maineme_chi_edu_area_label5.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label5.Name = "maineme_chi_edu_area_label5"
        Me.maineme_chi_edu_area_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label5.TabIndex = 1
        Me.maineme_chi_edu_area_label5.Text = "住まい"
        '
        'maineme_chi_edu_study_mno5
        '
        Me.maineme_chi_edu_study_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_5BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno5.DataSource = Me.Studymst41BindingSource
        Me.maineme_chi_edu_study_mno5.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno5.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno5.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno5.Name = "maineme_chi_edu_study_mno5"
        Me.maineme_chi_edu_study_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno5.TabIndex = 2
        Me.maineme_chi_edu_study_mno5.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label5
        '
        Me.maineme_chi_edu_colleges_label5.AutoSize = True
        Me.maineme_chi_edu_colleges_label5.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label5.Name = "maineme_chi_edu_colleges_label5"
        Me.maineme_chi_edu_colleges_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label5.TabIndex = 3
        Me.maineme_chi_edu_colleges_label5.Text = "学部"
        '
        'maineme_chi_edu_college_mno5
        '
        Me.maineme_chi_edu_college_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_5BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno5.DataSource = Me.Collengemst41BindingSource
        Me.maineme_chi_edu_college_mno5.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno5.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno5.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno5.Name = "maineme_chi_edu_college_mno5"
        Me.maineme_chi_edu_college_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno5.TabIndex = 4
        Me.maineme_chi_edu_college_mno5.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno5
        '
        Me.maineme_chi_edu_high_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_5BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno5.DataSource = Me.Schoolmstme4BindingSource
        Me.maineme_chi_edu_high_school_mno5.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno5.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno5.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno5.Name = "maineme_chi_edu_high_school_mno5"
        Me.maineme_chi_edu_high_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno5.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno5.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno5
        '
        Me.maineme_chi_edu_mid_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_5BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno5.DataSource = Me.Schoolmstme41BindingSource
        Me.maineme_chi_edu_mid_school_mno5.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno5.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno5.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno5.Name = "maineme_chi_edu_mid_school_mno5"
        Me.maineme_chi_edu_mid_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno5.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno5.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno5
        '
        Me.maineme_chi_edu_ele_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_5BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno5.DataSource = Me.Schoolmstme42BindingSource
        Me.maineme_chi_edu_ele_school_mno5.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno5.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno5.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno5.Name = "maineme_chi_edu_ele_school_mno5"
        Me.maineme_chi_edu_ele_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno5.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno5.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno5
        '
        Me.maineme_chi_edu_kind_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_5BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno5.DataSource = Me.Schoolmstme43BindingSource
        Me.maineme_chi_edu_kind_school_mno5.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno5.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno5.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno5.Name = "maineme_chi_edu_kind_school_mno5"
        Me.maineme_chi_edu_kind_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno5.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno5.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label5
        '
        Me.maineme_chi_edu_school_type_label5.AutoSize = True
        Me.maineme_chi_edu_school_type_label5.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label5.Name = "maineme_chi_edu_school_type_label5"
        Me.maineme_chi_edu_school_type_label5.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label5.TabIndex = 9
        Me.maineme_chi_edu_school_type_label5.Text = "学校種別"
        '
        'maineme_chi_edu_college_label5
        '
        Me.maineme_chi_edu_college_label5.AutoSize = True
        Me.maineme_chi_edu_college_label5.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label5.Name = "maineme_chi_edu_college_label5"
        Me.maineme_chi_edu_college_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label5.TabIndex = 10
        Me.maineme_chi_edu_college_label5.Text = "大学"
        '
        'maineme_chi_edu_high_school_label5
        '
        Me.maineme_chi_edu_high_school_label5.AutoSize = True
        Me.maineme_chi_edu_high_school_label5.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label5.Name = "maineme_chi_edu_high_school_label5"
        Me.maineme_chi_edu_high_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label5.TabIndex = 11
        Me.maineme_chi_edu_high_school_label5.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label5
        '
        Me.maineme_chi_edu_mid_school_label5.AutoSize = True
        Me.maineme_chi_edu_mid_school_label5.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label5.Name = "maineme_chi_edu_mid_school_label5"
        Me.maineme_chi_edu_mid_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label5.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label5.Text = "中学校"
        '
        'maineme_chi_edu_ele_school_label5
        '
        Me.maineme_chi_edu_ele_school_label5.AutoSize = True
        Me.maineme_chi_edu_ele_school_label5.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label5.Name = "maineme_chi_edu_ele_school_label5"
        Me.maineme_chi_edu_ele_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label5.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label5.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label5
        '
        Me.maineme_chi_edu_kind_school_label5.AutoSize = True
        Me.maineme_chi_edu_kind_school_label5.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label5.Name = "maineme_chi_edu_kind_school_label5"
        Me.maineme_chi_edu_kind_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label5.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label5.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel5
        '
        Me.maineme_chi_edu_all_val_panel5.Controls.Add(Me.maineme_chi_edu_all_vals_label5)
        Me.maineme_chi_edu_all_val_panel5.Controls.Add(Me.maineme_chi_edu_all_val_label5)
        Me.maineme_chi_edu_all_val_panel5.Controls.Add(Me.maineme_chi_edu_all_upval_label5)
        Me.maineme_chi_edu_all_val_panel5.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel5.Name = "maineme_chi_edu_all_val_panel5"
        Me.maineme_chi_edu_all_val_panel5.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel5.TabIndex = 11
        '
        'maineme_chi_edu_all_vals_label5
        '
        Me.maineme_chi_edu_all_vals_label5.AutoSize = True
        Me.maineme_chi_edu_all_vals_label5.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label5.Name = "maineme_chi_edu_all_vals_label5"
        Me.maineme_chi_edu_all_vals_label5.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label5.TabIndex = 0
        Me.maineme_chi_edu_all_vals_label5.Text = "合計金額"
        '
        'maineme_chi_edu_all_val_label5
        '
        Me.maineme_chi_edu_all_val_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label5.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label5.Name = "maineme_chi_edu_all_val_label5"
        Me.maineme_chi_edu_all_val_label5.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label5.TabIndex = 1
        '
        'maineme_chi_edu_all_upval_label5
        '
        Me.maineme_chi_edu_all_upval_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_5BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label5.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label5.Name = "maineme_chi_edu_all_upval_label5"
        Me.maineme_chi_edu_all_upval_label5.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label5.TabIndex = 2
        '
        'maineme_chi_edu6
        '
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_grade_label6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_year_label6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_year_text6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_status_label6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_status_combo6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_fs_age_label6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_age_label6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_fsno_label6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_fsno_text6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_school_val_panel6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_school_type_panel6)
        Me.maineme_chi_edu6.Controls.Add(Me.maineme_chi_edu_all_val_panel6)
        Me.maineme_chi_edu6.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu6.Location = New System.Drawing.Point(6, 678)
        Me.maineme_chi_edu6.Name = "maineme_chi_edu6"
        Me.maineme_chi_edu6.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu6.TabIndex = 7
        '
        'maineme_chi_edu_grade_label6
        '
        Me.maineme_chi_edu_grade_label6.AutoSize = True
        Me.maineme_chi_edu_grade_label6.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label6.Name = "maineme_chi_edu_grade_label6"
        Me.maineme_chi_edu_grade_label6.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label6.TabIndex = 0
        Me.maineme_chi_edu_grade_label6.Text = "年生"
        '
        'maineme_chi_edu_year_label6
        '
        Me.maineme_chi_edu_year_label6.AutoSize = True
        Me.maineme_chi_edu_year_label6.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label6.Name = "maineme_chi_edu_year_label6"
        Me.maineme_chi_edu_year_label6.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label6.TabIndex = 1
        Me.maineme_chi_edu_year_label6.Text = "学年"
        '
        'maineme_chi_edu_year_text6
        '
        Me.maineme_chi_edu_year_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text6.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text6.Name = "maineme_chi_edu_year_text6"
        Me.maineme_chi_edu_year_text6.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text6.TabIndex = 2
        '
        'maineme_chi_edu_status_label6
        '
        Me.maineme_chi_edu_status_label6.AutoSize = True
        Me.maineme_chi_edu_status_label6.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label6.Name = "maineme_chi_edu_status_label6"
        Me.maineme_chi_edu_status_label6.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label6.TabIndex = 3
        Me.maineme_chi_edu_status_label6.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo6
        '
        Me.maineme_chi_edu_status_combo6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo6.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo6.Name = "maineme_chi_edu_status_combo6"
        Me.maineme_chi_edu_status_combo6.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo6.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label6
        '
        Me.maineme_chi_edu_fs_age_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label6.AutoSize = True
        Me.maineme_chi_edu_fs_age_label6.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label6.Name = "maineme_chi_edu_fs_age_label6"
        Me.maineme_chi_edu_fs_age_label6.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label6.TabIndex = 5
        '
        'maineme_chi_edu_age_label6
        '
        Me.maineme_chi_edu_age_label6.AutoSize = True
        Me.maineme_chi_edu_age_label6.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label6.Name = "maineme_chi_edu_age_label6"
        Me.maineme_chi_edu_age_label6.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label6.TabIndex = 6
        Me.maineme_chi_edu_age_label6.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label6
        '
        Me.maineme_chi_edu_fsno_label6.AutoSize = True
        Me.maineme_chi_edu_fsno_label6.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label6.Name = "maineme_chi_edu_fsno_label6"
        Me.maineme_chi_edu_fsno_label6.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label6.TabIndex = 7
        Me.maineme_chi_edu_fsno_label6.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text6
        '
        Me.maineme_chi_edu_fsno_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text6.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text6.Name = "maineme_chi_edu_fsno_text6"
        Me.maineme_chi_edu_fsno_text6.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text6.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel6
        '
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_mid_school_val6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_kind_school_val6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_colleges_val_label6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_college_val_det_btn6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_college_val_label6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_high_val_det_btn6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_high_val_label6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_mid_val_label6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_ele_val_label6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_kind_val_label6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_school_val_label6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_ele_school_val6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_high_school_val6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_college_school_val6)
        Me.maineme_chi_edu_school_val_panel6.Controls.Add(Me.maineme_chi_edu_school_test_val_btn6)
        Me.maineme_chi_edu_school_val_panel6.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel6.Name = "maineme_chi_edu_school_val_panel6"
        Me.maineme_chi_edu_school_val_panel6.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel6.TabIndex = 9
        '
        'maineme_chi_edu_mid_school_val6
        '
        Me.maineme_chi_edu_mid_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val6.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val6.Name = "maineme_chi_edu_mid_school_val6"
        Me.maineme_chi_edu_mid_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val6.TabIndex = 0
        '
        'maineme_chi_edu_kind_school_val6
        '
        Me.maineme_chi_edu_kind_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val6.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val6.Name = "maineme_chi_edu_kind_school_val6"
        Me.maineme_chi_edu_kind_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val6.TabIndex = 1
        '
        'maineme_chi_edu_colleges_val_label6
        '
        Me.maineme_chi_edu_colleges_val_label6.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label6.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label6.Name = "maineme_chi_edu_colleges_val_label6"
        Me.maineme_chi_edu_colleges_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label6.TabIndex = 2
        Me.maineme_chi_edu_colleges_val_label6.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn6
        '
        Me.maineme_chi_edu_college_val_det_btn6.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn6.Name = "maineme_chi_edu_college_val_det_btn6"
        Me.maineme_chi_edu_college_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn6.TabIndex = 3
        Me.maineme_chi_edu_college_val_det_btn6.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label6
        '
        Me.maineme_chi_edu_college_val_label6.AutoSize = True
        Me.maineme_chi_edu_college_val_label6.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label6.Name = "maineme_chi_edu_college_val_label6"
        Me.maineme_chi_edu_college_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label6.TabIndex = 4
        Me.maineme_chi_edu_college_val_label6.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn6
        '
        Me.maineme_chi_edu_high_val_det_btn6.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn6.Name = "maineme_chi_edu_high_val_det_btn6"
        Me.maineme_chi_edu_high_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn6.TabIndex = 5
        Me.maineme_chi_edu_high_val_det_btn6.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label6
        '
        Me.maineme_chi_edu_high_val_label6.AutoSize = True
        Me.maineme_chi_edu_high_val_label6.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label6.Name = "maineme_chi_edu_high_val_label6"
        Me.maineme_chi_edu_high_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label6.TabIndex = 6
        Me.maineme_chi_edu_high_val_label6.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn6
        '
        Me.maineme_chi_edu_mid_val_det_btn6.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn6.Name = "maineme_chi_edu_mid_val_det_btn6"
        Me.maineme_chi_edu_mid_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn6.TabIndex = 7
        Me.maineme_chi_edu_mid_val_det_btn6.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label6
        '
        Me.maineme_chi_edu_mid_val_label6.AutoSize = True
        Me.maineme_chi_edu_mid_val_label6.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label6.Name = "maineme_chi_edu_mid_val_label6"
        Me.maineme_chi_edu_mid_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label6.TabIndex = 8
        Me.maineme_chi_edu_mid_val_label6.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn6
        '
        Me.maineme_chi_edu_ele_val_det_btn6.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn6.Name = "maineme_chi_edu_ele_val_det_btn6"
        Me.maineme_chi_edu_ele_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn6.TabIndex = 9
        Me.maineme_chi_edu_ele_val_det_btn6.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label6
        '
        Me.maineme_chi_edu_ele_val_label6.AutoSize = True
        Me.maineme_chi_edu_ele_val_label6.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label6.Name = "maineme_chi_edu_ele_val_label6"
        Me.maineme_chi_edu_ele_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label6.TabIndex = 10
        Me.maineme_chi_edu_ele_val_label6.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn6
        '
        Me.maineme_chi_edu_kind_val_det_btn6.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn6.Name = "maineme_chi_edu_kind_val_det_btn6"
        Me.maineme_chi_edu_kind_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn6.TabIndex = 11
        Me.maineme_chi_edu_kind_val_det_btn6.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn6.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label6
        '
        Me.maineme_chi_edu_kind_val_label6.AutoSize = True
        Me.maineme_chi_edu_kind_val_label6.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label6.Name = "maineme_chi_edu_kind_val_label6"
        Me.maineme_chi_edu_kind_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label6.TabIndex = 12
        Me.maineme_chi_edu_kind_val_label6.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label6
        '
        Me.maineme_chi_edu_school_val_label6.AutoSize = True
        Me.maineme_chi_edu_school_val_label6.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label6.Name = "maineme_chi_edu_school_val_label6"
        Me.maineme_chi_edu_school_val_label6.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label6.TabIndex = 13
        Me.maineme_chi_edu_school_val_label6.Text = "教育費"
        '
        'maineme_chi_edu_ele_school_val6
        '
        Me.maineme_chi_edu_ele_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val6.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val6.Name = "maineme_chi_edu_ele_school_val6"
        Me.maineme_chi_edu_ele_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val6.TabIndex = 14
        '
        'maineme_chi_edu_high_school_val6
        '
        Me.maineme_chi_edu_high_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val6.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val6.Name = "maineme_chi_edu_high_school_val6"
        Me.maineme_chi_edu_high_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val6.TabIndex = 15
        '
        'maineme_chi_edu_college_school_val6
        '
        Me.maineme_chi_edu_college_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val6.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val6.Name = "maineme_chi_edu_college_school_val6"
        Me.maineme_chi_edu_college_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val6.TabIndex = 16
        '
        'maineme_chi_edu_school_test_val_btn6
        '
        Me.maineme_chi_edu_school_test_val_btn6.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn6.Name = "maineme_chi_edu_school_test_val_btn6"
        Me.maineme_chi_edu_school_test_val_btn6.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn6.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn6.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn6.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel6
        '
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_area_mno6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_area_label6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_study_mno6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_colleges_label6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_college_mno6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_high_school_mno6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_mid_school_mno6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_ele_school_mno6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_kind_school_mno6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_school_type_label6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_college_label6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_high_school_label6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_mid_school_label6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_ele_school_label6)
        Me.maineme_chi_edu_school_type_panel6.Controls.Add(Me.maineme_chi_edu_kind_school_label6)
        Me.maineme_chi_edu_school_type_panel6.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel6.Name = "maineme_chi_edu_school_type_panel6"
        Me.maineme_chi_edu_school_type_panel6.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel6.TabIndex = 10
        '
        'maineme_chi_edu_area_mno6
        '
        Me.maineme_chi_edu_area_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_6BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno6.DataSource = Me.Areamst51BindingSource
        Me.maineme_chi_edu_area_mno6.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno6.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno6.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno6.Name = "maineme_chi_edu_area_mno6"
        Me.maineme_chi_edu_area_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno6.TabIndex = 0
        Me.maineme_chi_edu_area_mno6.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label6
        '
        Me.maineme_chi_edu_area_label6.AutoSize = True
        Me.maineme_chi_edu_area_label6.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label6.Name = "maineme_chi_edu_area_label6"
        Me.maineme_chi_edu_area_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label6.TabIndex = 1
        Me.maineme_chi_edu_area_label6.Text = "住まい"
        '
        'maineme_chi_edu_study_mno6
        '
        Me.maineme_chi_edu_study_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_6BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno6.DataSource = Me.Studymst51BindingSource
        Me.maineme_chi_edu_study_mno6.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno6.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno6.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno6.Name = "maineme_chi_edu_study_mno6"
        Me.maineme_chi_edu_study_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno6.TabIndex = 2
        Me.maineme_chi_edu_study_mno6.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label6
        '
        Me.maineme_chi_edu_colleges_label6.AutoSize = True
        Me.maineme_chi_edu_colleges_label6.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label6.Name = "maineme_chi_edu_colleges_label6"
        Me.maineme_chi_edu_colleges_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label6.TabIndex = 3
        Me.maineme_chi_edu_colleges_label6.Text = "学部"
        '
        'maineme_chi_edu_college_mno6
        '
        Me.maineme_chi_edu_college_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_6BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno6.DataSource = Me.Collengemst51BindingSource
        Me.maineme_chi_edu_college_mno6.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno6.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno6.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno6.Name = "maineme_chi_edu_college_mno6"
        Me.maineme_chi_edu_college_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno6.TabIndex = 4
        Me.maineme_chi_edu_college_mno6.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno6
        '
        Me.maineme_chi_edu_high_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_6BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno6.DataSource = Me.Schoolmstme5BindingSource
        Me.maineme_chi_edu_high_school_mno6.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno6.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno6.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno6.Name = "maineme_chi_edu_high_school_mno6"
        Me.maineme_chi_edu_high_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno6.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno6.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno6
        '
        Me.maineme_chi_edu_mid_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_6BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno6.DataSource = Me.Schoolmstme51BindingSource
        Me.maineme_chi_edu_mid_school_mno6.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno6.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno6.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno6.Name = "maineme_chi_edu_mid_school_mno6"
        Me.maineme_chi_edu_mid_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno6.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno6.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno6
        '
        Me.maineme_chi_edu_ele_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_6BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno6.DataSource = Me.Schoolmstme52BindingSource
        Me.maineme_chi_edu_ele_school_mno6.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno6.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno6.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno6.Name = "maineme_chi_edu_ele_school_mno6"
        Me.maineme_chi_edu_ele_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno6.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno6.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno6
        '
        Me.maineme_chi_edu_kind_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_6BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno6.DataSource = Me.Schoolmstme53BindingSource
        Me.maineme_chi_edu_kind_school_mno6.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno6.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno6.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno6.Name = "maineme_chi_edu_kind_school_mno6"
        Me.maineme_chi_edu_kind_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno6.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno6.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label6
        '
        Me.maineme_chi_edu_school_type_label6.AutoSize = True
        Me.maineme_chi_edu_school_type_label6.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label6.Name = "maineme_chi_edu_school_type_label6"
        Me.maineme_chi_edu_school_type_label6.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label6.TabIndex = 9
        Me.maineme_chi_edu_school_type_label6.Text = "学校種別"
        '
        'maineme_chi_edu_college_label6
        '
        Me.maineme_chi_edu_college_label6.AutoSize = True
        Me.maineme_chi_edu_college_label6.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label6.Name = "maineme_chi_edu_college_label6"
        Me.maineme_chi_edu_college_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label6.TabIndex = 10
        Me.maineme_chi_edu_college_label6.Text = "大学"
        '
        'maineme_chi_edu_high_school_label6
        '
        Me.maineme_chi_edu_high_school_label6.AutoSize = True
        Me.maineme_chi_edu_high_school_label6.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label6.Name = "maineme_chi_edu_high_school_label6"
        Me.maineme_chi_edu_high_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label6.TabIndex = 11
        Me.maineme_chi_edu_high_school_label6.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label6
        '
        Me.maineme_chi_edu_mid_school_label6.AutoSize = True
        Me.maineme_chi_edu_mid_school_label6.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label6.Name = "maineme_chi_edu_mid_school_label6"
        Me.maineme_chi_edu_mid_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label6.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label6.Text = "中学校"
        '
        'maineme_chi_edu_ele_school_label6
        '
        Me.maineme_chi_edu_ele_school_label6.AutoSize = True
        Me.maineme_chi_edu_ele_school_label6.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label6.Name = "maineme_chi_edu_ele_school_label6"
        Me.maineme_chi_edu_ele_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label6.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label6.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label6
        '
        Me.maineme_chi_edu_kind_school_label6.AutoSize = True
        Me.maineme_chi_edu_kind_school_label6.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label6.Name = "maineme_chi_edu_kind_school_label6"
        Me.maineme_chi_edu_kind_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label6.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label6.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel6
        '
        Me.maineme_chi_edu_all_val_panel6.Controls.Add(Me.maineme_chi_edu_all_vals_label6)
        Me.maineme_chi_edu_all_val_panel6.Controls.Add(Me.maineme_chi_edu_all_val_label6)
        Me.maineme_chi_edu_all_val_panel6.Controls.Add(Me.maineme_chi_edu_all_upval_label6)
        Me.maineme_chi_edu_all_val_panel6.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel6.Name = "maineme_chi_edu_all_val_panel6"
        Me.maineme_chi_edu_all_val_panel6.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel6.TabIndex = 11
        '
        'maineme_chi_edu_all_vals_label6
        '
        Me.maineme_chi_edu_all_vals_label6.AutoSize = True
        Me.maineme_chi_edu_all_vals_label6.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label6.Name = "maineme_chi_edu_all_vals_label6"
        Me.maineme_chi_edu_all_vals_label6.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label6.TabIndex = 0
        Me.maineme_chi_edu_all_vals_label6.Text = "合計金額"
        '
        'maineme_chi_edu_all_val_label6
        '
        Me.maineme_chi_edu_all_val_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label6.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label6.Name = "maineme_chi_edu_all_val_label6"
        Me.maineme_chi_edu_all_val_label6.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label6.TabIndex = 1
        '
        'maineme_chi_edu_all_upval_label6
        '
        Me.maineme_chi_edu_all_upval_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_6BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label6.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label6.Name = "maineme_chi_edu_all_upval_label6"
        Me.maineme_chi_edu_all_upval_label6.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label6.TabIndex = 2
        '
        'maineme_chi_edu7
        '
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_grade_label7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_year_label7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_year_text7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_status_label7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_status_combo7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_fs_age_label7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_age_label7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_fsno_label7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_fsno_text7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_school_val_panel7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_school_type_panel7)
        Me.maineme_chi_edu7.Controls.Add(Me.maineme_chi_edu_all_val_panel7)
        Me.maineme_chi_edu7.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu7.Location = New System.Drawing.Point(6, 806)
        Me.maineme_chi_edu7.Name = "maineme_chi_edu7"
        Me.maineme_chi_edu7.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu7.TabIndex = 8
        '
        'maineme_chi_edu_grade_label7
        '
        Me.maineme_chi_edu_grade_label7.AutoSize = True
        Me.maineme_chi_edu_grade_label7.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label7.Name = "maineme_chi_edu_grade_label7"
        Me.maineme_chi_edu_grade_label7.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label7.TabIndex = 0
        Me.maineme_chi_edu_grade_label7.Text = "年生"
        '
        'maineme_chi_edu_year_label7
        '
        Me.maineme_chi_edu_year_label7.AutoSize = True
        Me.maineme_chi_edu_year_label7.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label7.Name = "maineme_chi_edu_year_label7"
        Me.maineme_chi_edu_year_label7.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label7.TabIndex = 1
        Me.maineme_chi_edu_year_label7.Text = "学年"
        '
        'maineme_chi_edu_year_text7
        '
        Me.maineme_chi_edu_year_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text7.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text7.Name = "maineme_chi_edu_year_text7"
        Me.maineme_chi_edu_year_text7.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text7.TabIndex = 2
        '
        'maineme_chi_edu_status_label7
        '
        Me.maineme_chi_edu_status_label7.AutoSize = True
        Me.maineme_chi_edu_status_label7.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label7.Name = "maineme_chi_edu_status_label7"
        Me.maineme_chi_edu_status_label7.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label7.TabIndex = 3
        Me.maineme_chi_edu_status_label7.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo7
        '
        Me.maineme_chi_edu_status_combo7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo7.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo7.Name = "maineme_chi_edu_status_combo7"
        Me.maineme_chi_edu_status_combo7.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo7.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label7
        '
        Me.maineme_chi_edu_fs_age_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label7.AutoSize = True
        Me.maineme_chi_edu_fs_age_label7.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label7.Name = "maineme_chi_edu_fs_age_label7"
        Me.maineme_chi_edu_fs_age_label7.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label7.TabIndex = 5
        '
        'maineme_chi_edu_age_label7
        '
        Me.maineme_chi_edu_age_label7.AutoSize = True
        Me.maineme_chi_edu_age_label7.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label7.Name = "maineme_chi_edu_age_label7"
        Me.maineme_chi_edu_age_label7.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label7.TabIndex = 6
        Me.maineme_chi_edu_age_label7.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label7
        '
        Me.maineme_chi_edu_fsno_label7.AutoSize = True
        Me.maineme_chi_edu_fsno_label7.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label7.Name = "maineme_chi_edu_fsno_label7"
        Me.maineme_chi_edu_fsno_label7.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label7.TabIndex = 7
        Me.maineme_chi_edu_fsno_label7.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text7
        '
        Me.maineme_chi_edu_fsno_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text7.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text7.Name = "maineme_chi_edu_fsno_text7"
        Me.maineme_chi_edu_fsno_text7.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text7.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel7
        '
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_mid_school_val7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_kind_school_val7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_colleges_val_label7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_college_val_det_btn7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_college_val_label7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_high_val_det_btn7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_high_val_label7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_mid_val_label7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_ele_val_label7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_kind_val_label7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_school_val_label7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_ele_school_val7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_high_school_val7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_college_school_val7)
        Me.maineme_chi_edu_school_val_panel7.Controls.Add(Me.maineme_chi_edu_school_test_val_btn7)
        Me.maineme_chi_edu_school_val_panel7.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel7.Name = "maineme_chi_edu_school_val_panel7"
        Me.maineme_chi_edu_school_val_panel7.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel7.TabIndex = 9
        '
        'maineme_chi_edu_mid_school_val7
        '
        Me.maineme_chi_edu_mid_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val7.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val7.Name = "maineme_chi_edu_mid_school_val7"
        Me.maineme_chi_edu_mid_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val7.TabIndex = 0
        '
        'maineme_chi_edu_kind_school_val7
        '
        Me.maineme_chi_edu_kind_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val7.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val7.Name = "maineme_chi_edu_kind_school_val7"
        Me.maineme_chi_edu_kind_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val7.TabIndex = 1
        '
        'maineme_chi_edu_colleges_val_label7
        '
        Me.maineme_chi_edu_colleges_val_label7.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label7.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label7.Name = "maineme_chi_edu_colleges_val_label7"
        Me.maineme_chi_edu_colleges_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label7.TabIndex = 2
        Me.maineme_chi_edu_colleges_val_label7.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn7
        '
        Me.maineme_chi_edu_college_val_det_btn7.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn7.Name = "maineme_chi_edu_college_val_det_btn7"
        Me.maineme_chi_edu_college_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn7.TabIndex = 3
        Me.maineme_chi_edu_college_val_det_btn7.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label7
        '
        Me.maineme_chi_edu_college_val_label7.AutoSize = True
        Me.maineme_chi_edu_college_val_label7.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label7.Name = "maineme_chi_edu_college_val_label7"
        Me.maineme_chi_edu_college_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label7.TabIndex = 4
        Me.maineme_chi_edu_college_val_label7.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn7
        '
        Me.maineme_chi_edu_high_val_det_btn7.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn7.Name = "maineme_chi_edu_high_val_det_btn7"
        Me.maineme_chi_edu_high_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn7.TabIndex = 5
        Me.maineme_chi_edu_high_val_det_btn7.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label7
        '
        Me.maineme_chi_edu_high_val_label7.AutoSize = True
        Me.maineme_chi_edu_high_val_label7.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label7.Name = "maineme_chi_edu_high_val_label7"
        Me.maineme_chi_edu_high_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label7.TabIndex = 6
        Me.maineme_chi_edu_high_val_label7.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn7
        '
        Me.maineme_chi_edu_mid_val_det_btn7.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn7.Name = "maineme_chi_edu_mid_val_det_btn7"
        Me.maineme_chi_edu_mid_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn7.TabIndex = 7
        Me.maineme_chi_edu_mid_val_det_btn7.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label7
        '
        Me.maineme_chi_edu_mid_val_label7.AutoSize = True
        Me.maineme_chi_edu_mid_val_label7.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label7.Name = "maineme_chi_edu_mid_val_label7"
        Me.maineme_chi_edu_mid_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label7.TabIndex = 8
        Me.maineme_chi_edu_mid_val_label7.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn7
        '
        Me.maineme_chi_edu_ele_val_det_btn7.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn7.Name = "maineme_chi_edu_ele_val_det_btn7"
        Me.maineme_chi_edu_ele_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn7.TabIndex = 9
        Me.maineme_chi_edu_ele_val_det_btn7.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label7
        '
        Me.maineme_chi_edu_ele_val_label7.AutoSize = True
        Me.maineme_chi_edu_ele_val_label7.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label7.Name = "maineme_chi_edu_ele_val_label7"
        Me.maineme_chi_edu_ele_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label7.TabIndex = 10
        Me.maineme_chi_edu_ele_val_label7.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn7
        '
        Me.maineme_chi_edu_kind_val_det_btn7.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn7.Name = "maineme_chi_edu_kind_val_det_btn7"
        Me.maineme_chi_edu_kind_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn7.TabIndex = 11
        Me.maineme_chi_edu_kind_val_det_btn7.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn7.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label7
        '
        Me.maineme_chi_edu_kind_val_label7.AutoSize = True
        Me.maineme_chi_edu_kind_val_label7.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label7.Name = "maineme_chi_edu_kind_val_label7"
        Me.maineme_chi_edu_kind_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label7.TabIndex = 12
        Me.maineme_chi_edu_kind_val_label7.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label7
        '
        Me.maineme_chi_edu_school_val_label7.AutoSize = True
        Me.maineme_chi_edu_school_val_label7.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label7.Name = "maineme_chi_edu_school_val_label7"
        Me.maineme_chi_edu_school_val_label7.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label7.TabIndex = 13
        Me.maineme_chi_edu_school_val_label7.Text = "教育費"
        '
        'maineme_chi_edu_ele_school_val7
        '
        Me.maineme_chi_edu_ele_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val7.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val7.Name = "maineme_chi_edu_ele_school_val7"
        Me.maineme_chi_edu_ele_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val7.TabIndex = 14
        '
        'maineme_chi_edu_high_school_val7
        '
        Me.maineme_chi_edu_high_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val7.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val7.Name = "maineme_chi_edu_high_school_val7"
        Me.maineme_chi_edu_high_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val7.TabIndex = 15
        '
        'maineme_chi_edu_college_school_val7
        '
        Me.maineme_chi_edu_college_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val7.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val7.Name = "maineme_chi_edu_college_school_val7"
        Me.maineme_chi_edu_college_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val7.TabIndex = 16
        '
        'maineme_chi_edu_school_test_val_btn7
        '
        Me.maineme_chi_edu_school_test_val_btn7.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn7.Name = "maineme_chi_edu_school_test_val_btn7"
        Me.maineme_chi_edu_school_test_val_btn7.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn7.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn7.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn7.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel7
        '
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_area_mno7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_area_label7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_study_mno7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_colleges_label7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_college_mno7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_high_school_mno7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_mid_school_mno7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_ele_school_mno7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_kind_school_mno7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_school_type_label7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_college_label7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_high_school_label7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_mid_school_label7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_ele_school_label7)
        Me.maineme_chi_edu_school_type_panel7.Controls.Add(Me.maineme_chi_edu_kind_school_label7)
        Me.maineme_chi_edu_school_type_panel7.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel7.Name = "maineme_chi_edu_school_type_panel7"
        Me.maineme_chi_edu_school_type_panel7.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel7.TabIndex = 10
        '
        'maineme_chi_edu_area_mno7
        '
        Me.maineme_chi_edu_area_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_7BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno7.DataSource = Me.Areamst61BindingSource
        Me.maineme_chi_edu_area_mno7.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno7.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno7.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno7.Name = "maineme_chi_edu_area_mno7"
        Me.maineme_chi_edu_area_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno7.TabIndex = 0
        Me.maineme_chi_edu_area_mno7.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label7
        '
        Me.maineme_chi_edu_area_label7.AutoSize = True
        Me.maineme_chi_edu_area_label7.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label7.Name = "maineme_chi_edu_area_label7"
        Me.maineme_chi_edu_area_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label7.TabIndex = 1
        Me.maineme_chi_edu_area_label7.Text = "住まい"
        '
        'maineme_chi_edu_study_mno7
        '
        Me.maineme_chi_edu_study_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_7BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno7.DataSource = Me.Studymst61BindingSource
        Me.maineme_chi_edu_study_mno7.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno7.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno7.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno7.Name = "maineme_chi_edu_study_mno7"
        Me.maineme_chi_edu_study_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno7.TabIndex = 2
        Me.maineme_chi_edu_study_mno7.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label7
        '
        Me.maineme_chi_edu_colleges_label7.AutoSize = True
        Me.maineme_chi_edu_colleges_label7.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label7.Name = "maineme_chi_edu_colleges_label7"
        Me.maineme_chi_edu_colleges_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label7.TabIndex = 3
        Me.maineme_chi_edu_colleges_label7.Text = "学部"
        '
        'maineme_chi_edu_college_mno7
        '
        Me.maineme_chi_edu_college_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_7BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno7.DataSource = Me.Collengemst61BindingSource
        Me.maineme_chi_edu_college_mno7.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno7.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno7.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno7.Name = "maineme_chi_edu_college_mno7"
        Me.maineme_chi_edu_college_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno7.TabIndex = 4
        Me.maineme_chi_edu_college_mno7.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno7
        '
        Me.maineme_chi_edu_high_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_7BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno7.DataSource = Me.Schoolmstme6BindingSource
        Me.maineme_chi_edu_high_school_mno7.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno7.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno7.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno7.Name = "maineme_chi_edu_high_school_mno7"
        Me.maineme_chi_edu_high_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno7.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno7.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno7
        '
        Me.maineme_chi_edu_mid_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_7BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno7.DataSource = Me.Schoolmstme61BindingSource
        Me.maineme_chi_edu_mid_school_mno7.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno7.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno7.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno7.Name = "maineme_chi_edu_mid_school_mno7"
        Me.maineme_chi_edu_mid_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno7.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno7.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno7
        '
        Me.maineme_chi_edu_ele_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_7BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno7.DataSource = Me.Schoolmstme62BindingSource
        Me.maineme_chi_edu_ele_school_mno7.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno7.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno7.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno7.Name = "maineme_chi_edu_ele_school_mno7"
        Me.maineme_chi_edu_ele_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno7.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno7.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno7
        '
        Me.maineme_chi_edu_kind_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_7BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno7.DataSource = Me.Schoolmstme63BindingSource
        Me.maineme_chi_edu_kind_school_mno7.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno7.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno7.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno7.Name = "maineme_chi_edu_kind_school_mno7"
        Me.maineme_chi_edu_kind_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno7.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno7.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label7
        '
        Me.maineme_chi_edu_school_type_label7.AutoSize = True
        Me.maineme_chi_edu_school_type_label7.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label7.Name = "maineme_chi_edu_school_type_label7"
        Me.maineme_chi_edu_school_type_label7.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label7.TabIndex = 9
        Me.maineme_chi_edu_school_type_label7.Text = "学校種別"
        '
        'maineme_chi_edu_college_label7
        '
        Me.maineme_chi_edu_college_label7.AutoSize = True
        Me.maineme_chi_edu_college_label7.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label7.Name = "maineme_chi_edu_college_label7"
        Me.maineme_chi_edu_college_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label7.TabIndex = 10
        Me.maineme_chi_edu_college_label7.Text = "大学"
        '
        'maineme_chi_edu_high_school_label7
        '
        Me.maineme_chi_edu_high_school_label7.AutoSize = True
        Me.maineme_chi_edu_high_school_label7.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label7.Name = "maineme_chi_edu_high_school_label7"
        Me.maineme_chi_edu_high_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label7.TabIndex = 11
        Me.maineme_chi_edu_high_school_label7.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label7
        '
        Me.maineme_chi_edu_mid_school_label7.AutoSize = True
        Me.maineme_chi_edu_mid_school_label7.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label7.Name = "maineme_chi_edu_mid_school_label7"
        Me.maineme_chi_edu_mid_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label7.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label7.Text = "中学校"
        '
        'maineme_chi_edu_ele_school_label7
        '
        Me.maineme_chi_edu_ele_school_label7.AutoSize = True
        Me.maineme_chi_edu_ele_school_label7.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label7.Name = "maineme_chi_edu_ele_school_label7"
        Me.maineme_chi_edu_ele_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label7.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label7.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label7
        '
        Me.maineme_chi_edu_kind_school_label7.AutoSize = True
        Me.maineme_chi_edu_kind_school_label7.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label7.Name = "maineme_chi_edu_kind_school_label7"
        Me.maineme_chi_edu_kind_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label7.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label7.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel7
        '
        Me.maineme_chi_edu_all_val_panel7.Controls.Add(Me.maineme_chi_edu_all_vals_label7)
        Me.maineme_chi_edu_all_val_panel7.Controls.Add(Me.maineme_chi_edu_all_val_label7)
        Me.maineme_chi_edu_all_val_panel7.Controls.Add(Me.maineme_chi_edu_all_upval_label7)
        Me.maineme_chi_edu_all_val_panel7.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel7.Name = "maineme_chi_edu_all_val_panel7"
        Me.maineme_chi_edu_all_val_panel7.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel7.TabIndex = 11
        '
        'maineme_chi_edu_all_vals_label7
        '
        Me.maineme_chi_edu_all_vals_label7.AutoSize = True
        Me.maineme_chi_edu_all_vals_label7.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label7.Name = "maineme_chi_edu_all_vals_label7"
        Me.maineme_chi_edu_all_vals_label7.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label7.TabIndex = 0
        Me.maineme_chi_edu_all_vals_label7.Text = "合計金額"
        '
        'maineme_chi_edu_all_val_label7
        '
        Me.maineme_chi_edu_all_val_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label7.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label7.Name = "maineme_chi_edu_all_val_label7"
        Me.maineme_chi_edu_all_val_label7.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label7.TabIndex = 1
        '
        'maineme_chi_edu_all_upval_label7
        '
        Me.maineme_chi_edu_all_upval_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_7BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label7.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label7.Name = "maineme_chi_edu_all_upval_label7"
        Me.maineme_chi_edu_all_upval_label7.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label7.TabIndex = 2
        '
        'maineme_chi_edu8
        '
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_grade_label8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_year_label8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_year_text8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_status_label8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_status_combo8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_fs_age_label8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_age_label8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_fsno_label8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_fsno_text8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_school_val_panel8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_school_type_panel8)
        Me.maineme_chi_edu8.Controls.Add(Me.maineme_chi_edu_all_val_panel8)
        Me.maineme_chi_edu8.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu8.Location = New System.Drawing.Point(6, 934)
        Me.maineme_chi_edu8.Name = "maineme_chi_edu8"
        Me.maineme_chi_edu8.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu8.TabIndex = 9
        '
        'maineme_chi_edu_grade_label8
        '
        Me.maineme_chi_edu_grade_label8.AutoSize = True
        Me.maineme_chi_edu_grade_label8.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label8.Name = "maineme_chi_edu_grade_label8"
        Me.maineme_chi_edu_grade_label8.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label8.TabIndex = 0
        Me.maineme_chi_edu_grade_label8.Text = "年生"
        '
        'maineme_chi_edu_year_label8
        '
        Me.maineme_chi_edu_year_label8.AutoSize = True
        Me.maineme_chi_edu_year_label8.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label8.Name = "maineme_chi_edu_year_label8"
        Me.maineme_chi_edu_year_label8.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label8.TabIndex = 1
        Me.maineme_chi_edu_year_label8.Text = "学年"
        '
        'maineme_chi_edu_year_text8
        '
        Me.maineme_chi_edu_year_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text8.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text8.Name = "maineme_chi_edu_year_text8"
        Me.maineme_chi_edu_year_text8.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text8.TabIndex = 2
        '
        'maineme_chi_edu_status_label8
        '
        Me.maineme_chi_edu_status_label8.AutoSize = True
        Me.maineme_chi_edu_status_label8.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label8.Name = "maineme_chi_edu_status_label8"
        Me.maineme_chi_edu_status_label8.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label8.TabIndex = 3
        Me.maineme_chi_edu_status_label8.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo8
        '
        Me.maineme_chi_edu_status_combo8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo8.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo8.Name = "maineme_chi_edu_status_combo8"
        Me.maineme_chi_edu_status_combo8.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo8.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label8
        '
        Me.maineme_chi_edu_fs_age_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label8.AutoSize = True
        Me.maineme_chi_edu_fs_age_label8.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label8.Name = "maineme_chi_edu_fs_age_label8"
        Me.maineme_chi_edu_fs_age_label8.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label8.TabIndex = 5
        '
        'maineme_chi_edu_age_label8
        '
        Me.maineme_chi_edu_age_label8.AutoSize = True
        Me.maineme_chi_edu_age_label8.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label8.Name = "maineme_chi_edu_age_label8"
        Me.maineme_chi_edu_age_label8.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label8.TabIndex = 6
        Me.maineme_chi_edu_age_label8.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label8
        '
        Me.maineme_chi_edu_fsno_label8.AutoSize = True
        Me.maineme_chi_edu_fsno_label8.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label8.Name = "maineme_chi_edu_fsno_label8"
        Me.maineme_chi_edu_fsno_label8.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label8.TabIndex = 7
        Me.maineme_chi_edu_fsno_label8.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text8
        '
        Me.maineme_chi_edu_fsno_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text8.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text8.Name = "maineme_chi_edu_fsno_text8"
        Me.maineme_chi_edu_fsno_text8.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text8.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel8
        '
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_college_school_val8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_mid_school_val8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_kind_school_val8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_colleges_val_label8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_college_val_det_btn8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_college_val_label8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_high_val_det_btn8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_high_val_label8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_mid_val_label8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_ele_val_label8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_kind_val_label8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_school_val_label8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_ele_school_val8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_high_school_val8)
        Me.maineme_chi_edu_school_val_panel8.Controls.Add(Me.maineme_chi_edu_school_test_val_btn8)
        Me.maineme_chi_edu_school_val_panel8.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel8.Name = "maineme_chi_edu_school_val_panel8"
        Me.maineme_chi_edu_school_val_panel8.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel8.TabIndex = 9
        '
        'maineme_chi_edu_college_school_val8
        '
        Me.maineme_chi_edu_college_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val8.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val8.Name = "maineme_chi_edu_college_school_val8"
        Me.maineme_chi_edu_college_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val8.TabIndex = 0
        '
        'maineme_chi_edu_mid_school_val8
        '
        Me.maineme_chi_edu_mid_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val8.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val8.Name = "maineme_chi_edu_mid_school_val8"
        Me.maineme_chi_edu_mid_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val8.TabIndex = 1
        '
        'maineme_chi_edu_kind_school_val8
        '
        Me.maineme_chi_edu_kind_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val8.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val8.Name = "maineme_chi_edu_kind_school_val8"
        Me.maineme_chi_edu_kind_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val8.TabIndex = 2
        '
        'maineme_chi_edu_colleges_val_label8
        '
        Me.maineme_chi_edu_colleges_val_label8.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label8.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label8.Name = "maineme_chi_edu_colleges_val_label8"
        Me.maineme_chi_edu_colleges_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label8.TabIndex = 3
        Me.maineme_chi_edu_colleges_val_label8.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn8
        '
        Me.maineme_chi_edu_college_val_det_btn8.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn8.Name = "maineme_chi_edu_college_val_det_btn8"
        Me.maineme_chi_edu_college_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn8.TabIndex = 4
        Me.maineme_chi_edu_college_val_det_btn8.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label8
        '
        Me.maineme_chi_edu_college_val_label8.AutoSize = True
        Me.maineme_chi_edu_college_val_label8.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label8.Name = "maineme_chi_edu_college_val_label8"
        Me.maineme_chi_edu_college_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label8.TabIndex = 5
        Me.maineme_chi_edu_college_val_label8.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn8
        '
        Me.maineme_chi_edu_high_val_det_btn8.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn8.Name = "maineme_chi_edu_high_val_det_btn8"
        Me.maineme_chi_edu_high_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn8.TabIndex = 6
        Me.maineme_chi_edu_high_val_det_btn8.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label8
        '
        Me.maineme_chi_edu_high_val_label8.AutoSize = True
        Me.maineme_chi_edu_high_val_label8.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label8.Name = "maineme_chi_edu_high_val_label8"
        Me.maineme_chi_edu_high_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label8.TabIndex = 7
        Me.maineme_chi_edu_high_val_label8.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn8
        '
        Me.maineme_chi_edu_mid_val_det_btn8.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn8.Name = "maineme_chi_edu_mid_val_det_btn8"
        Me.maineme_chi_edu_mid_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn8.TabIndex = 8
        Me.maineme_chi_edu_mid_val_det_btn8.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label8
        '
        Me.maineme_chi_edu_mid_val_label8.AutoSize = True
        Me.maineme_chi_edu_mid_val_label8.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label8.Name = "maineme_chi_edu_mid_val_label8"
        Me.maineme_chi_edu_mid_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label8.TabIndex = 9
        Me.maineme_chi_edu_mid_val_label8.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn8
        '
        Me.maineme_chi_edu_ele_val_det_btn8.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn8.Name = "maineme_chi_edu_ele_val_det_btn8"
        Me.maineme_chi_edu_ele_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn8.TabIndex = 10
        Me.maineme_chi_edu_ele_val_det_btn8.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label8
        '
        Me.maineme_chi_edu_ele_val_label8.AutoSize = True
        Me.maineme_chi_edu_ele_val_label8.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label8.Name = "maineme_chi_edu_ele_val_label8"
        Me.maineme_chi_edu_ele_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label8.TabIndex = 11
        Me.maineme_chi_edu_ele_val_label8.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn8
        '
        Me.maineme_chi_edu_kind_val_det_btn8.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn8.Name = "maineme_chi_edu_kind_val_det_btn8"
        Me.maineme_chi_edu_kind_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn8.TabIndex = 12
        Me.maineme_chi_edu_kind_val_det_btn8.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn8.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label8
        '
        Me.maineme_chi_edu_kind_val_label8.AutoSize = True
        Me.maineme_chi_edu_kind_val_label8.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label8.Name = "maineme_chi_edu_kind_val_label8"
        Me.maineme_chi_edu_kind_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label8.TabIndex = 13
        Me.maineme_chi_edu_kind_val_label8.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label8
        '
        Me.maineme_chi_edu_school_val_label8.AutoSize = True
        Me.maineme_chi_edu_school_val_label8.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label8.Name = "maineme_chi_edu_school_val_label8"
        Me.maineme_chi_edu_school_val_label8.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label8.TabIndex = 14
        Me.maineme_chi_edu_school_val_label8.Text = "教育費"
        '
        'maineme_chi_edu_ele_school_val8
        '
        Me.maineme_chi_edu_ele_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val8.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val8.Name = "maineme_chi_edu_ele_school_val8"
        Me.maineme_chi_edu_ele_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val8.TabIndex = 15
        '
        'maineme_chi_edu_high_school_val8
        '
        Me.maineme_chi_edu_high_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val8.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val8.Name = "maineme_chi_edu_high_school_val8"
        Me.maineme_chi_edu_high_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val8.TabIndex = 16
        '
        'maineme_chi_edu_school_test_val_btn8
        '
        Me.maineme_chi_edu_school_test_val_btn8.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn8.Name = "maineme_chi_edu_school_test_val_btn8"
        Me.maineme_chi_edu_school_test_val_btn8.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn8.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn8.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn8.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel8
        '
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_area_mno8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_area_label8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_study_mno8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_colleges_label8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_college_mno8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_high_school_mno8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_mid_school_mno8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_ele_school_mno8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_kind_school_mno8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_school_type_label8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_college_label8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_high_school_label8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_mid_school_label8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_ele_school_label8)
        Me.maineme_chi_edu_school_type_panel8.Controls.Add(Me.maineme_chi_edu_kind_school_label8)
        Me.maineme_chi_edu_school_type_panel8.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel8.Name = "maineme_chi_edu_school_type_panel8"
        Me.maineme_chi_edu_school_type_panel8.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel8.TabIndex = 10
        '
        'maineme_chi_edu_area_mno8
        '
        Me.maineme_chi_edu_area_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_8BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno8.DataSource = Me.Areamst71BindingSource
        Me.maineme_chi_edu_area_mno8.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno8.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno8.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno8.Name = "maineme_chi_edu_area_mno8"
        Me.maineme_chi_edu_area_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno8.TabIndex = 0
        Me.maineme_chi_edu_area_mno8.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label8
        '
        Me.maineme_chi_edu_area_label8.AutoSize = True
        Me.maineme_chi_edu_area_label8.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label8.Name = "maineme_chi_edu_area_label8"
        Me.maineme_chi_edu_area_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label8.TabIndex = 1
        Me.maineme_chi_edu_area_label8.Text = "住まい"
        '
        'maineme_chi_edu_study_mno8
        '
        Me.maineme_chi_edu_study_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_8BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno8.DataSource = Me.Studymst71BindingSource
        Me.maineme_chi_edu_study_mno8.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno8.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno8.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno8.Name = "maineme_chi_edu_study_mno8"
        Me.maineme_chi_edu_study_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno8.TabIndex = 2
        Me.maineme_chi_edu_study_mno8.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label8
        '
        Me.maineme_chi_edu_colleges_label8.AutoSize = True
        Me.maineme_chi_edu_colleges_label8.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label8.Name = "maineme_chi_edu_colleges_label8"
        Me.maineme_chi_edu_colleges_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label8.TabIndex = 3
        Me.maineme_chi_edu_colleges_label8.Text = "学部"
        '
        'maineme_chi_edu_college_mno8
        '
        Me.maineme_chi_edu_college_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_8BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno8.DataSource = Me.Collengemst71BindingSource
        Me.maineme_chi_edu_college_mno8.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno8.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno8.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno8.Name = "maineme_chi_edu_college_mno8"
        Me.maineme_chi_edu_college_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno8.TabIndex = 4
        Me.maineme_chi_edu_college_mno8.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno8
        '
        Me.maineme_chi_edu_high_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_8BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno8.DataSource = Me.Schoolmstme7BindingSource
        Me.maineme_chi_edu_high_school_mno8.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno8.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno8.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno8.Name = "maineme_chi_edu_high_school_mno8"
        Me.maineme_chi_edu_high_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno8.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno8.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno8
        '
        Me.maineme_chi_edu_mid_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_8BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno8.DataSource = Me.Schoolmstme71BindingSource
        Me.maineme_chi_edu_mid_school_mno8.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno8.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno8.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno8.Name = "maineme_chi_edu_mid_school_mno8"
        Me.maineme_chi_edu_mid_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno8.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno8.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno8
        '
        Me.maineme_chi_edu_ele_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_8BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno8.DataSource = Me.Schoolmstme72BindingSource
        Me.maineme_chi_edu_ele_school_mno8.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno8.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno8.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno8.Name = "maineme_chi_edu_ele_school_mno8"
        Me.maineme_chi_edu_ele_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno8.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno8.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno8
        '
        Me.maineme_chi_edu_kind_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_8BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno8.DataSource = Me.Schoolmstme73BindingSource
        Me.maineme_chi_edu_kind_school_mno8.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno8.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno8.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno8.Name = "maineme_chi_edu_kind_school_mno8"
        Me.maineme_chi_edu_kind_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno8.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno8.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label8
        '
        Me.maineme_chi_edu_school_type_label8.AutoSize = True
        Me.maineme_chi_edu_school_type_label8.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label8.Name = "maineme_chi_edu_school_type_label8"
        Me.maineme_chi_edu_school_type_label8.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label8.TabIndex = 9
        Me.maineme_chi_edu_school_type_label8.Text = "学校種別"
        '
        'maineme_chi_edu_college_label8
        '
        Me.maineme_chi_edu_college_label8.AutoSize = True
        Me.maineme_chi_edu_college_label8.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label8.Name = "maineme_chi_edu_college_label8"
        Me.maineme_chi_edu_college_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label8.TabIndex = 10
        Me.maineme_chi_edu_college_label8.Text = "大学"
        '
        'maineme_chi_edu_high_school_label8
        '
        Me.maineme_chi_edu_high_school_label8.AutoSize = True
        Me.maineme_chi_edu_high_school_label8.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label8.Name = "maineme_chi_edu_high_school_label8"
        Me.maineme_chi_edu_high_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label8.TabIndex = 11
        Me.maineme_chi_edu_high_school_label8.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label8
        '
        Me.maineme_chi_edu_mid_school_label8.AutoSize = True
        Me.maineme_chi_edu_mid_school_label8.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label8.Name = "maineme_chi_edu_mid_school_label8"
        Me.maineme_chi_edu_mid_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label8.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label8.Text = "中学校"
        '
        'maineme_chi_edu_ele_school_label8
        '
        Me.maineme_chi_edu_ele_school_label8.AutoSize = True
        Me.maineme_chi_edu_ele_school_label8.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label8.Name = "maineme_chi_edu_ele_school_label8"
        Me.maineme_chi_edu_ele_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label8.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label8.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label8
        '
        Me.maineme_chi_edu_kind_school_label8.AutoSize = True
        Me.maineme_chi_edu_kind_school_label8.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label8.Name = "maineme_chi_edu_kind_school_label8"
        Me.maineme_chi_edu_kind_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label8.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label8.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel8
        '
        Me.maineme_chi_edu_all_val_panel8.Controls.Add(Me.maineme_chi_edu_all_vals_label8)
        Me.maineme_chi_edu_all_val_panel8.Controls.Add(Me.maineme_chi_edu_all_val_label8)
        Me.maineme_chi_edu_all_val_panel8.Controls.Add(Me.maineme_chi_edu_all_upval_label8)
        Me.maineme_chi_edu_all_val_panel8.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel8.Name = "maineme_chi_edu_all_val_panel8"
        Me.maineme_chi_edu_all_val_panel8.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel8.TabIndex = 11
        '
        'maineme_chi_edu_all_vals_label8
        '
        Me.maineme_chi_edu_all_vals_label8.AutoSize = True
        Me.maineme_chi_edu_all_vals_label8.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label8.Name = "maineme_chi_edu_all_vals_label8"
        Me.maineme_chi_edu_all_vals_label8.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label8.TabIndex = 0
        Me.maineme_chi_edu_all_vals_label8.Text = "合計金額"
        '
        'maineme_chi_edu_all_val_label8
        '
        Me.maineme_chi_edu_all_val_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label8.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label8.Name = "maineme_chi_edu_all_val_label8"
        Me.maineme_chi_edu_all_val_label8.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label8.TabIndex = 1
        '
        'maineme_chi_edu_all_upval_label8
        '
        Me.maineme_chi_edu_all_upval_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_8BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label8.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label8.Name = "maineme_chi_edu_all_upval_label8"
        Me.maineme_chi_edu_all_upval_label8.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label8.TabIndex = 2
        '
        'maineme_child_edu_all_panel
        '
        Me.maineme_child_edu_all_panel.Controls.Add(Me.maineme_child_edu_all_label)
        Me.maineme_child_edu_all_panel.Controls.Add(Me.maineme_child_edu_all_text)
        Me.maineme_child_edu_all_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_child_edu_all_panel.Location = New System.Drawing.Point(6, 1062)
        Me.maineme_child_edu_all_panel.Name = "maineme_child_edu_all_panel"
        Me.maineme_child_edu_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.maineme_child_edu_all_panel.TabIndex = 10
        '
        'maineme_child_edu_all_label
        '
        Me.maineme_child_edu_all_label.AutoSize = True
        Me.maineme_child_edu_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maineme_child_edu_all_label.Name = "maineme_child_edu_all_label"
        Me.maineme_child_edu_all_label.Size = New System.Drawing.Size(98, 12)
        Me.maineme_child_edu_all_label.TabIndex = 0
        Me.maineme_child_edu_all_label.Text = "お子様の教育合計"
        '
        'maineme_child_edu_all_text
        '
        Me.maineme_child_edu_all_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "education_all", True))
        Me.maineme_child_edu_all_text.Location = New System.Drawing.Point(103, 3)
        Me.maineme_child_edu_all_text.Name = "maineme_child_edu_all_text"
        Me.maineme_child_edu_all_text.ReadOnly = True
        Me.maineme_child_edu_all_text.Size = New System.Drawing.Size(90, 19)
        Me.maineme_child_edu_all_text.TabIndex = 1
        '
        'maineme_child_mar_panel
        '
        Me.maineme_child_mar_panel.Controls.Add(Me.maineme_child_mar_group)
        Me.maineme_child_mar_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_child_mar_panel.Location = New System.Drawing.Point(3, 1118)
        Me.maineme_child_mar_panel.Name = "maineme_child_mar_panel"
        Me.maineme_child_mar_panel.Size = New System.Drawing.Size(975, 221)
        Me.maineme_child_mar_panel.TabIndex = 1
        '
        'maineme_child_mar_group
        '
        Me.maineme_child_mar_group.Controls.Add(Me.maineme_child_mar_chk)
        Me.maineme_child_mar_group.Controls.Add(Me.maineme_child_mar_datalist)
        Me.maineme_child_mar_group.Controls.Add(Me.maineme_child_mar_all_panel)
        Me.maineme_child_mar_group.Location = New System.Drawing.Point(3, 3)
        Me.maineme_child_mar_group.Name = "maineme_child_mar_group"
        Me.maineme_child_mar_group.Size = New System.Drawing.Size(969, 211)
        Me.maineme_child_mar_group.TabIndex = 0
        Me.maineme_child_mar_group.TabStop = False
        Me.maineme_child_mar_group.Text = " お子様への援助 "
        '
        'maineme_child_mar_chk
        '
        Me.maineme_child_mar_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmergencypattblBindingSource, "child_mar_chk", True))
        Me.maineme_child_mar_chk.AutoSize = True
        Me.maineme_child_mar_chk.Location = New System.Drawing.Point(6, 20)
        Me.maineme_child_mar_chk.Name = "maineme_child_mar_chk"
        Me.maineme_child_mar_chk.Size = New System.Drawing.Size(65, 16)
        Me.maineme_child_mar_chk.TabIndex = 0
        Me.maineme_child_mar_chk.Text = "該当なし"
        Me.maineme_child_mar_chk.UseVisualStyleBackColor = True
        '
        'maineme_child_mar_datalist
        '
        Me.maineme_child_mar_datalist.AllowUserToResizeRows = False
        Me.maineme_child_mar_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maineme_child_mar_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainemechildmar_fsno_colum, Me.mainemechildmar_hopeaidage_colum, Me.DataGridViewTextBoxColumn36, Me.mainemechildmar_hopeaidval_colum, Me.mainemechildmar_family_no_colum, Me.mainemechildmar_fami_pat_no_colum, Me.mainemechildmar_emergency_pat_no_colum, Me.ChildmarnoDataGridViewTextBoxColumn1, Me.IdDataGridViewTextBoxColumn28})
        Me.maineme_child_mar_datalist.DataSource = Me.EmechimartblBindingSource
        Me.maineme_child_mar_datalist.Location = New System.Drawing.Point(6, 38)
        Me.maineme_child_mar_datalist.Name = "maineme_child_mar_datalist"
        Me.maineme_child_mar_datalist.RowTemplate.Height = 21
        Me.maineme_child_mar_datalist.Size = New System.Drawing.Size(957, 130)
        Me.maineme_child_mar_datalist.TabIndex = 1
        '
        'mainemechildmar_fsno_colum
        '
        Me.mainemechildmar_fsno_colum.DataSource = Me.FamstrutblchiBindingSource
        Me.mainemechildmar_fsno_colum.DataPropertyName = "child_mar_fs_no"
        Me.mainemechildmar_fsno_colum.DisplayMember = "fam_name"
        Me.mainemechildmar_fsno_colum.HeaderText = "お子様"
        Me.mainemechildmar_fsno_colum.Name = "mainemechildmar_fsno_colum"
        Me.mainemechildmar_fsno_colum.ValueMember = "fam_name"
        Me.mainemechildmar_fsno_colum.Width = 90
        '
        'mainemechildmar_hopeaidage_colum
        '
        Me.mainemechildmar_hopeaidage_colum.DataPropertyName = "hope_aid_age"
        Me.mainemechildmar_hopeaidage_colum.HeaderText = "援助年齢"
        Me.mainemechildmar_hopeaidage_colum.Name = "mainemechildmar_hopeaidage_colum"
        Me.mainemechildmar_hopeaidage_colum.Width = 66
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "hope_aid_year"
        Me.DataGridViewTextBoxColumn36.HeaderText = "援助年"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 60
        '
        'mainemechildmar_hopeaidval_colum
        '
        Me.mainemechildmar_hopeaidval_colum.DataPropertyName = "hope_aid_val"
        Me.mainemechildmar_hopeaidval_colum.HeaderText = "援助額"
        Me.mainemechildmar_hopeaidval_colum.Name = "mainemechildmar_hopeaidval_colum"
        Me.mainemechildmar_hopeaidval_colum.Width = 60
        '
        'mainemechildmar_family_no_colum
        '
        Me.mainemechildmar_family_no_colum.DataPropertyName = "family_no"
        Me.mainemechildmar_family_no_colum.HeaderText = "family_no"
        Me.mainemechildmar_family_no_colum.Name = "mainemechildmar_family_no_colum"
        Me.mainemechildmar_family_no_colum.Visible = False
        '
        'mainemechildmar_fami_pat_no_colum
        '
        Me.mainemechildmar_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainemechildmar_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainemechildmar_fami_pat_no_colum.Name = "mainemechildmar_fami_pat_no_colum"
        Me.mainemechildmar_fami_pat_no_colum.Visible = False
        '
        'mainemechildmar_emergency_pat_no_colum
        '
        Me.mainemechildmar_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainemechildmar_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainemechildmar_emergency_pat_no_colum.Name = "mainemechildmar_emergency_pat_no_colum"
        Me.mainemechildmar_emergency_pat_no_colum.Visible = False
        '
        'ChildmarnoDataGridViewTextBoxColumn1
        '
        Me.ChildmarnoDataGridViewTextBoxColumn1.DataPropertyName = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn1.HeaderText = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn1.Name = "ChildmarnoDataGridViewTextBoxColumn1"
        Me.ChildmarnoDataGridViewTextBoxColumn1.Visible = False
        '
        'IdDataGridViewTextBoxColumn28
        '
        Me.IdDataGridViewTextBoxColumn28.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn28.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn28.Name = "IdDataGridViewTextBoxColumn28"
        Me.IdDataGridViewTextBoxColumn28.Visible = False
        '
        'maineme_child_mar_all_panel
        '
        Me.maineme_child_mar_all_panel.Controls.Add(Me.maineme_child_mar_all_label)
        Me.maineme_child_mar_all_panel.Controls.Add(Me.maineme_child_mar_all)
        Me.maineme_child_mar_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.maineme_child_mar_all_panel.Name = "maineme_child_mar_all_panel"
        Me.maineme_child_mar_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.maineme_child_mar_all_panel.TabIndex = 2
        '
        'maineme_child_mar_all_label
        '
        Me.maineme_child_mar_all_label.AutoSize = True
        Me.maineme_child_mar_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maineme_child_mar_all_label.Name = "maineme_child_mar_all_label"
        Me.maineme_child_mar_all_label.Size = New System.Drawing.Size(110, 12)
        Me.maineme_child_mar_all_label.TabIndex = 0
        Me.maineme_child_mar_all_label.Text = "お子様への援助合計"
        '
        'maineme_child_mar_all
        '
        Me.maineme_child_mar_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "help_all", True))
        Me.maineme_child_mar_all.Location = New System.Drawing.Point(115, 3)
        Me.maineme_child_mar_all.Name = "maineme_child_mar_all"
        Me.maineme_child_mar_all.ReadOnly = True
        Me.maineme_child_mar_all.Size = New System.Drawing.Size(90, 19)
        Me.maineme_child_mar_all.TabIndex = 1
        '
        'subeme_future_lifeeve_tab
        '
        Me.subeme_future_lifeeve_tab.Controls.Add(Me.subeme_future_lifeeve_tab_panel)
        Me.subeme_future_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.subeme_future_lifeeve_tab.Name = "subeme_future_lifeeve_tab"
        Me.subeme_future_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.subeme_future_lifeeve_tab.TabIndex = 8
        Me.subeme_future_lifeeve_tab.Text = "配万が一　今後"
        Me.subeme_future_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'subeme_future_lifeeve_tab_panel
        '
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_house_panel)
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_durable_goods_panel)
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_durable_goods_end_panel)
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_leisure_panel)
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_leisure_end_panel)
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_second_life_panel)
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_second_life_end_panel)
        Me.subeme_future_lifeeve_tab_panel.Controls.Add(Me.subeme_arrd_found_panel)
        Me.subeme_future_lifeeve_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.subeme_future_lifeeve_tab_panel.AutoScroll = True
        Me.subeme_future_lifeeve_tab_panel.Name = "subeme_future_lifeeve_tab_panel"
        Me.subeme_future_lifeeve_tab_panel.TabIndex = 0
        '
        'subeme_house_panel
        '
        Me.subeme_house_panel.Controls.Add(Me.subeme_house_group)
        Me.subeme_house_panel.Location = New System.Drawing.Point(3, 3)
        Me.subeme_house_panel.Name = "subeme_house_panel"
        Me.subeme_house_panel.Size = New System.Drawing.Size(969, 231)
        Me.subeme_house_panel.TabIndex = 0
        '
        'subeme_house_group
        '
        Me.subeme_house_group.Controls.Add(Me.subeme_house_chk)
        Me.subeme_house_group.Controls.Add(Me.subeme_house_all_panels)
        Me.subeme_house_group.Controls.Add(Me.subeme_house_now_panel)
        Me.subeme_house_group.Controls.Add(Me.subeme_house_datalist)
        Me.subeme_house_group.Controls.Add(Me.subeme_house_all_panel)
        Me.subeme_house_group.Location = New System.Drawing.Point(3, 3)
        Me.subeme_house_group.Name = "subeme_house_group"
        Me.subeme_house_group.Size = New System.Drawing.Size(963, 221)
        Me.subeme_house_group.TabIndex = 0
        Me.subeme_house_group.TabStop = False
        Me.subeme_house_group.Text = " 住宅 "
        '
        'subeme_house_chk
        '
        Me.subeme_house_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl1BindingSource, "house_chk", True))
        Me.subeme_house_chk.AutoSize = True
        Me.subeme_house_chk.Location = New System.Drawing.Point(6, 20)
        Me.subeme_house_chk.Name = "subeme_house_chk"
        Me.subeme_house_chk.Size = New System.Drawing.Size(65, 16)
        Me.subeme_house_chk.TabIndex = 0
        Me.subeme_house_chk.Text = "該当なし"
        Me.subeme_house_chk.UseVisualStyleBackColor = True
        '
        'subeme_house_all_panels
        '
        Me.subeme_house_all_panels.Location = New System.Drawing.Point(77, 18)
        Me.subeme_house_all_panels.Name = "subeme_house_all_panels"
        Me.subeme_house_all_panels.Size = New System.Drawing.Size(24, 8)
        Me.subeme_house_all_panels.TabIndex = 1
        '
        'subeme_house_now_panel
        '
        Me.subeme_house_now_panel.Controls.Add(Me.subeme_house_now_label)
        Me.subeme_house_now_panel.Location = New System.Drawing.Point(107, 18)
        Me.subeme_house_now_panel.Name = "subeme_house_now_panel"
        Me.subeme_house_now_panel.Size = New System.Drawing.Size(82, 26)
        Me.subeme_house_now_panel.TabIndex = 2
        '
        'subeme_house_now_label
        '
        Me.subeme_house_now_label.AutoSize = True
        Me.subeme_house_now_label.Location = New System.Drawing.Point(3, 7)
        Me.subeme_house_now_label.Name = "subeme_house_now_label"
        Me.subeme_house_now_label.Size = New System.Drawing.Size(74, 12)
        Me.subeme_house_now_label.TabIndex = 0
        Me.subeme_house_now_label.Text = "現在の住まい"
        '
        'subeme_house_datalist
        '
        Me.subeme_house_datalist.AllowUserToResizeRows = False
        Me.subeme_house_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subeme_house_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subemehouse_rentchangemno_colum, Me.subemehouse_rent_colum, Me.subemehouse_housingcosts_colum, Me.subemehouse_mortgageremrate_colum, Me.subemehouse_realestateno_colum, Me.subemehouse_hhitemmno_colum, Me.subemehouse_scheyear_colum, Me.subemehouse_scheloc_colum, Me.subemehouse_buildtypemno1_colum, Me.subemehouse_buildtypemno2_colum, Me.subemehouse_scheval_colum, Me.subemehouse_downpayment_colum, Me.subemehouse_houserepmno_colum, Me.subemehouse_payyear_colum, Me.subemehouse_interestrate_colum, Me.subemehouse_whoaid_colum, Me.subemehouse_aidval_colum, Me.subemehouse_propertytax_colum, Me.subemehouse_parkingfees_colum, Me.subemehouse_commonexpenses_colum, Me.subemehouse_insurance_colum, Me.subemehouse_allvalue_colum, Me.subeme_house_val, Me.subeme_house_all_val, Me.subemehouse_family_no_colum, Me.subemehouse_fami_pat_no_colum, Me.subemehouse_emergency_pat_no_colum, Me.IdDataGridViewTextBoxColumn22, Me.HousenoDataGridViewTextBoxColumn2, Me.HctypemnoDataGridViewTextBoxColumn3, Me.AllexpensesDataGridViewTextBoxColumn2})
        Me.subeme_house_datalist.DataSource = Me.Emehousetbl1BindingSource
        Me.subeme_house_datalist.Location = New System.Drawing.Point(6, 48)
        Me.subeme_house_datalist.Name = "subeme_house_datalist"
        Me.subeme_house_datalist.RowTemplate.Height = 21
        Me.subeme_house_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subeme_house_datalist.TabIndex = 3
        '
        'subemehouse_rentchangemno_colum
        '
        Me.subemehouse_rentchangemno_colum.DataSource = Me.Change1mstBindingSource
        Me.subemehouse_rentchangemno_colum.DataPropertyName = "rent_change_mno"
        Me.subemehouse_rentchangemno_colum.DisplayMember = "change_name"
        Me.subemehouse_rentchangemno_colum.HeaderText = "家賃変更"
        Me.subemehouse_rentchangemno_colum.Name = "subemehouse_rentchangemno_colum"
        Me.subemehouse_rentchangemno_colum.ValueMember = "change_name"
        Me.subemehouse_rentchangemno_colum.Width = 66
        '
        'subemehouse_rent_colum
        '
        Me.subemehouse_rent_colum.DataPropertyName = "rent"
        Me.subemehouse_rent_colum.HeaderText = "家賃"
        Me.subemehouse_rent_colum.Name = "subemehouse_rent_colum"
        Me.subemehouse_rent_colum.Width = 60
        '
        'subemehouse_housingcosts_colum
        '
        Me.subemehouse_housingcosts_colum.DataPropertyName = "housing_costs"
        Me.subemehouse_housingcosts_colum.HeaderText = "住居費"
        Me.subemehouse_housingcosts_colum.Name = "subemehouse_housingcosts_colum"
        Me.subemehouse_housingcosts_colum.Width = 60
        '
        'subemehouse_mortgageremrate_colum
        '
        Me.subemehouse_mortgageremrate_colum.DataPropertyName = "mortgage_rem_rate"
        Me.subemehouse_mortgageremrate_colum.HeaderText = "団信"
        Me.subemehouse_mortgageremrate_colum.Name = "subemehouse_mortgageremrate_colum"
        Me.subemehouse_mortgageremrate_colum.Width = 60
        '
        'subemehouse_realestateno_colum
        '
        Me.subemehouse_realestateno_colum.DataPropertyName = "real_estate_no"
        Me.subemehouse_realestateno_colum.HeaderText = "不動産"
        Me.subemehouse_realestateno_colum.Name = "subemehouse_realestateno_colum"
        Me.subemehouse_realestateno_colum.Width = 60
        '
        'subemehouse_hhitemmno_colum
        '
        Me.subemehouse_hhitemmno_colum.DataSource = Me.HhitemmstBindingSource
        Me.subemehouse_hhitemmno_colum.DataPropertyName = "hh_item_mno"
        Me.subemehouse_hhitemmno_colum.DisplayMember = "hh_item"
        Me.subemehouse_hhitemmno_colum.HeaderText = "項目"
        Me.subemehouse_hhitemmno_colum.Name = "subemehouse_hhitemmno_colum"
        Me.subemehouse_hhitemmno_colum.ValueMember = "hh_item"
        Me.subemehouse_hhitemmno_colum.Width = 60
        '
        'subemehouse_scheyear_colum
        '
        Me.subemehouse_scheyear_colum.DataPropertyName = "sche_year"
        Me.subemehouse_scheyear_colum.HeaderText = "予定年"
        Me.subemehouse_scheyear_colum.Name = "subemehouse_scheyear_colum"
        Me.subemehouse_scheyear_colum.Width = 60
        '
        'subemehouse_scheloc_colum
        '
        Me.subemehouse_scheloc_colum.DataPropertyName = "sche_loc"
        Me.subemehouse_scheloc_colum.HeaderText = "予定地"
        Me.subemehouse_scheloc_colum.Name = "subemehouse_scheloc_colum"
        Me.subemehouse_scheloc_colum.Width = 60
        '
        'subemehouse_buildtypemno1_colum
        '
        Me.subemehouse_buildtypemno1_colum.DataSource = Me.Buildtypemst1BindingSource
        Me.subemehouse_buildtypemno1_colum.DataPropertyName = "build_type_mno1"
        Me.subemehouse_buildtypemno1_colum.DisplayMember = "build_type_name1"
        Me.subemehouse_buildtypemno1_colum.HeaderText = "建物種類１"
        Me.subemehouse_buildtypemno1_colum.Name = "subemehouse_buildtypemno1_colum"
        Me.subemehouse_buildtypemno1_colum.ValueMember = "build_type_name1"
        Me.subemehouse_buildtypemno1_colum.Width = 78
        '
        'subemehouse_buildtypemno2_colum
        '
        Me.subemehouse_buildtypemno2_colum.DataSource = Me.Buildtypemst2BindingSource
        Me.subemehouse_buildtypemno2_colum.DataPropertyName = "build_type_mno2"
        Me.subemehouse_buildtypemno2_colum.DisplayMember = "build_type_name2"
        Me.subemehouse_buildtypemno2_colum.HeaderText = "建物種類２"
        Me.subemehouse_buildtypemno2_colum.Name = "subemehouse_buildtypemno2_colum"
        Me.subemehouse_buildtypemno2_colum.ValueMember = "build_type_name2"
        Me.subemehouse_buildtypemno2_colum.Width = 78
        '
        'subemehouse_scheval_colum
        '
        Me.subemehouse_scheval_colum.DataPropertyName = "sche_val"
        Me.subemehouse_scheval_colum.HeaderText = "予定価格"
        Me.subemehouse_scheval_colum.Name = "subemehouse_scheval_colum"
        Me.subemehouse_scheval_colum.Width = 66
        '
        'subemehouse_downpayment_colum
        '
        Me.subemehouse_downpayment_colum.DataPropertyName = "down_payment"
        Me.subemehouse_downpayment_colum.HeaderText = "頭金"
        Me.subemehouse_downpayment_colum.Name = "subemehouse_downpayment_colum"
        Me.subemehouse_downpayment_colum.Width = 60
        '
        'subemehouse_houserepmno_colum
        '
        Me.subemehouse_houserepmno_colum.DataSource = Me.HouserepmstBindingSource
        Me.subemehouse_houserepmno_colum.DataPropertyName = "house_rep_mno"
        Me.subemehouse_houserepmno_colum.DisplayMember = "house_rep_name"
        Me.subemehouse_houserepmno_colum.HeaderText = "返済方法"
        Me.subemehouse_houserepmno_colum.Name = "subemehouse_houserepmno_colum"
        Me.subemehouse_houserepmno_colum.ValueMember = "house_rep_name"
        Me.subemehouse_houserepmno_colum.Width = 66
        '
        'subemehouse_payyear_colum
        '
        Me.subemehouse_payyear_colum.DataPropertyName = "pay_year"
        Me.subemehouse_payyear_colum.HeaderText = "返済年数"
        Me.subemehouse_payyear_colum.Name = "subemehouse_payyear_colum"
        Me.subemehouse_payyear_colum.Width = 66
        '
        'subemehouse_interestrate_colum
        '
        Me.subemehouse_interestrate_colum.DataPropertyName = "interest_rate"
        Me.subemehouse_interestrate_colum.HeaderText = "金利"
        Me.subemehouse_interestrate_colum.Name = "subemehouse_interestrate_colum"
        Me.subemehouse_interestrate_colum.Width = 60
        '
        'subemehouse_whoaid_colum
        '
        Me.subemehouse_whoaid_colum.DataPropertyName = "who_aid"
        Me.subemehouse_whoaid_colum.HeaderText = "援助者"
        Me.subemehouse_whoaid_colum.Name = "subemehouse_whoaid_colum"
        Me.subemehouse_whoaid_colum.Width = 60
        '
        'subemehouse_aidval_colum
        '
        Me.subemehouse_aidval_colum.DataPropertyName = "aid_val"
        Me.subemehouse_aidval_colum.HeaderText = "援助額"
        Me.subemehouse_aidval_colum.Name = "subemehouse_aidval_colum"
        Me.subemehouse_aidval_colum.Width = 60
        '
        'subemehouse_propertytax_colum
        '
        Me.subemehouse_propertytax_colum.DataPropertyName = "property_tax"
        Me.subemehouse_propertytax_colum.HeaderText = "固定資産税"
        Me.subemehouse_propertytax_colum.Name = "subemehouse_propertytax_colum"
        Me.subemehouse_propertytax_colum.Width = 78
        '
        'subemehouse_parkingfees_colum
        '
        Me.subemehouse_parkingfees_colum.DataPropertyName = "parking_fees"
        Me.subemehouse_parkingfees_colum.HeaderText = "駐車場代"
        Me.subemehouse_parkingfees_colum.Name = "subemehouse_parkingfees_colum"
        Me.subemehouse_parkingfees_colum.Width = 66
        '
        'subemehouse_commonexpenses_colum
        '
        Me.subemehouse_commonexpenses_colum.DataPropertyName = "common_expenses"
        Me.subemehouse_commonexpenses_colum.HeaderText = "管理費"
        Me.subemehouse_commonexpenses_colum.Name = "subemehouse_commonexpenses_colum"
        Me.subemehouse_commonexpenses_colum.Width = 60
        '
        'subemehouse_insurance_colum
        '
        Me.subemehouse_insurance_colum.DataPropertyName = "insurance"
        Me.subemehouse_insurance_colum.HeaderText = "保険料"
        Me.subemehouse_insurance_colum.Name = "subemehouse_insurance_colum"
        Me.subemehouse_insurance_colum.Width = 60
        '
        'subemehouse_allvalue_colum
        '
        Me.subemehouse_allvalue_colum.DataPropertyName = "all_val"
        Me.subemehouse_allvalue_colum.HeaderText = "総額"
        Me.subemehouse_allvalue_colum.Name = "subemehouse_allvalue_colum"
        Me.subemehouse_allvalue_colum.Width = 60
        '
        'subeme_house_val
        '
        Me.subeme_house_val.DataPropertyName = "house_val"
        Me.subeme_house_val.HeaderText = "住宅費"
        Me.subeme_house_val.Name = "subeme_house_val"
        Me.subeme_house_val.Width = 60
        '
        'subeme_house_all_val
        '
        Me.subeme_house_all_val.DataPropertyName = "house_all_val"
        Me.subeme_house_all_val.HeaderText = "住宅費合計"
        Me.subeme_house_all_val.Name = "subeme_house_all_val"
        Me.subeme_house_all_val.Width = 78
        '
        'subemehouse_family_no_colum
        '
        Me.subemehouse_family_no_colum.DataPropertyName = "family_no"
        Me.subemehouse_family_no_colum.HeaderText = "family_no"
        Me.subemehouse_family_no_colum.Name = "subemehouse_family_no_colum"
        Me.subemehouse_family_no_colum.Visible = False
        '
        'subemehouse_fami_pat_no_colum
        '
        Me.subemehouse_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subemehouse_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subemehouse_fami_pat_no_colum.Name = "subemehouse_fami_pat_no_colum"
        Me.subemehouse_fami_pat_no_colum.Visible = False
        '
        'subemehouse_emergency_pat_no_colum
        '
        Me.subemehouse_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subemehouse_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subemehouse_emergency_pat_no_colum.Name = "subemehouse_emergency_pat_no_colum"
        Me.subemehouse_emergency_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn22
        '
        Me.IdDataGridViewTextBoxColumn22.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn22.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn22.Name = "IdDataGridViewTextBoxColumn22"
        Me.IdDataGridViewTextBoxColumn22.Visible = False
        '
        'HousenoDataGridViewTextBoxColumn2
        '
        Me.HousenoDataGridViewTextBoxColumn2.DataPropertyName = "house_no"
        Me.HousenoDataGridViewTextBoxColumn2.HeaderText = "house_no"
        Me.HousenoDataGridViewTextBoxColumn2.Name = "HousenoDataGridViewTextBoxColumn2"
        Me.HousenoDataGridViewTextBoxColumn2.Visible = False
        '
        'HctypemnoDataGridViewTextBoxColumn3
        '
        Me.HctypemnoDataGridViewTextBoxColumn3.DataPropertyName = "hc_type_mno"
        Me.HctypemnoDataGridViewTextBoxColumn3.HeaderText = "住居形態"
        Me.HctypemnoDataGridViewTextBoxColumn3.Name = "HctypemnoDataGridViewTextBoxColumn3"
        Me.HctypemnoDataGridViewTextBoxColumn3.Visible = False
        '
        'AllexpensesDataGridViewTextBoxColumn2
        '
        Me.AllexpensesDataGridViewTextBoxColumn2.DataPropertyName = "all_expenses"
        Me.AllexpensesDataGridViewTextBoxColumn2.HeaderText = "総額"
        Me.AllexpensesDataGridViewTextBoxColumn2.Name = "AllexpensesDataGridViewTextBoxColumn2"
        Me.AllexpensesDataGridViewTextBoxColumn2.Visible = False
        '
        'subeme_house_all_panel
        '
        Me.subeme_house_all_panel.Controls.Add(Me.subeme_house_all_label)
        Me.subeme_house_all_panel.Controls.Add(Me.subeme_house_all)
        Me.subeme_house_all_panel.Location = New System.Drawing.Point(6, 182)
        Me.subeme_house_all_panel.Name = "subeme_house_all_panel"
        Me.subeme_house_all_panel.Size = New System.Drawing.Size(154, 29)
        Me.subeme_house_all_panel.TabIndex = 4
        '
        'subeme_house_all_label
        '
        Me.subeme_house_all_label.AutoSize = True
        Me.subeme_house_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subeme_house_all_label.Name = "subeme_house_all_label"
        Me.subeme_house_all_label.Size = New System.Drawing.Size(50, 12)
        Me.subeme_house_all_label.TabIndex = 0
        Me.subeme_house_all_label.Text = "住宅合計"
        '
        'subeme_house_all
        '
        Me.subeme_house_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "housing_all", True))
        Me.subeme_house_all.Location = New System.Drawing.Point(55, 3)
        Me.subeme_house_all.Name = "subeme_house_all"
        Me.subeme_house_all.ReadOnly = True
        Me.subeme_house_all.Size = New System.Drawing.Size(90, 19)
        Me.subeme_house_all.TabIndex = 1
        '
        'subeme_durable_goods_panel
        '
        Me.subeme_durable_goods_panel.Controls.Add(Me.subeme_durable_goods_group)
        Me.subeme_durable_goods_panel.Location = New System.Drawing.Point(3, 238)
        Me.subeme_durable_goods_panel.Name = "subeme_durable_goods_panel"
        Me.subeme_durable_goods_panel.Size = New System.Drawing.Size(969, 225)
        Me.subeme_durable_goods_panel.TabIndex = 1
        '
        'subeme_durable_goods_group
        '
        Me.subeme_durable_goods_group.Controls.Add(Me.subeme_durable_goods_chk)
        Me.subeme_durable_goods_group.Controls.Add(Me.subeme_durable_goods_chg_label)
        Me.subeme_durable_goods_group.Controls.Add(Me.subeme_durable_goods_chg_combo)
        Me.subeme_durable_goods_group.Controls.Add(Me.subeme_durable_goods_chg)
        Me.subeme_durable_goods_group.Controls.Add(Me.subeme_durable_goods_datalist)
        Me.subeme_durable_goods_group.Controls.Add(Me.subeme_durable_goods_all_panel)
        Me.subeme_durable_goods_group.Location = New System.Drawing.Point(3, 3)
        Me.subeme_durable_goods_group.Name = "subeme_durable_goods_group"
        Me.subeme_durable_goods_group.Size = New System.Drawing.Size(963, 215)
        Me.subeme_durable_goods_group.TabIndex = 0
        Me.subeme_durable_goods_group.TabStop = False
        Me.subeme_durable_goods_group.Text = " 耐久消費財 "
        '
        'subeme_durable_goods_chk
        '
        Me.subeme_durable_goods_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl1BindingSource, "durable_goods_chk", True))
        Me.subeme_durable_goods_chk.AutoSize = True
        Me.subeme_durable_goods_chk.Location = New System.Drawing.Point(6, 20)
        Me.subeme_durable_goods_chk.Name = "subeme_durable_goods_chk"
        Me.subeme_durable_goods_chk.Size = New System.Drawing.Size(65, 16)
        Me.subeme_durable_goods_chk.TabIndex = 0
        Me.subeme_durable_goods_chk.Text = "該当なし"
        Me.subeme_durable_goods_chk.UseVisualStyleBackColor = True
        '
        'subeme_durable_goods_chg_label
        '
        Me.subeme_durable_goods_chg_label.AutoSize = True
        Me.subeme_durable_goods_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.subeme_durable_goods_chg_label.Name = "subeme_durable_goods_chg_label"
        Me.subeme_durable_goods_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.subeme_durable_goods_chg_label.TabIndex = 1
        Me.subeme_durable_goods_chg_label.Text = "変更"
        '
        'subeme_durable_goods_chg_combo
        '
        Me.subeme_durable_goods_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Emergencypattbl1BindingSource, "durable_goods_exist", True))
        Me.subeme_durable_goods_chg_combo.DataSource = Me.Changemst3BindingSource
        Me.subeme_durable_goods_chg_combo.DisplayMember = "change_name"
        Me.subeme_durable_goods_chg_combo.FormattingEnabled = True
        Me.subeme_durable_goods_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.subeme_durable_goods_chg_combo.Name = "subeme_durable_goods_chg_combo"
        Me.subeme_durable_goods_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.subeme_durable_goods_chg_combo.TabIndex = 2
        Me.subeme_durable_goods_chg_combo.ValueMember = "change_name"
        '
        'subeme_durable_goods_chg
        '
        Me.subeme_durable_goods_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "durable_goods_val", True))
        Me.subeme_durable_goods_chg.Location = New System.Drawing.Point(211, 18)
        Me.subeme_durable_goods_chg.Name = "subeme_durable_goods_chg"
        Me.subeme_durable_goods_chg.Size = New System.Drawing.Size(90, 19)
        Me.subeme_durable_goods_chg.TabIndex = 3
        '
        'subeme_durable_goods_datalist
        '
        Me.subeme_durable_goods_datalist.AllowUserToResizeRows = False
        Me.subeme_durable_goods_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subeme_durable_goods_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subemedurablegoods_name_colum, Me.subemedurablegoods_buyschetime_colum, Me.subemedurablegoods_buybudget_colum, Me.subemedurablegoods_constiming_colum, Me.subemedurablegoods_consendage_colum, Me.subemedurablegoods_allvalue_colum, Me.IdDataGridViewTextBoxColumn36, Me.subemedurablegoods_family_no_colum, Me.subemedurablegoods_fami_pat_no_colum, Me.DurablegoodsnoDataGridViewTextBoxColumn2, Me.subemedurablegoods_emergency_pat_no_colum})
        Me.subeme_durable_goods_datalist.DataSource = Me.Emeduragoodstbl1BindingSource
        Me.subeme_durable_goods_datalist.Location = New System.Drawing.Point(6, 42)
        Me.subeme_durable_goods_datalist.Name = "subeme_durable_goods_datalist"
        Me.subeme_durable_goods_datalist.RowTemplate.Height = 21
        Me.subeme_durable_goods_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subeme_durable_goods_datalist.TabIndex = 4
        '
        'subemedurablegoods_name_colum
        '
        Me.subemedurablegoods_name_colum.DataPropertyName = "durable_goods_name"
        Me.subemedurablegoods_name_colum.HeaderText = "項目"
        Me.subemedurablegoods_name_colum.Name = "subemedurablegoods_name_colum"
        Me.subemedurablegoods_name_colum.Width = 60
        '
        'subemedurablegoods_buyschetime_colum
        '
        Me.subemedurablegoods_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.subemedurablegoods_buyschetime_colum.HeaderText = "購入予定年次"
        Me.subemedurablegoods_buyschetime_colum.Name = "subemedurablegoods_buyschetime_colum"
        Me.subemedurablegoods_buyschetime_colum.Width = 90
        '
        'subemedurablegoods_buybudget_colum
        '
        Me.subemedurablegoods_buybudget_colum.DataPropertyName = "buy_budget"
        Me.subemedurablegoods_buybudget_colum.HeaderText = "予算額"
        Me.subemedurablegoods_buybudget_colum.Name = "subemedurablegoods_buybudget_colum"
        Me.subemedurablegoods_buybudget_colum.Width = 60
        '
        'subemedurablegoods_constiming_colum
        '
        Me.subemedurablegoods_constiming_colum.DataPropertyName = "cons_timing"
        Me.subemedurablegoods_constiming_colum.HeaderText = "購入時期"
        Me.subemedurablegoods_constiming_colum.Name = "subemedurablegoods_constiming_colum"
        Me.subemedurablegoods_constiming_colum.Width = 66
        '
        'subemedurablegoods_consendage_colum
        '
        Me.subemedurablegoods_consendage_colum.DataPropertyName = "cons_endage"
        Me.subemedurablegoods_consendage_colum.HeaderText = "継続終了年齢"
        Me.subemedurablegoods_consendage_colum.Name = "subemedurablegoods_consendage_colum"
        Me.subemedurablegoods_consendage_colum.Width = 90
        '
        'subemedurablegoods_allvalue_colum
        '
        Me.subemedurablegoods_allvalue_colum.DataPropertyName = "buy_val"
        Me.subemedurablegoods_allvalue_colum.HeaderText = "購入予算計"
        Me.subemedurablegoods_allvalue_colum.Name = "subemedurablegoods_allvalue_colum"
        Me.subemedurablegoods_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn36
        '
        Me.IdDataGridViewTextBoxColumn36.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn36.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn36.Name = "IdDataGridViewTextBoxColumn36"
        Me.IdDataGridViewTextBoxColumn36.Visible = False
        '
        'subemedurablegoods_family_no_colum
        '
        Me.subemedurablegoods_family_no_colum.DataPropertyName = "family_no"
        Me.subemedurablegoods_family_no_colum.HeaderText = "family_no"
        Me.subemedurablegoods_family_no_colum.Name = "subemedurablegoods_family_no_colum"
        Me.subemedurablegoods_family_no_colum.Visible = False
        '
        'subemedurablegoods_fami_pat_no_colum
        '
        Me.subemedurablegoods_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subemedurablegoods_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subemedurablegoods_fami_pat_no_colum.Name = "subemedurablegoods_fami_pat_no_colum"
        Me.subemedurablegoods_fami_pat_no_colum.Visible = False
        '
        'DurablegoodsnoDataGridViewTextBoxColumn2
        '
        Me.DurablegoodsnoDataGridViewTextBoxColumn2.DataPropertyName = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn2.HeaderText = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn2.Name = "DurablegoodsnoDataGridViewTextBoxColumn2"
        Me.DurablegoodsnoDataGridViewTextBoxColumn2.Visible = False
        '
        'subemedurablegoods_emergency_pat_no_colum
        '
        Me.subemedurablegoods_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subemedurablegoods_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subemedurablegoods_emergency_pat_no_colum.Name = "subemedurablegoods_emergency_pat_no_colum"
        Me.subemedurablegoods_emergency_pat_no_colum.Visible = False
        '
        'subeme_durable_goods_all_panel
        '
        Me.subeme_durable_goods_all_panel.Controls.Add(Me.subeme_durable_goods_all_label)
        Me.subeme_durable_goods_all_panel.Controls.Add(Me.subeme_durable_goods_all)
        Me.subeme_durable_goods_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.subeme_durable_goods_all_panel.Name = "subeme_durable_goods_all_panel"
        Me.subeme_durable_goods_all_panel.Size = New System.Drawing.Size(190, 29)
        Me.subeme_durable_goods_all_panel.TabIndex = 5
        '
        'subeme_durable_goods_all_label
        '
        Me.subeme_durable_goods_all_label.AutoSize = True
        Me.subeme_durable_goods_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subeme_durable_goods_all_label.Name = "subeme_durable_goods_all_label"
        Me.subeme_durable_goods_all_label.Size = New System.Drawing.Size(86, 12)
        Me.subeme_durable_goods_all_label.TabIndex = 0
        Me.subeme_durable_goods_all_label.Text = "耐久消費財合計"
        '
        'subeme_durable_goods_all
        '
        Me.subeme_durable_goods_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "durable_goods_all", True))
        Me.subeme_durable_goods_all.Location = New System.Drawing.Point(91, 3)
        Me.subeme_durable_goods_all.Name = "subeme_durable_goods_all"
        Me.subeme_durable_goods_all.ReadOnly = True
        Me.subeme_durable_goods_all.Size = New System.Drawing.Size(90, 19)
        Me.subeme_durable_goods_all.TabIndex = 1
        '
        'subeme_durable_goods_end_panel
        '
        Me.subeme_durable_goods_end_panel.Location = New System.Drawing.Point(3, 467)
        Me.subeme_durable_goods_end_panel.Name = "subeme_durable_goods_end_panel"
        Me.subeme_durable_goods_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.subeme_durable_goods_end_panel.TabIndex = 2
        '
        'subeme_leisure_panel
        '
        Me.subeme_leisure_panel.Controls.Add(Me.subeme_leisure_group)
        Me.subeme_leisure_panel.Location = New System.Drawing.Point(3, 473)
        Me.subeme_leisure_panel.Name = "subeme_leisure_panel"
        Me.subeme_leisure_panel.Size = New System.Drawing.Size(969, 225)
        Me.subeme_leisure_panel.TabIndex = 3
        '
        'subeme_leisure_group
        '
        Me.subeme_leisure_group.Controls.Add(Me.subeme_leisure_chk)
        Me.subeme_leisure_group.Controls.Add(Me.subeme_leisure_chg_label)
        Me.subeme_leisure_group.Controls.Add(Me.subeme_leisure_chg_combo)
        Me.subeme_leisure_group.Controls.Add(Me.subeme_leisure_chg)
        Me.subeme_leisure_group.Controls.Add(Me.subeme_leisure_datalist)
        Me.subeme_leisure_group.Controls.Add(Me.subeme_leisure_all_panel)
        Me.subeme_leisure_group.Location = New System.Drawing.Point(3, 3)
        Me.subeme_leisure_group.Name = "subeme_leisure_group"
        Me.subeme_leisure_group.Size = New System.Drawing.Size(963, 215)
        Me.subeme_leisure_group.TabIndex = 0
        Me.subeme_leisure_group.TabStop = False
        Me.subeme_leisure_group.Text = " レジャー資金 "
        '
        'subeme_leisure_chk
        '
        Me.subeme_leisure_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl1BindingSource, "leisure_chk", True))
        Me.subeme_leisure_chk.AutoSize = True
        Me.subeme_leisure_chk.Location = New System.Drawing.Point(6, 20)
        Me.subeme_leisure_chk.Name = "subeme_leisure_chk"
        Me.subeme_leisure_chk.Size = New System.Drawing.Size(65, 16)
        Me.subeme_leisure_chk.TabIndex = 0
        Me.subeme_leisure_chk.Text = "該当なし"
        Me.subeme_leisure_chk.UseVisualStyleBackColor = True
        '
        'subeme_leisure_chg_label
        '
        Me.subeme_leisure_chg_label.AutoSize = True
        Me.subeme_leisure_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.subeme_leisure_chg_label.Name = "subeme_leisure_chg_label"
        Me.subeme_leisure_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.subeme_leisure_chg_label.TabIndex = 1
        Me.subeme_leisure_chg_label.Text = "変更"
        '
        'subeme_leisure_chg_combo
        '
        Me.subeme_leisure_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Emergencypattbl1BindingSource, "leisure_exist", True))
        Me.subeme_leisure_chg_combo.DataSource = Me.Changemst4BindingSource
        Me.subeme_leisure_chg_combo.DisplayMember = "change_name"
        Me.subeme_leisure_chg_combo.FormattingEnabled = True
        Me.subeme_leisure_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.subeme_leisure_chg_combo.Name = "subeme_leisure_chg_combo"
        Me.subeme_leisure_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.subeme_leisure_chg_combo.TabIndex = 2
        Me.subeme_leisure_chg_combo.ValueMember = "change_name"
        '
        'subeme_leisure_chg
        '
        Me.subeme_leisure_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "leisure_val", True))
        Me.subeme_leisure_chg.Location = New System.Drawing.Point(211, 18)
        Me.subeme_leisure_chg.Name = "subeme_leisure_chg"
        Me.subeme_leisure_chg.Size = New System.Drawing.Size(90, 19)
        Me.subeme_leisure_chg.TabIndex = 3
        '
        'subeme_leisure_datalist
        '
        Me.subeme_leisure_datalist.AllowUserToResizeRows = False
        Me.subeme_leisure_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subeme_leisure_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subemeleisure_name_colum, Me.subemeleisure_buyschetime_colum, Me.subemeleisure_buybudget_colum, Me.subemeleisure_constiming_colum, Me.subemeleisure_consendage_colum, Me.subemeleisure_allvalue_colum, Me.IdDataGridViewTextBoxColumn30, Me.subemeleisure_family_no_colum, Me.subemeleisure_fami_pat_no_colum, Me.LeisurenoDataGridViewTextBoxColumn2, Me.subemeleisure_emergency_pat_no_colum})
        Me.subeme_leisure_datalist.DataSource = Me.Emeleisuretbl1BindingSource
        Me.subeme_leisure_datalist.Location = New System.Drawing.Point(6, 42)
        Me.subeme_leisure_datalist.Name = "subeme_leisure_datalist"
        Me.subeme_leisure_datalist.RowTemplate.Height = 21
        Me.subeme_leisure_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subeme_leisure_datalist.TabIndex = 4
        '
        'subemeleisure_name_colum
        '
        Me.subemeleisure_name_colum.DataPropertyName = "leisure_name"
        Me.subemeleisure_name_colum.HeaderText = "レジャー資金"
        Me.subemeleisure_name_colum.Name = "subemeleisure_name_colum"
        Me.subemeleisure_name_colum.Width = 90
        '
        'subemeleisure_buyschetime_colum
        '
        Me.subemeleisure_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.subemeleisure_buyschetime_colum.HeaderText = "購入予定年次"
        Me.subemeleisure_buyschetime_colum.Name = "subemeleisure_buyschetime_colum"
        Me.subemeleisure_buyschetime_colum.Width = 90
        '
        'subemeleisure_buybudget_colum
        '
        Me.subemeleisure_buybudget_colum.DataPropertyName = "buy_budget"
        Me.subemeleisure_buybudget_colum.HeaderText = "予算額"
        Me.subemeleisure_buybudget_colum.Name = "subemeleisure_buybudget_colum"
        Me.subemeleisure_buybudget_colum.Width = 60
        '
        'subemeleisure_constiming_colum
        '
        Me.subemeleisure_constiming_colum.DataPropertyName = "cons_timing"
        Me.subemeleisure_constiming_colum.HeaderText = "購入時期"
        Me.subemeleisure_constiming_colum.Name = "subemeleisure_constiming_colum"
        Me.subemeleisure_constiming_colum.Width = 66
        '
        'subemeleisure_consendage_colum
        '
        Me.subemeleisure_consendage_colum.DataPropertyName = "cons_endage"
        Me.subemeleisure_consendage_colum.HeaderText = "継続終了年齢"
        Me.subemeleisure_consendage_colum.Name = "subemeleisure_consendage_colum"
        Me.subemeleisure_consendage_colum.Width = 90
        '
        'subemeleisure_allvalue_colum
        '
        Me.subemeleisure_allvalue_colum.DataPropertyName = "buy_val"
        Me.subemeleisure_allvalue_colum.HeaderText = "購入予算計"
        Me.subemeleisure_allvalue_colum.Name = "subemeleisure_allvalue_colum"
        Me.subemeleisure_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn30
        '
        Me.IdDataGridViewTextBoxColumn30.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn30.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn30.Name = "IdDataGridViewTextBoxColumn30"
        Me.IdDataGridViewTextBoxColumn30.Visible = False
        '
        'subemeleisure_family_no_colum
        '
        Me.subemeleisure_family_no_colum.DataPropertyName = "family_no"
        Me.subemeleisure_family_no_colum.HeaderText = "family_no"
        Me.subemeleisure_family_no_colum.Name = "subemeleisure_family_no_colum"
        Me.subemeleisure_family_no_colum.Visible = False
        '
        'subemeleisure_fami_pat_no_colum
        '
        Me.subemeleisure_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subemeleisure_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subemeleisure_fami_pat_no_colum.Name = "subemeleisure_fami_pat_no_colum"
        Me.subemeleisure_fami_pat_no_colum.Visible = False
        '
        'LeisurenoDataGridViewTextBoxColumn2
        '
        Me.LeisurenoDataGridViewTextBoxColumn2.DataPropertyName = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn2.HeaderText = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn2.Name = "LeisurenoDataGridViewTextBoxColumn2"
        Me.LeisurenoDataGridViewTextBoxColumn2.Visible = False
        '
        'subemeleisure_emergency_pat_no_colum
        '
        Me.subemeleisure_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subemeleisure_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subemeleisure_emergency_pat_no_colum.Name = "subemeleisure_emergency_pat_no_colum"
        Me.subemeleisure_emergency_pat_no_colum.Visible = False
        '
        'subeme_leisure_all_panel
        '
        Me.subeme_leisure_all_panel.Controls.Add(Me.subeme_leisure_all_label)
        Me.subeme_leisure_all_panel.Controls.Add(Me.subeme_leisure_all)
        Me.subeme_leisure_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.subeme_leisure_all_panel.Name = "subeme_leisure_all_panel"
        Me.subeme_leisure_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.subeme_leisure_all_panel.TabIndex = 5
        '
        'subeme_leisure_all_label
        '
        Me.subeme_leisure_all_label.AutoSize = True
        Me.subeme_leisure_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subeme_leisure_all_label.Name = "subeme_leisure_all_label"
        Me.subeme_leisure_all_label.Size = New System.Drawing.Size(98, 12)
        Me.subeme_leisure_all_label.TabIndex = 0
        Me.subeme_leisure_all_label.Text = "レジャー資金合計"
        '
        'subeme_leisure_all
        '
        Me.subeme_leisure_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "leisure_all", True))
        Me.subeme_leisure_all.Location = New System.Drawing.Point(103, 3)
        Me.subeme_leisure_all.Name = "subeme_leisure_all"
        Me.subeme_leisure_all.ReadOnly = True
        Me.subeme_leisure_all.Size = New System.Drawing.Size(90, 19)
        Me.subeme_leisure_all.TabIndex = 1
        '
        'subeme_leisure_end_panel
        '
        Me.subeme_leisure_end_panel.Location = New System.Drawing.Point(3, 702)
        Me.subeme_leisure_end_panel.Name = "subeme_leisure_end_panel"
        Me.subeme_leisure_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.subeme_leisure_end_panel.TabIndex = 4
        '
        'subeme_second_life_panel
        '
        Me.subeme_second_life_panel.Controls.Add(Me.subeme_second_life_group)
        Me.subeme_second_life_panel.Location = New System.Drawing.Point(3, 708)
        Me.subeme_second_life_panel.Name = "subeme_second_life_panel"
        Me.subeme_second_life_panel.Size = New System.Drawing.Size(969, 225)
        Me.subeme_second_life_panel.TabIndex = 5
        '
        'subeme_second_life_group
        '
        Me.subeme_second_life_group.Controls.Add(Me.subeme_second_life_chk)
        Me.subeme_second_life_group.Controls.Add(Me.subeme_second_life_chg_label)
        Me.subeme_second_life_group.Controls.Add(Me.subeme_second_life_chg_combo)
        Me.subeme_second_life_group.Controls.Add(Me.subeme_second_life_chg)
        Me.subeme_second_life_group.Controls.Add(Me.subeme_second_life_datalist)
        Me.subeme_second_life_group.Controls.Add(Me.subeme_second_life_all_panel)
        Me.subeme_second_life_group.Location = New System.Drawing.Point(3, 3)
        Me.subeme_second_life_group.Name = "subeme_second_life_group"
        Me.subeme_second_life_group.Size = New System.Drawing.Size(963, 215)
        Me.subeme_second_life_group.TabIndex = 0
        Me.subeme_second_life_group.TabStop = False
        Me.subeme_second_life_group.Text = " セカンドライフ "
        '
        'subeme_second_life_chk
        '
        Me.subeme_second_life_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl1BindingSource, "second_life_chk", True))
        Me.subeme_second_life_chk.AutoSize = True
        Me.subeme_second_life_chk.Location = New System.Drawing.Point(6, 20)
        Me.subeme_second_life_chk.Name = "subeme_second_life_chk"
        Me.subeme_second_life_chk.Size = New System.Drawing.Size(65, 16)
        Me.subeme_second_life_chk.TabIndex = 0
        Me.subeme_second_life_chk.Text = "該当なし"
        Me.subeme_second_life_chk.UseVisualStyleBackColor = True
        '
        'subeme_second_life_chg_label
        '
        Me.subeme_second_life_chg_label.AutoSize = True
        Me.subeme_second_life_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.subeme_second_life_chg_label.Name = "subeme_second_life_chg_label"
        Me.subeme_second_life_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.subeme_second_life_chg_label.TabIndex = 1
        Me.subeme_second_life_chg_label.Text = "変更"
        '
        'subeme_second_life_chg_combo
        '
        Me.subeme_second_life_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Emergencypattbl1BindingSource, "second_life_exist", True))
        Me.subeme_second_life_chg_combo.DataSource = Me.Changemst5BindingSource
        Me.subeme_second_life_chg_combo.DisplayMember = "change_name"
        Me.subeme_second_life_chg_combo.FormattingEnabled = True
        Me.subeme_second_life_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.subeme_second_life_chg_combo.Name = "subeme_second_life_chg_combo"
        Me.subeme_second_life_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.subeme_second_life_chg_combo.TabIndex = 2
        Me.subeme_second_life_chg_combo.ValueMember = "change_name"
        '
        'subeme_second_life_chg
        '
        Me.subeme_second_life_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "second_life_val", True))
        Me.subeme_second_life_chg.Location = New System.Drawing.Point(211, 18)
        Me.subeme_second_life_chg.Name = "subeme_second_life_chg"
        Me.subeme_second_life_chg.Size = New System.Drawing.Size(90, 19)
        Me.subeme_second_life_chg.TabIndex = 3
        '
        'subeme_second_life_datalist
        '
        Me.subeme_second_life_datalist.AllowUserToResizeRows = False
        Me.subeme_second_life_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subeme_second_life_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subemesecondlife_yutoristartage_colum, Me.subemesecondlife_addlivcost_colum, Me.IdDataGridViewTextBoxColumn29, Me.subemesecondlife_family_no_colum, Me.subemesecondlife_fami_pat_no_colum, Me.SecondlifenoDataGridViewTextBoxColumn2, Me.subemesecondlife_emergency_pat_no_colum})
        Me.subeme_second_life_datalist.DataSource = Me.Emesecondlifetbl1BindingSource
        Me.subeme_second_life_datalist.Location = New System.Drawing.Point(6, 42)
        Me.subeme_second_life_datalist.Name = "subeme_second_life_datalist"
        Me.subeme_second_life_datalist.RowTemplate.Height = 21
        Me.subeme_second_life_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subeme_second_life_datalist.TabIndex = 4
        '
        'subemesecondlife_yutoristartage_colum
        '
        Me.subemesecondlife_yutoristartage_colum.DataPropertyName = "yutori_start_age"
        Me.subemesecondlife_yutoristartage_colum.HeaderText = "ゆとり開始年齢"
        Me.subemesecondlife_yutoristartage_colum.Name = "subemesecondlife_yutoristartage_colum"
        Me.subemesecondlife_yutoristartage_colum.Width = 102
        '
        'subemesecondlife_addlivcost_colum
        '
        Me.subemesecondlife_addlivcost_colum.DataPropertyName = "add_liv_cost"
        Me.subemesecondlife_addlivcost_colum.HeaderText = "追加生活費"
        Me.subemesecondlife_addlivcost_colum.Name = "subemesecondlife_addlivcost_colum"
        Me.subemesecondlife_addlivcost_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn29
        '
        Me.IdDataGridViewTextBoxColumn29.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn29.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn29.Name = "IdDataGridViewTextBoxColumn29"
        Me.IdDataGridViewTextBoxColumn29.Visible = False
        '
        'subemesecondlife_family_no_colum
        '
        Me.subemesecondlife_family_no_colum.DataPropertyName = "family_no"
        Me.subemesecondlife_family_no_colum.HeaderText = "family_no"
        Me.subemesecondlife_family_no_colum.Name = "subemesecondlife_family_no_colum"
        Me.subemesecondlife_family_no_colum.Visible = False
        '
        'subemesecondlife_fami_pat_no_colum
        '
        Me.subemesecondlife_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subemesecondlife_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subemesecondlife_fami_pat_no_colum.Name = "subemesecondlife_fami_pat_no_colum"
        Me.subemesecondlife_fami_pat_no_colum.Visible = False
        '
        'SecondlifenoDataGridViewTextBoxColumn2
        '
        Me.SecondlifenoDataGridViewTextBoxColumn2.DataPropertyName = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn2.HeaderText = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn2.Name = "SecondlifenoDataGridViewTextBoxColumn2"
        Me.SecondlifenoDataGridViewTextBoxColumn2.Visible = False
        '
        'subemesecondlife_emergency_pat_no_colum
        '
        Me.subemesecondlife_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subemesecondlife_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subemesecondlife_emergency_pat_no_colum.Name = "subemesecondlife_emergency_pat_no_colum"
        Me.subemesecondlife_emergency_pat_no_colum.Visible = False
        '
        'subeme_second_life_all_panel
        '
        Me.subeme_second_life_all_panel.Controls.Add(Me.subeme_second_life_all_label)
        Me.subeme_second_life_all_panel.Controls.Add(Me.subeme_second_life_all)
        Me.subeme_second_life_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.subeme_second_life_all_panel.Name = "subeme_second_life_all_panel"
        Me.subeme_second_life_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.subeme_second_life_all_panel.TabIndex = 5
        '
        'subeme_second_life_all_label
        '
        Me.subeme_second_life_all_label.AutoSize = True
        Me.subeme_second_life_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subeme_second_life_all_label.Name = "subeme_second_life_all_label"
        Me.subeme_second_life_all_label.Size = New System.Drawing.Size(110, 12)
        Me.subeme_second_life_all_label.TabIndex = 0
        Me.subeme_second_life_all_label.Text = "セカンドライフ合計"
        '
        'subeme_second_life_all
        '
        Me.subeme_second_life_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "second_life_all", True))
        Me.subeme_second_life_all.Location = New System.Drawing.Point(115, 3)
        Me.subeme_second_life_all.Name = "subeme_second_life_all"
        Me.subeme_second_life_all.ReadOnly = True
        Me.subeme_second_life_all.Size = New System.Drawing.Size(90, 19)
        Me.subeme_second_life_all.TabIndex = 1
        '
        'subeme_second_life_end_panel
        '
        Me.subeme_second_life_end_panel.Location = New System.Drawing.Point(3, 937)
        Me.subeme_second_life_end_panel.Name = "subeme_second_life_end_panel"
        Me.subeme_second_life_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.subeme_second_life_end_panel.TabIndex = 6
        '
        'subeme_arrd_found_panel
        '
        Me.subeme_arrd_found_panel.Controls.Add(Me.subeme_arrd_found_group)
        Me.subeme_arrd_found_panel.Location = New System.Drawing.Point(3, 943)
        Me.subeme_arrd_found_panel.Name = "subeme_arrd_found_panel"
        Me.subeme_arrd_found_panel.Size = New System.Drawing.Size(969, 58)
        Me.subeme_arrd_found_panel.TabIndex = 7
        '
        'subeme_arrd_found_group
        '
        Me.subeme_arrd_found_group.Controls.Add(Me.subeme_arrd_found_chk)
        Me.subeme_arrd_found_group.Controls.Add(Me.subeme_arrd_found_combo)
        Me.subeme_arrd_found_group.Controls.Add(Me.subeme_arrd_found)
        Me.subeme_arrd_found_group.Location = New System.Drawing.Point(3, 3)
        Me.subeme_arrd_found_group.Name = "subeme_arrd_found_group"
        Me.subeme_arrd_found_group.Size = New System.Drawing.Size(963, 48)
        Me.subeme_arrd_found_group.TabIndex = 0
        Me.subeme_arrd_found_group.TabStop = False
        Me.subeme_arrd_found_group.Text = " 死亡時整理資金 "
        '
        'subeme_arrd_found_chk
        '
        Me.subeme_arrd_found_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl1BindingSource, "arrd_found_chk", True))
        Me.subeme_arrd_found_chk.AutoSize = True
        Me.subeme_arrd_found_chk.Location = New System.Drawing.Point(6, 20)
        Me.subeme_arrd_found_chk.Name = "subeme_arrd_found_chk"
        Me.subeme_arrd_found_chk.Size = New System.Drawing.Size(65, 16)
        Me.subeme_arrd_found_chk.TabIndex = 0
        Me.subeme_arrd_found_chk.Text = "該当なし"
        Me.subeme_arrd_found_chk.UseVisualStyleBackColor = True
        '
        'subeme_arrd_found_combo
        '
        Me.subeme_arrd_found_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Arrdfoundtbl1BindingSource, "death_arr_fund_exist", True))
        Me.subeme_arrd_found_combo.DataSource = Me.Preparamst1BindingSource
        Me.subeme_arrd_found_combo.DisplayMember = "prepara_name"
        Me.subeme_arrd_found_combo.FormattingEnabled = True
        Me.subeme_arrd_found_combo.Location = New System.Drawing.Point(77, 18)
        Me.subeme_arrd_found_combo.Name = "subeme_arrd_found_combo"
        Me.subeme_arrd_found_combo.Size = New System.Drawing.Size(100, 20)
        Me.subeme_arrd_found_combo.TabIndex = 1
        Me.subeme_arrd_found_combo.ValueMember = "prepara_name"
        '
        'subeme_arrd_found
        '
        Me.subeme_arrd_found.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl1BindingSource, "death_arr_fund_val", True))
        Me.subeme_arrd_found.Location = New System.Drawing.Point(183, 18)
        Me.subeme_arrd_found.Name = "subeme_arrd_found"
        Me.subeme_arrd_found.Size = New System.Drawing.Size(90, 19)
        Me.subeme_arrd_found.TabIndex = 2
        '
        'subeme_child_lifeeve_tab
        '
        Me.subeme_child_lifeeve_tab.Controls.Add(Me.subeme_child_lifeeve_tab_panel)
        Me.subeme_child_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.subeme_child_lifeeve_tab.Name = "subeme_child_lifeeve_tab"
        Me.subeme_child_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.subeme_child_lifeeve_tab.TabIndex = 9
        Me.subeme_child_lifeeve_tab.Text = "配万が一　お子様"
        Me.subeme_child_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'subeme_child_lifeeve_tab_panel
        '
        Me.subeme_child_lifeeve_tab_panel.Controls.Add(Me.subeme_child_mar_panel)
        Me.subeme_child_lifeeve_tab_panel.Controls.Add(Me.subeme_child_edu_panel)
        Me.subeme_child_lifeeve_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.subeme_child_lifeeve_tab_panel.AutoScroll = True
        Me.subeme_child_lifeeve_tab_panel.Name = "subeme_child_lifeeve_tab_panel"
        Me.subeme_child_lifeeve_tab_panel.TabIndex = 0
        '
        'subeme_child_edu_panel
        '
        Me.subeme_child_edu_panel.AutoSize = True
        Me.subeme_child_edu_panel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.subeme_child_edu_panel.Controls.Add(Me.subeme_child_edu_group)
        Me.subeme_child_edu_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_child_edu_panel.Location = New System.Drawing.Point(3, 3)
        Me.subeme_child_edu_panel.Name = "subeme_child_edu_panel"
        Me.subeme_child_edu_panel.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.subeme_child_edu_panel.Size = New System.Drawing.Size(969, 1111)
        Me.subeme_child_edu_panel.TabIndex = 0
        '
        'subeme_child_edu_group
        '
        Me.subeme_child_edu_group.AutoSize = True
        Me.subeme_child_edu_group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_child_edu_chk)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_child_edu_kind_att_label)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_child_edu_all_panel)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu8)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu7)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu6)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu5)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu4)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu3)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu2)
        Me.subeme_child_edu_group.Controls.Add(Me.subeme_chi_edu1)
        Me.subeme_child_edu_group.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_child_edu_group.Location = New System.Drawing.Point(3, 3)
        Me.subeme_child_edu_group.Name = "subeme_child_edu_group"
        Me.subeme_child_edu_group.Padding = New System.Windows.Forms.Padding(6, 25, 6, 6)
        Me.subeme_child_edu_group.Size = New System.Drawing.Size(963, 1101)
        Me.subeme_child_edu_group.TabIndex = 0
        Me.subeme_child_edu_group.TabStop = False
        Me.subeme_child_edu_group.Text = " お子様の教育 "
        '
        'subeme_child_edu_chk
        '
        Me.subeme_child_edu_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl1BindingSource, "child_edu_chk", True))
        Me.subeme_child_edu_chk.AutoSize = True
        Me.subeme_child_edu_chk.Location = New System.Drawing.Point(6, 20)
        Me.subeme_child_edu_chk.Name = "subeme_child_edu_chk"
        Me.subeme_child_edu_chk.Size = New System.Drawing.Size(65, 16)
        Me.subeme_child_edu_chk.TabIndex = 0
        Me.subeme_child_edu_chk.Text = "該当なし"
        Me.subeme_child_edu_chk.UseVisualStyleBackColor = True
        '
        'subeme_child_edu_kind_att_label
        '
        Me.subeme_child_edu_kind_att_label.AutoSize = True
        Me.subeme_child_edu_kind_att_label.Location = New System.Drawing.Point(77, 22)
        Me.subeme_child_edu_kind_att_label.Name = "subeme_child_edu_kind_att_label"
        Me.subeme_child_edu_kind_att_label.Size = New System.Drawing.Size(290, 12)
        Me.subeme_child_edu_kind_att_label.TabIndex = 1
        Me.subeme_child_edu_kind_att_label.Text = "※幼稚園から大学までの教育費を入力してください。"
        '
        'subeme_chi_edu1
        '
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_grade_label1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_year_label1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_year_text1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_status_label1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_status_combo1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_fs_age_label1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_age_label1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_fsno_label1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_fsno_text1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_school_val_panel1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_school_type_panel1)
        Me.subeme_chi_edu1.Controls.Add(Me.subeme_chi_edu_all_val_panel1)
        Me.subeme_chi_edu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu1.Location = New System.Drawing.Point(6, 38)
        Me.subeme_chi_edu1.Name = "subeme_chi_edu1"
        Me.subeme_chi_edu1.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu1.TabIndex = 2
        '
        'subeme_chi_edu_grade_label1
        '
        Me.subeme_chi_edu_grade_label1.AutoSize = True
        Me.subeme_chi_edu_grade_label1.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label1.Name = "subeme_chi_edu_grade_label1"
        Me.subeme_chi_edu_grade_label1.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label1.TabIndex = 0
        Me.subeme_chi_edu_grade_label1.Text = "年生"
        '
        'subeme_chi_edu_year_label1
        '
        Me.subeme_chi_edu_year_label1.AutoSize = True
        Me.subeme_chi_edu_year_label1.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label1.Name = "subeme_chi_edu_year_label1"
        Me.subeme_chi_edu_year_label1.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label1.TabIndex = 1
        Me.subeme_chi_edu_year_label1.Text = "学年"
        '
        'subeme_chi_edu_year_text1
        '
        Me.subeme_chi_edu_year_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text1.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text1.Name = "subeme_chi_edu_year_text1"
        Me.subeme_chi_edu_year_text1.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text1.TabIndex = 2
        '
        'subeme_chi_edu_status_label1
        '
        Me.subeme_chi_edu_status_label1.AutoSize = True
        Me.subeme_chi_edu_status_label1.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label1.Name = "subeme_chi_edu_status_label1"
        Me.subeme_chi_edu_status_label1.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label1.TabIndex = 3
        Me.subeme_chi_edu_status_label1.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo1
        '
        Me.subeme_chi_edu_status_combo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo1.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo1.Name = "subeme_chi_edu_status_combo1"
        Me.subeme_chi_edu_status_combo1.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo1.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label1
        '
        Me.subeme_chi_edu_fs_age_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label1.AutoSize = True
        Me.subeme_chi_edu_fs_age_label1.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label1.Name = "subeme_chi_edu_fs_age_label1"
        Me.subeme_chi_edu_fs_age_label1.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label1.TabIndex = 5
        '
        'subeme_chi_edu_age_label1
        '
        Me.subeme_chi_edu_age_label1.AutoSize = True
        Me.subeme_chi_edu_age_label1.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label1.Name = "subeme_chi_edu_age_label1"
        Me.subeme_chi_edu_age_label1.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label1.TabIndex = 6
        Me.subeme_chi_edu_age_label1.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label1
        '
        Me.subeme_chi_edu_fsno_label1.AutoSize = True
        Me.subeme_chi_edu_fsno_label1.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label1.Name = "subeme_chi_edu_fsno_label1"
        Me.subeme_chi_edu_fsno_label1.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label1.TabIndex = 7
        Me.subeme_chi_edu_fsno_label1.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text1
        '
        Me.subeme_chi_edu_fsno_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text1.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text1.Name = "subeme_chi_edu_fsno_text1"
        Me.subeme_chi_edu_fsno_text1.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text1.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel1
        '
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_ele_school_val1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_kind_school_val1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_colleges_val_label1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_college_val_det_btn1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_college_val_label1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_high_val_det_btn1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_high_val_label1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_mid_val_label1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_ele_val_label1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_kind_val_label1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_school_val_label1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_high_school_val1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_mid_school_val1)
        Me.subeme_chi_edu_school_val_panel1.Controls.Add(Me.subeme_chi_edu_college_school_val1)
        Me.subeme_chi_edu_school_val_panel1.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel1.Name = "subeme_chi_edu_school_val_panel1"
        Me.subeme_chi_edu_school_val_panel1.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel1.TabIndex = 9
        '
        'subeme_chi_edu_ele_school_val1
        '
        Me.subeme_chi_edu_ele_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val1.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val1.Name = "subeme_chi_edu_ele_school_val1"
        Me.subeme_chi_edu_ele_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val1.TabIndex = 0
        '
        'subeme_chi_edu_kind_school_val1
        '
        Me.subeme_chi_edu_kind_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val1.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val1.Name = "subeme_chi_edu_kind_school_val1"
        Me.subeme_chi_edu_kind_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val1.TabIndex = 1
        '
        'subeme_chi_edu_colleges_val_label1
        '
        Me.subeme_chi_edu_colleges_val_label1.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label1.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label1.Name = "subeme_chi_edu_colleges_val_label1"
        Me.subeme_chi_edu_colleges_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label1.TabIndex = 2
        Me.subeme_chi_edu_colleges_val_label1.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn1
        '
        Me.subeme_chi_edu_college_val_det_btn1.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn1.Name = "subeme_chi_edu_college_val_det_btn1"
        Me.subeme_chi_edu_college_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn1.TabIndex = 3
        Me.subeme_chi_edu_college_val_det_btn1.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label1
        '
        Me.subeme_chi_edu_college_val_label1.AutoSize = True
        Me.subeme_chi_edu_college_val_label1.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label1.Name = "subeme_chi_edu_college_val_label1"
        Me.subeme_chi_edu_college_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label1.TabIndex = 4
        Me.subeme_chi_edu_college_val_label1.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn1
        '
        Me.subeme_chi_edu_high_val_det_btn1.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn1.Name = "subeme_chi_edu_high_val_det_btn1"
        Me.subeme_chi_edu_high_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn1.TabIndex = 5
        Me.subeme_chi_edu_high_val_det_btn1.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label1
        '
        Me.subeme_chi_edu_high_val_label1.AutoSize = True
        Me.subeme_chi_edu_high_val_label1.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label1.Name = "subeme_chi_edu_high_val_label1"
        Me.subeme_chi_edu_high_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label1.TabIndex = 6
        Me.subeme_chi_edu_high_val_label1.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn1
        '
        Me.subeme_chi_edu_mid_val_det_btn1.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn1.Name = "subeme_chi_edu_mid_val_det_btn1"
        Me.subeme_chi_edu_mid_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn1.TabIndex = 7
        Me.subeme_chi_edu_mid_val_det_btn1.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label1
        '
        Me.subeme_chi_edu_mid_val_label1.AutoSize = True
        Me.subeme_chi_edu_mid_val_label1.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label1.Name = "subeme_chi_edu_mid_val_label1"
        Me.subeme_chi_edu_mid_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label1.TabIndex = 8
        Me.subeme_chi_edu_mid_val_label1.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn1
        '
        Me.subeme_chi_edu_ele_val_det_btn1.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn1.Name = "subeme_chi_edu_ele_val_det_btn1"
        Me.subeme_chi_edu_ele_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn1.TabIndex = 9
        Me.subeme_chi_edu_ele_val_det_btn1.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label1
        '
        Me.subeme_chi_edu_ele_val_label1.AutoSize = True
        Me.subeme_chi_edu_ele_val_label1.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label1.Name = "subeme_chi_edu_ele_val_label1"
        Me.subeme_chi_edu_ele_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label1.TabIndex = 10
        Me.subeme_chi_edu_ele_val_label1.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn1
        '
        Me.subeme_chi_edu_kind_val_det_btn1.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn1.Name = "subeme_chi_edu_kind_val_det_btn1"
        Me.subeme_chi_edu_kind_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn1.TabIndex = 11
        Me.subeme_chi_edu_kind_val_det_btn1.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn1.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label1
        '
        Me.subeme_chi_edu_kind_val_label1.AutoSize = True
        Me.subeme_chi_edu_kind_val_label1.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label1.Name = "subeme_chi_edu_kind_val_label1"
        Me.subeme_chi_edu_kind_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label1.TabIndex = 12
        Me.subeme_chi_edu_kind_val_label1.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label1
        '
        Me.subeme_chi_edu_school_val_label1.AutoSize = True
        Me.subeme_chi_edu_school_val_label1.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label1.Name = "subeme_chi_edu_school_val_label1"
        Me.subeme_chi_edu_school_val_label1.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label1.TabIndex = 13
        Me.subeme_chi_edu_school_val_label1.Text = "教育費"
        '
        'subeme_chi_edu_high_school_val1
        '
        Me.subeme_chi_edu_high_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val1.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val1.Name = "subeme_chi_edu_high_school_val1"
        Me.subeme_chi_edu_high_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val1.TabIndex = 14
        '
        'subeme_chi_edu_mid_school_val1
        '
        Me.subeme_chi_edu_mid_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val1.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val1.Name = "subeme_chi_edu_mid_school_val1"
        Me.subeme_chi_edu_mid_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val1.TabIndex = 15
        '
        'subeme_chi_edu_college_school_val1
        '
        Me.subeme_chi_edu_college_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val1.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val1.Name = "subeme_chi_edu_college_school_val1"
        Me.subeme_chi_edu_college_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val1.TabIndex = 16
        '
        'subeme_chi_edu_school_type_panel1
        '
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_area_mno1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_area_label1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_study_mno1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_colleges_label1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_college_mno1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_high_school_mno1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_mid_school_mno1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_ele_school_mno1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_kind_school_mno1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_school_type_label1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_college_label1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_high_school_label1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_mid_school_label1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_ele_school_label1)
        Me.subeme_chi_edu_school_type_panel1.Controls.Add(Me.subeme_chi_edu_kind_school_label1)
        Me.subeme_chi_edu_school_type_panel1.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel1.Name = "subeme_chi_edu_school_type_panel1"
        Me.subeme_chi_edu_school_type_panel1.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel1.TabIndex = 10
        '
        'subeme_chi_edu_area_mno1
        '
        Me.subeme_chi_edu_area_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_1BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno1.DataSource = Me.Areamst2BindingSource1
        Me.subeme_chi_edu_area_mno1.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno1.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno1.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno1.Name = "subeme_chi_edu_area_mno1"
        Me.subeme_chi_edu_area_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno1.TabIndex = 0
        Me.subeme_chi_edu_area_mno1.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label1
        '
        Me.subeme_chi_edu_area_label1.AutoSize = True
        Me.subeme_chi_edu_area_label1.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label1.Name = "subeme_chi_edu_area_label1"
        Me.subeme_chi_edu_area_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label1.TabIndex = 1
        Me.subeme_chi_edu_area_label1.Text = "住まい"
        '
        'subeme_chi_edu_study_mno1
        '
        Me.subeme_chi_edu_study_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_1BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno1.DataSource = Me.Studymst2BindingSource1
        Me.subeme_chi_edu_study_mno1.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno1.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno1.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno1.Name = "subeme_chi_edu_study_mno1"
        Me.subeme_chi_edu_study_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno1.TabIndex = 2
        Me.subeme_chi_edu_study_mno1.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label1
        '
        Me.subeme_chi_edu_colleges_label1.AutoSize = True
        Me.subeme_chi_edu_colleges_label1.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label1.Name = "subeme_chi_edu_colleges_label1"
        Me.subeme_chi_edu_colleges_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label1.TabIndex = 3
        Me.subeme_chi_edu_colleges_label1.Text = "学部"
        '
        'subeme_chi_edu_college_mno1
        '
        Me.subeme_chi_edu_college_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_1BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno1.DataSource = Me.Collengemst2BindingSource1
        Me.subeme_chi_edu_college_mno1.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno1.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno1.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno1.Name = "subeme_chi_edu_college_mno1"
        Me.subeme_chi_edu_college_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno1.TabIndex = 4
        Me.subeme_chi_edu_college_mno1.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno1
        '
        Me.subeme_chi_edu_high_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_1BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno1.DataSource = Me.SchoolmstseBindingSource
        Me.subeme_chi_edu_high_school_mno1.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno1.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno1.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno1.Name = "subeme_chi_edu_high_school_mno1"
        Me.subeme_chi_edu_high_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno1.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno1.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno1
        '
        Me.subeme_chi_edu_mid_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_1BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno1.DataSource = Me.Schoolmstse1BindingSource1
        Me.subeme_chi_edu_mid_school_mno1.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno1.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno1.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno1.Name = "subeme_chi_edu_mid_school_mno1"
        Me.subeme_chi_edu_mid_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno1.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno1.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno1
        '
        Me.subeme_chi_edu_ele_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_1BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno1.DataSource = Me.Schoolmstse2BindingSource1
        Me.subeme_chi_edu_ele_school_mno1.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno1.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno1.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno1.Name = "subeme_chi_edu_ele_school_mno1"
        Me.subeme_chi_edu_ele_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno1.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno1.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno1
        '
        Me.subeme_chi_edu_kind_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_1BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno1.DataSource = Me.Schoolmstse3BindingSource1
        Me.subeme_chi_edu_kind_school_mno1.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno1.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno1.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno1.Name = "subeme_chi_edu_kind_school_mno1"
        Me.subeme_chi_edu_kind_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno1.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno1.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label1
        '
        Me.subeme_chi_edu_school_type_label1.AutoSize = True
        Me.subeme_chi_edu_school_type_label1.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label1.Name = "subeme_chi_edu_school_type_label1"
        Me.subeme_chi_edu_school_type_label1.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label1.TabIndex = 9
        Me.subeme_chi_edu_school_type_label1.Text = "学校種別"
        '
        'subeme_chi_edu_college_label1
        '
        Me.subeme_chi_edu_college_label1.AutoSize = True
        Me.subeme_chi_edu_college_label1.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label1.Name = "subeme_chi_edu_college_label1"
        Me.subeme_chi_edu_college_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label1.TabIndex = 10
        Me.subeme_chi_edu_college_label1.Text = "大学"
        '
        'subeme_chi_edu_high_school_label1
        '
        Me.subeme_chi_edu_high_school_label1.AutoSize = True
        Me.subeme_chi_edu_high_school_label1.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label1.Name = "subeme_chi_edu_high_school_label1"
        Me.subeme_chi_edu_high_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label1.TabIndex = 11
        Me.subeme_chi_edu_high_school_label1.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label1
        '
        Me.subeme_chi_edu_mid_school_label1.AutoSize = True
        Me.subeme_chi_edu_mid_school_label1.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label1.Name = "subeme_chi_edu_mid_school_label1"
        Me.subeme_chi_edu_mid_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label1.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label1.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label1
        '
        Me.subeme_chi_edu_ele_school_label1.AutoSize = True
        Me.subeme_chi_edu_ele_school_label1.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label1.Name = "subeme_chi_edu_ele_school_label1"
        Me.subeme_chi_edu_ele_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label1.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label1.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label1
        '
        Me.subeme_chi_edu_kind_school_label1.AutoSize = True
        Me.subeme_chi_edu_kind_school_label1.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label1.Name = "subeme_chi_edu_kind_school_label1"
        Me.subeme_chi_edu_kind_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label1.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label1.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel1
        '
        Me.subeme_chi_edu_all_val_panel1.Controls.Add(Me.subeme_chi_edu_all_vals_label1)
        Me.subeme_chi_edu_all_val_panel1.Controls.Add(Me.subeme_chi_edu_all_val_label1)
        Me.subeme_chi_edu_all_val_panel1.Controls.Add(Me.subeme_chi_edu_all_upval_label1)
        Me.subeme_chi_edu_all_val_panel1.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel1.Name = "subeme_chi_edu_all_val_panel1"
        Me.subeme_chi_edu_all_val_panel1.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel1.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label1
        '
        Me.subeme_chi_edu_all_vals_label1.AutoSize = True
        Me.subeme_chi_edu_all_vals_label1.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label1.Name = "subeme_chi_edu_all_vals_label1"
        Me.subeme_chi_edu_all_vals_label1.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label1.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label1.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label1
        '
        Me.subeme_chi_edu_all_val_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label1.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label1.Name = "subeme_chi_edu_all_val_label1"
        Me.subeme_chi_edu_all_val_label1.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label1.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label1
        '
        Me.subeme_chi_edu_all_upval_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_1BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label1.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label1.Name = "subeme_chi_edu_all_upval_label1"
        Me.subeme_chi_edu_all_upval_label1.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label1.TabIndex = 2
        '
        'subeme_chi_edu2
        '
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_grade_label2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_year_label2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_year_text2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_status_label2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_status_combo2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_fs_age_label2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_age_label2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_fsno_label2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_fsno_text2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_school_val_panel2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_school_type_panel2)
        Me.subeme_chi_edu2.Controls.Add(Me.subeme_chi_edu_all_val_panel2)
        Me.subeme_chi_edu2.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu2.Location = New System.Drawing.Point(6, 166)
        Me.subeme_chi_edu2.Name = "subeme_chi_edu2"
        Me.subeme_chi_edu2.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu2.TabIndex = 3
        '
        'subeme_chi_edu_grade_label2
        '
        Me.subeme_chi_edu_grade_label2.AutoSize = True
        Me.subeme_chi_edu_grade_label2.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label2.Name = "subeme_chi_edu_grade_label2"
        Me.subeme_chi_edu_grade_label2.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label2.TabIndex = 0
        Me.subeme_chi_edu_grade_label2.Text = "年生"
        '
        'subeme_chi_edu_year_label2
        '
        Me.subeme_chi_edu_year_label2.AutoSize = True
        Me.subeme_chi_edu_year_label2.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label2.Name = "subeme_chi_edu_year_label2"
        Me.subeme_chi_edu_year_label2.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label2.TabIndex = 1
        Me.subeme_chi_edu_year_label2.Text = "学年"
        '
        'subeme_chi_edu_year_text2
        '
        Me.subeme_chi_edu_year_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text2.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text2.Name = "subeme_chi_edu_year_text2"
        Me.subeme_chi_edu_year_text2.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text2.TabIndex = 2
        '
        'subeme_chi_edu_status_label2
        '
        Me.subeme_chi_edu_status_label2.AutoSize = True
        Me.subeme_chi_edu_status_label2.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label2.Name = "subeme_chi_edu_status_label2"
        Me.subeme_chi_edu_status_label2.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label2.TabIndex = 3
        Me.subeme_chi_edu_status_label2.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo2
        '
        Me.subeme_chi_edu_status_combo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo2.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo2.Name = "subeme_chi_edu_status_combo2"
        Me.subeme_chi_edu_status_combo2.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo2.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label2
        '
        Me.subeme_chi_edu_fs_age_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label2.AutoSize = True
        Me.subeme_chi_edu_fs_age_label2.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label2.Name = "subeme_chi_edu_fs_age_label2"
        Me.subeme_chi_edu_fs_age_label2.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label2.TabIndex = 5
        '
        'subeme_chi_edu_age_label2
        '
        Me.subeme_chi_edu_age_label2.AutoSize = True
        Me.subeme_chi_edu_age_label2.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label2.Name = "subeme_chi_edu_age_label2"
        Me.subeme_chi_edu_age_label2.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label2.TabIndex = 6
        Me.subeme_chi_edu_age_label2.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label2
        '
        Me.subeme_chi_edu_fsno_label2.AutoSize = True
        Me.subeme_chi_edu_fsno_label2.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label2.Name = "subeme_chi_edu_fsno_label2"
        Me.subeme_chi_edu_fsno_label2.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label2.TabIndex = 7
        Me.subeme_chi_edu_fsno_label2.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text2
        '
        Me.subeme_chi_edu_fsno_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text2.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text2.Name = "subeme_chi_edu_fsno_text2"
        Me.subeme_chi_edu_fsno_text2.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text2.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel2
        '
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_kind_school_val2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_colleges_val_label2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_college_val_det_btn2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_college_val_label2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_high_val_det_btn2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_high_val_label2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_mid_val_label2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_ele_val_label2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_kind_val_label2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_school_val_label2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_ele_school_val2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_mid_school_val2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_high_school_val2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_college_school_val2)
        Me.subeme_chi_edu_school_val_panel2.Controls.Add(Me.subeme_chi_edu_school_test_val_btn2)
        Me.subeme_chi_edu_school_val_panel2.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel2.Name = "subeme_chi_edu_school_val_panel2"
        Me.subeme_chi_edu_school_val_panel2.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel2.TabIndex = 9
        '
        'subeme_chi_edu_kind_school_val2
        '
        Me.subeme_chi_edu_kind_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val2.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val2.Name = "subeme_chi_edu_kind_school_val2"
        Me.subeme_chi_edu_kind_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val2.TabIndex = 0
        '
        'subeme_chi_edu_colleges_val_label2
        '
        Me.subeme_chi_edu_colleges_val_label2.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label2.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label2.Name = "subeme_chi_edu_colleges_val_label2"
        Me.subeme_chi_edu_colleges_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label2.TabIndex = 1
        Me.subeme_chi_edu_colleges_val_label2.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn2
        '
        Me.subeme_chi_edu_college_val_det_btn2.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn2.Name = "subeme_chi_edu_college_val_det_btn2"
        Me.subeme_chi_edu_college_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn2.TabIndex = 2
        Me.subeme_chi_edu_college_val_det_btn2.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label2
        '
        Me.subeme_chi_edu_college_val_label2.AutoSize = True
        Me.subeme_chi_edu_college_val_label2.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label2.Name = "subeme_chi_edu_college_val_label2"
        Me.subeme_chi_edu_college_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label2.TabIndex = 3
        Me.subeme_chi_edu_college_val_label2.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn2
        '
        Me.subeme_chi_edu_high_val_det_btn2.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn2.Name = "subeme_chi_edu_high_val_det_btn2"
        Me.subeme_chi_edu_high_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn2.TabIndex = 4
        Me.subeme_chi_edu_high_val_det_btn2.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label2
        '
        Me.subeme_chi_edu_high_val_label2.AutoSize = True
        Me.subeme_chi_edu_high_val_label2.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label2.Name = "subeme_chi_edu_high_val_label2"
        Me.subeme_chi_edu_high_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label2.TabIndex = 5
        Me.subeme_chi_edu_high_val_label2.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn2
        '
        Me.subeme_chi_edu_mid_val_det_btn2.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn2.Name = "subeme_chi_edu_mid_val_det_btn2"
        Me.subeme_chi_edu_mid_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn2.TabIndex = 6
        Me.subeme_chi_edu_mid_val_det_btn2.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label2
        '
        Me.subeme_chi_edu_mid_val_label2.AutoSize = True
        Me.subeme_chi_edu_mid_val_label2.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label2.Name = "subeme_chi_edu_mid_val_label2"
        Me.subeme_chi_edu_mid_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label2.TabIndex = 7
        Me.subeme_chi_edu_mid_val_label2.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn2
        '
        Me.subeme_chi_edu_ele_val_det_btn2.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn2.Name = "subeme_chi_edu_ele_val_det_btn2"
        Me.subeme_chi_edu_ele_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn2.TabIndex = 8
        Me.subeme_chi_edu_ele_val_det_btn2.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label2
        '
        Me.subeme_chi_edu_ele_val_label2.AutoSize = True
        Me.subeme_chi_edu_ele_val_label2.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label2.Name = "subeme_chi_edu_ele_val_label2"
        Me.subeme_chi_edu_ele_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label2.TabIndex = 9
        Me.subeme_chi_edu_ele_val_label2.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn2
        '
        Me.subeme_chi_edu_kind_val_det_btn2.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn2.Name = "subeme_chi_edu_kind_val_det_btn2"
        Me.subeme_chi_edu_kind_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn2.TabIndex = 10
        Me.subeme_chi_edu_kind_val_det_btn2.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn2.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label2
        '
        Me.subeme_chi_edu_kind_val_label2.AutoSize = True
        Me.subeme_chi_edu_kind_val_label2.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label2.Name = "subeme_chi_edu_kind_val_label2"
        Me.subeme_chi_edu_kind_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label2.TabIndex = 11
        Me.subeme_chi_edu_kind_val_label2.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label2
        '
        Me.subeme_chi_edu_school_val_label2.AutoSize = True
        Me.subeme_chi_edu_school_val_label2.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label2.Name = "subeme_chi_edu_school_val_label2"
        Me.subeme_chi_edu_school_val_label2.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label2.TabIndex = 12
        Me.subeme_chi_edu_school_val_label2.Text = "教育費"
        '
        'subeme_chi_edu_ele_school_val2
        '
        Me.subeme_chi_edu_ele_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val2.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val2.Name = "subeme_chi_edu_ele_school_val2"
        Me.subeme_chi_edu_ele_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val2.TabIndex = 13
        '
        'subeme_chi_edu_mid_school_val2
        '
        Me.subeme_chi_edu_mid_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val2.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val2.Name = "subeme_chi_edu_mid_school_val2"
        Me.subeme_chi_edu_mid_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val2.TabIndex = 14
        '
        'subeme_chi_edu_high_school_val2
        '
        Me.subeme_chi_edu_high_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val2.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val2.Name = "subeme_chi_edu_high_school_val2"
        Me.subeme_chi_edu_high_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val2.TabIndex = 15
        '
        'subeme_chi_edu_college_school_val2
        '
        Me.subeme_chi_edu_college_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val2.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val2.Name = "subeme_chi_edu_college_school_val2"
        Me.subeme_chi_edu_college_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val2.TabIndex = 16
        '
        'subeme_chi_edu_school_test_val_btn2
        '
        Me.subeme_chi_edu_school_test_val_btn2.Location = New System.Drawing.Point(620, 17)
        Me.subeme_chi_edu_school_test_val_btn2.Name = "subeme_chi_edu_school_test_val_btn2"
        Me.subeme_chi_edu_school_test_val_btn2.Size = New System.Drawing.Size(100, 23)
        Me.subeme_chi_edu_school_test_val_btn2.TabIndex = 17
        Me.subeme_chi_edu_school_test_val_btn2.Text = "教育費参考資料"
        Me.subeme_chi_edu_school_test_val_btn2.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_school_type_panel2
        '
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_area_mno2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_area_label2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_study_mno2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_colleges_label2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_college_mno2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_high_school_mno2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_mid_school_mno2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_ele_school_mno2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_kind_school_mno2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_school_type_label2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_college_label2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_high_school_label2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_mid_school_label2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_ele_school_label2)
        Me.subeme_chi_edu_school_type_panel2.Controls.Add(Me.subeme_chi_edu_kind_school_label2)
        Me.subeme_chi_edu_school_type_panel2.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel2.Name = "subeme_chi_edu_school_type_panel2"
        Me.subeme_chi_edu_school_type_panel2.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel2.TabIndex = 10
        '
        'subeme_chi_edu_area_mno2
        '
        Me.subeme_chi_edu_area_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_2BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno2.DataSource = Me.Areamst12BindingSource
        Me.subeme_chi_edu_area_mno2.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno2.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno2.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno2.Name = "subeme_chi_edu_area_mno2"
        Me.subeme_chi_edu_area_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno2.TabIndex = 0
        Me.subeme_chi_edu_area_mno2.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label2
        '
        Me.subeme_chi_edu_area_label2.AutoSize = True
        Me.subeme_chi_edu_area_label2.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label2.Name = "subeme_chi_edu_area_label2"
        Me.subeme_chi_edu_area_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label2.TabIndex = 1
        Me.subeme_chi_edu_area_label2.Text = "住まい"
        '
        'subeme_chi_edu_study_mno2
        '
        Me.subeme_chi_edu_study_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_2BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno2.DataSource = Me.Studymst12BindingSource
        Me.subeme_chi_edu_study_mno2.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno2.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno2.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno2.Name = "subeme_chi_edu_study_mno2"
        Me.subeme_chi_edu_study_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno2.TabIndex = 2
        Me.subeme_chi_edu_study_mno2.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label2
        '
        Me.subeme_chi_edu_colleges_label2.AutoSize = True
        Me.subeme_chi_edu_colleges_label2.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label2.Name = "subeme_chi_edu_colleges_label2"
        Me.subeme_chi_edu_colleges_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label2.TabIndex = 3
        Me.subeme_chi_edu_colleges_label2.Text = "学部"
        '
        'subeme_chi_edu_college_mno2
        '
        Me.subeme_chi_edu_college_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_2BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno2.DataSource = Me.Collengemst12BindingSource
        Me.subeme_chi_edu_college_mno2.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno2.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno2.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno2.Name = "subeme_chi_edu_college_mno2"
        Me.subeme_chi_edu_college_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno2.TabIndex = 4
        Me.subeme_chi_edu_college_mno2.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno2
        '
        Me.subeme_chi_edu_high_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_2BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno2.DataSource = Me.Schoolmstse1BindingSource
        Me.subeme_chi_edu_high_school_mno2.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno2.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno2.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno2.Name = "subeme_chi_edu_high_school_mno2"
        Me.subeme_chi_edu_high_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno2.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno2.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno2
        '
        Me.subeme_chi_edu_mid_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_2BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno2.DataSource = Me.Schoolmstse11BindingSource
        Me.subeme_chi_edu_mid_school_mno2.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno2.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno2.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno2.Name = "subeme_chi_edu_mid_school_mno2"
        Me.subeme_chi_edu_mid_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno2.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno2.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno2
        '
        Me.subeme_chi_edu_ele_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_2BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno2.DataSource = Me.Schoolmstse12BindingSource
        Me.subeme_chi_edu_ele_school_mno2.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno2.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno2.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno2.Name = "subeme_chi_edu_ele_school_mno2"
        Me.subeme_chi_edu_ele_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno2.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno2.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno2
        '
        Me.subeme_chi_edu_kind_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_2BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno2.DataSource = Me.Schoolmstse13BindingSource
        Me.subeme_chi_edu_kind_school_mno2.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno2.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno2.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno2.Name = "subeme_chi_edu_kind_school_mno2"
        Me.subeme_chi_edu_kind_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno2.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno2.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label2
        '
        Me.subeme_chi_edu_school_type_label2.AutoSize = True
        Me.subeme_chi_edu_school_type_label2.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label2.Name = "subeme_chi_edu_school_type_label2"
        Me.subeme_chi_edu_school_type_label2.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label2.TabIndex = 9
        Me.subeme_chi_edu_school_type_label2.Text = "学校種別"
        '
        'subeme_chi_edu_college_label2
        '
        Me.subeme_chi_edu_college_label2.AutoSize = True
        Me.subeme_chi_edu_college_label2.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label2.Name = "subeme_chi_edu_college_label2"
        Me.subeme_chi_edu_college_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label2.TabIndex = 10
        Me.subeme_chi_edu_college_label2.Text = "大学"
        '
        'subeme_chi_edu_high_school_label2
        '
        Me.subeme_chi_edu_high_school_label2.AutoSize = True
        Me.subeme_chi_edu_high_school_label2.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label2.Name = "subeme_chi_edu_high_school_label2"
        Me.subeme_chi_edu_high_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label2.TabIndex = 11
        Me.subeme_chi_edu_high_school_label2.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label2
        '
        Me.subeme_chi_edu_mid_school_label2.AutoSize = True
        Me.subeme_chi_edu_mid_school_label2.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label2.Name = "subeme_chi_edu_mid_school_label2"
        Me.subeme_chi_edu_mid_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label2.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label2.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label2
        '
        Me.subeme_chi_edu_ele_school_label2.AutoSize = True
        Me.subeme_chi_edu_ele_school_label2.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label2.Name = "subeme_chi_edu_ele_school_label2"
        Me.subeme_chi_edu_ele_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label2.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label2.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label2
        '
        Me.subeme_chi_edu_kind_school_label2.AutoSize = True
        Me.subeme_chi_edu_kind_school_label2.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label2.Name = "subeme_chi_edu_kind_school_label2"
        Me.subeme_chi_edu_kind_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label2.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label2.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel2
        '
        Me.subeme_chi_edu_all_val_panel2.Controls.Add(Me.subeme_chi_edu_all_vals_label2)
        Me.subeme_chi_edu_all_val_panel2.Controls.Add(Me.subeme_chi_edu_all_val_label2)
        Me.subeme_chi_edu_all_val_panel2.Controls.Add(Me.subeme_chi_edu_all_upval_label2)
        Me.subeme_chi_edu_all_val_panel2.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel2.Name = "subeme_chi_edu_all_val_panel2"
        Me.subeme_chi_edu_all_val_panel2.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel2.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label2
        '
        Me.subeme_chi_edu_all_vals_label2.AutoSize = True
        Me.subeme_chi_edu_all_vals_label2.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label2.Name = "subeme_chi_edu_all_vals_label2"
        Me.subeme_chi_edu_all_vals_label2.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label2.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label2.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label2
        '
        Me.subeme_chi_edu_all_val_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label2.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label2.Name = "subeme_chi_edu_all_val_label2"
        Me.subeme_chi_edu_all_val_label2.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label2.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label2
        '
        Me.subeme_chi_edu_all_upval_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_2BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label2.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label2.Name = "subeme_chi_edu_all_upval_label2"
        Me.subeme_chi_edu_all_upval_label2.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label2.TabIndex = 2
        '
        'subeme_chi_edu3
        '
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_grade_label3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_year_label3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_year_text3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_status_label3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_status_combo3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_fs_age_label3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_age_label3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_fsno_label3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_fsno_text3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_school_val_panel3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_school_type_panel3)
        Me.subeme_chi_edu3.Controls.Add(Me.subeme_chi_edu_all_val_panel3)
        Me.subeme_chi_edu3.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu3.Location = New System.Drawing.Point(6, 294)
        Me.subeme_chi_edu3.Name = "subeme_chi_edu3"
        Me.subeme_chi_edu3.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu3.TabIndex = 4
        '
        'subeme_chi_edu_grade_label3
        '
        Me.subeme_chi_edu_grade_label3.AutoSize = True
        Me.subeme_chi_edu_grade_label3.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label3.Name = "subeme_chi_edu_grade_label3"
        Me.subeme_chi_edu_grade_label3.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label3.TabIndex = 0
        Me.subeme_chi_edu_grade_label3.Text = "年生"
        '
        'subeme_chi_edu_year_label3
        '
        Me.subeme_chi_edu_year_label3.AutoSize = True
        Me.subeme_chi_edu_year_label3.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label3.Name = "subeme_chi_edu_year_label3"
        Me.subeme_chi_edu_year_label3.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label3.TabIndex = 1
        Me.subeme_chi_edu_year_label3.Text = "学年"
        '
        'subeme_chi_edu_year_text3
        '
        Me.subeme_chi_edu_year_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text3.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text3.Name = "subeme_chi_edu_year_text3"
        Me.subeme_chi_edu_year_text3.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text3.TabIndex = 2
        '
        'subeme_chi_edu_status_label3
        '
        Me.subeme_chi_edu_status_label3.AutoSize = True
        Me.subeme_chi_edu_status_label3.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label3.Name = "subeme_chi_edu_status_label3"
        Me.subeme_chi_edu_status_label3.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label3.TabIndex = 3
        Me.subeme_chi_edu_status_label3.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo3
        '
        Me.subeme_chi_edu_status_combo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo3.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo3.Name = "subeme_chi_edu_status_combo3"
        Me.subeme_chi_edu_status_combo3.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo3.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label3
        '
        Me.subeme_chi_edu_fs_age_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label3.AutoSize = True
        Me.subeme_chi_edu_fs_age_label3.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label3.Name = "subeme_chi_edu_fs_age_label3"
        Me.subeme_chi_edu_fs_age_label3.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label3.TabIndex = 5
        '
        'subeme_chi_edu_age_label3
        '
        Me.subeme_chi_edu_age_label3.AutoSize = True
        Me.subeme_chi_edu_age_label3.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label3.Name = "subeme_chi_edu_age_label3"
        Me.subeme_chi_edu_age_label3.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label3.TabIndex = 6
        Me.subeme_chi_edu_age_label3.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label3
        '
        Me.subeme_chi_edu_fsno_label3.AutoSize = True
        Me.subeme_chi_edu_fsno_label3.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label3.Name = "subeme_chi_edu_fsno_label3"
        Me.subeme_chi_edu_fsno_label3.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label3.TabIndex = 7
        Me.subeme_chi_edu_fsno_label3.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text3
        '
        Me.subeme_chi_edu_fsno_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text3.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text3.Name = "subeme_chi_edu_fsno_text3"
        Me.subeme_chi_edu_fsno_text3.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text3.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel3
        '
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_kind_school_val3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_colleges_val_label3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_college_val_det_btn3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_college_val_label3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_high_val_det_btn3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_high_val_label3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_mid_val_label3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_ele_val_label3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_kind_val_label3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_school_val_label3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_ele_school_val3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_mid_school_val3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_high_school_val3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_college_school_val3)
        Me.subeme_chi_edu_school_val_panel3.Controls.Add(Me.subeme_chi_edu_school_test_val_btn3)
        Me.subeme_chi_edu_school_val_panel3.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel3.Name = "subeme_chi_edu_school_val_panel3"
        Me.subeme_chi_edu_school_val_panel3.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel3.TabIndex = 9
        '
        'subeme_chi_edu_kind_school_val3
        '
        Me.subeme_chi_edu_kind_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val3.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val3.Name = "subeme_chi_edu_kind_school_val3"
        Me.subeme_chi_edu_kind_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val3.TabIndex = 0
        '
        'subeme_chi_edu_colleges_val_label3
        '
        Me.subeme_chi_edu_colleges_val_label3.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label3.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label3.Name = "subeme_chi_edu_colleges_val_label3"
        Me.subeme_chi_edu_colleges_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label3.TabIndex = 1
        Me.subeme_chi_edu_colleges_val_label3.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn3
        '
        Me.subeme_chi_edu_college_val_det_btn3.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn3.Name = "subeme_chi_edu_college_val_det_btn3"
        Me.subeme_chi_edu_college_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn3.TabIndex = 2
        Me.subeme_chi_edu_college_val_det_btn3.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label3
        '
        Me.subeme_chi_edu_college_val_label3.AutoSize = True
        Me.subeme_chi_edu_college_val_label3.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label3.Name = "subeme_chi_edu_college_val_label3"
        Me.subeme_chi_edu_college_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label3.TabIndex = 3
        Me.subeme_chi_edu_college_val_label3.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn3
        '
        Me.subeme_chi_edu_high_val_det_btn3.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn3.Name = "subeme_chi_edu_high_val_det_btn3"
        Me.subeme_chi_edu_high_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn3.TabIndex = 4
        Me.subeme_chi_edu_high_val_det_btn3.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label3
        '
        Me.subeme_chi_edu_high_val_label3.AutoSize = True
        Me.subeme_chi_edu_high_val_label3.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label3.Name = "subeme_chi_edu_high_val_label3"
        Me.subeme_chi_edu_high_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label3.TabIndex = 5
        Me.subeme_chi_edu_high_val_label3.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn3
        '
        Me.subeme_chi_edu_mid_val_det_btn3.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn3.Name = "subeme_chi_edu_mid_val_det_btn3"
        Me.subeme_chi_edu_mid_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn3.TabIndex = 6
        Me.subeme_chi_edu_mid_val_det_btn3.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label3
        '
        Me.subeme_chi_edu_mid_val_label3.AutoSize = True
        Me.subeme_chi_edu_mid_val_label3.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label3.Name = "subeme_chi_edu_mid_val_label3"
        Me.subeme_chi_edu_mid_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label3.TabIndex = 7
        Me.subeme_chi_edu_mid_val_label3.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn3
        '
        Me.subeme_chi_edu_ele_val_det_btn3.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn3.Name = "subeme_chi_edu_ele_val_det_btn3"
        Me.subeme_chi_edu_ele_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn3.TabIndex = 8
        Me.subeme_chi_edu_ele_val_det_btn3.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label3
        '
        Me.subeme_chi_edu_ele_val_label3.AutoSize = True
        Me.subeme_chi_edu_ele_val_label3.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label3.Name = "subeme_chi_edu_ele_val_label3"
        Me.subeme_chi_edu_ele_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label3.TabIndex = 9
        Me.subeme_chi_edu_ele_val_label3.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn3
        '
        Me.subeme_chi_edu_kind_val_det_btn3.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn3.Name = "subeme_chi_edu_kind_val_det_btn3"
        Me.subeme_chi_edu_kind_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn3.TabIndex = 10
        Me.subeme_chi_edu_kind_val_det_btn3.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn3.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label3
        '
        Me.subeme_chi_edu_kind_val_label3.AutoSize = True
        Me.subeme_chi_edu_kind_val_label3.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label3.Name = "subeme_chi_edu_kind_val_label3"
        Me.subeme_chi_edu_kind_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label3.TabIndex = 11
        Me.subeme_chi_edu_kind_val_label3.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label3
        '
        Me.subeme_chi_edu_school_val_label3.AutoSize = True
        Me.subeme_chi_edu_school_val_label3.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label3.Name = "subeme_chi_edu_school_val_label3"
        Me.subeme_chi_edu_school_val_label3.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label3.TabIndex = 12
        Me.subeme_chi_edu_school_val_label3.Text = "教育費"
        '
        'subeme_chi_edu_ele_school_val3
        '
        Me.subeme_chi_edu_ele_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val3.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val3.Name = "subeme_chi_edu_ele_school_val3"
        Me.subeme_chi_edu_ele_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val3.TabIndex = 13
        '
        'subeme_chi_edu_mid_school_val3
        '
        Me.subeme_chi_edu_mid_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val3.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val3.Name = "subeme_chi_edu_mid_school_val3"
        Me.subeme_chi_edu_mid_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val3.TabIndex = 14
        '
        'subeme_chi_edu_high_school_val3
        '
        Me.subeme_chi_edu_high_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val3.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val3.Name = "subeme_chi_edu_high_school_val3"
        Me.subeme_chi_edu_high_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val3.TabIndex = 15
        '
        'subeme_chi_edu_college_school_val3
        '
        Me.subeme_chi_edu_college_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val3.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val3.Name = "subeme_chi_edu_college_school_val3"
        Me.subeme_chi_edu_college_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val3.TabIndex = 16
        '
        'subeme_chi_edu_school_test_val_btn3
        '
        Me.subeme_chi_edu_school_test_val_btn3.Location = New System.Drawing.Point(620, 17)
        Me.subeme_chi_edu_school_test_val_btn3.Name = "subeme_chi_edu_school_test_val_btn3"
        Me.subeme_chi_edu_school_test_val_btn3.Size = New System.Drawing.Size(100, 23)
        Me.subeme_chi_edu_school_test_val_btn3.TabIndex = 17
        Me.subeme_chi_edu_school_test_val_btn3.Text = "教育費参考資料"
        Me.subeme_chi_edu_school_test_val_btn3.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_school_type_panel3
        '
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_area_mno3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_area_label3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_study_mno3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_colleges_label3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_college_mno3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_high_school_mno3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_mid_school_mno3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_ele_school_mno3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_kind_school_mno3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_school_type_label3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_college_label3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_high_school_label3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_mid_school_label3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_ele_school_label3)
        Me.subeme_chi_edu_school_type_panel3.Controls.Add(Me.subeme_chi_edu_kind_school_label3)
        Me.subeme_chi_edu_school_type_panel3.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel3.Name = "subeme_chi_edu_school_type_panel3"
        Me.subeme_chi_edu_school_type_panel3.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel3.TabIndex = 10
        '
        'subeme_chi_edu_area_mno3
        '
        Me.subeme_chi_edu_area_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_3BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno3.DataSource = Me.Areamst22BindingSource
        Me.subeme_chi_edu_area_mno3.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno3.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno3.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno3.Name = "subeme_chi_edu_area_mno3"
        Me.subeme_chi_edu_area_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno3.TabIndex = 0
        Me.subeme_chi_edu_area_mno3.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label3
        '
        Me.subeme_chi_edu_area_label3.AutoSize = True
        Me.subeme_chi_edu_area_label3.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label3.Name = "subeme_chi_edu_area_label3"
        Me.subeme_chi_edu_area_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label3.TabIndex = 1
        Me.subeme_chi_edu_area_label3.Text = "住まい"
        '
        'subeme_chi_edu_study_mno3
        '
        Me.subeme_chi_edu_study_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_3BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno3.DataSource = Me.Studymst22BindingSource
        Me.subeme_chi_edu_study_mno3.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno3.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno3.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno3.Name = "subeme_chi_edu_study_mno3"
        Me.subeme_chi_edu_study_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno3.TabIndex = 2
        Me.subeme_chi_edu_study_mno3.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label3
        '
        Me.subeme_chi_edu_colleges_label3.AutoSize = True
        Me.subeme_chi_edu_colleges_label3.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label3.Name = "subeme_chi_edu_colleges_label3"
        Me.subeme_chi_edu_colleges_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label3.TabIndex = 3
        Me.subeme_chi_edu_colleges_label3.Text = "学部"
        '
        'subeme_chi_edu_college_mno3
        '
        Me.subeme_chi_edu_college_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_3BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno3.DataSource = Me.Collengemst22BindingSource
        Me.subeme_chi_edu_college_mno3.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno3.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno3.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno3.Name = "subeme_chi_edu_college_mno3"
        Me.subeme_chi_edu_college_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno3.TabIndex = 4
        Me.subeme_chi_edu_college_mno3.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno3
        '
        Me.subeme_chi_edu_high_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_3BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno3.DataSource = Me.Schoolmstse2BindingSource
        Me.subeme_chi_edu_high_school_mno3.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno3.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno3.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno3.Name = "subeme_chi_edu_high_school_mno3"
        Me.subeme_chi_edu_high_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno3.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno3.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno3
        '
        Me.subeme_chi_edu_mid_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_3BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno3.DataSource = Me.Schoolmstse21BindingSource
        Me.subeme_chi_edu_mid_school_mno3.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno3.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno3.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno3.Name = "subeme_chi_edu_mid_school_mno3"
        Me.subeme_chi_edu_mid_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno3.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno3.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno3
        '
        Me.subeme_chi_edu_ele_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_3BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno3.DataSource = Me.Schoolmstse22BindingSource
        Me.subeme_chi_edu_ele_school_mno3.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno3.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno3.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno3.Name = "subeme_chi_edu_ele_school_mno3"
        Me.subeme_chi_edu_ele_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno3.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno3.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno3
        '
        Me.subeme_chi_edu_kind_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_3BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno3.DataSource = Me.Schoolmstse23BindingSource
        Me.subeme_chi_edu_kind_school_mno3.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno3.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno3.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno3.Name = "subeme_chi_edu_kind_school_mno3"
        Me.subeme_chi_edu_kind_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno3.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno3.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label3
        '
        Me.subeme_chi_edu_school_type_label3.AutoSize = True
        Me.subeme_chi_edu_school_type_label3.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label3.Name = "subeme_chi_edu_school_type_label3"
        Me.subeme_chi_edu_school_type_label3.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label3.TabIndex = 9
        Me.subeme_chi_edu_school_type_label3.Text = "学校種別"
        '
        'subeme_chi_edu_college_label3
        '
        Me.subeme_chi_edu_college_label3.AutoSize = True
        Me.subeme_chi_edu_college_label3.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label3.Name = "subeme_chi_edu_college_label3"
        Me.subeme_chi_edu_college_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label3.TabIndex = 10
        Me.subeme_chi_edu_college_label3.Text = "大学"
        '
        'subeme_chi_edu_high_school_label3
        '
        Me.subeme_chi_edu_high_school_label3.AutoSize = True
        Me.subeme_chi_edu_high_school_label3.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label3.Name = "subeme_chi_edu_high_school_label3"
        Me.subeme_chi_edu_high_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label3.TabIndex = 11
        Me.subeme_chi_edu_high_school_label3.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label3
        '
        Me.subeme_chi_edu_mid_school_label3.AutoSize = True
        Me.subeme_chi_edu_mid_school_label3.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label3.Name = "subeme_chi_edu_mid_school_label3"
        Me.subeme_chi_edu_mid_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label3.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label3.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label3
        '
        Me.subeme_chi_edu_ele_school_label3.AutoSize = True
        Me.subeme_chi_edu_ele_school_label3.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label3.Name = "subeme_chi_edu_ele_school_label3"
        Me.subeme_chi_edu_ele_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label3.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label3.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label3
        '
        Me.subeme_chi_edu_kind_school_label3.AutoSize = True
        Me.subeme_chi_edu_kind_school_label3.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label3.Name = "subeme_chi_edu_kind_school_label3"
        Me.subeme_chi_edu_kind_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label3.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label3.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel3
        '
        Me.subeme_chi_edu_all_val_panel3.Controls.Add(Me.subeme_chi_edu_all_vals_label3)
        Me.subeme_chi_edu_all_val_panel3.Controls.Add(Me.subeme_chi_edu_all_val_label3)
        Me.subeme_chi_edu_all_val_panel3.Controls.Add(Me.subeme_chi_edu_all_upval_label3)
        Me.subeme_chi_edu_all_val_panel3.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel3.Name = "subeme_chi_edu_all_val_panel3"
        Me.subeme_chi_edu_all_val_panel3.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel3.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label3
        '
        Me.subeme_chi_edu_all_vals_label3.AutoSize = True
        Me.subeme_chi_edu_all_vals_label3.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label3.Name = "subeme_chi_edu_all_vals_label3"
        Me.subeme_chi_edu_all_vals_label3.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label3.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label3.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label3
        '
        Me.subeme_chi_edu_all_val_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label3.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label3.Name = "subeme_chi_edu_all_val_label3"
        Me.subeme_chi_edu_all_val_label3.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label3.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label3
        '
        Me.subeme_chi_edu_all_upval_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_3BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label3.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label3.Name = "subeme_chi_edu_all_upval_label3"
        Me.subeme_chi_edu_all_upval_label3.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label3.TabIndex = 2
        '
        'subeme_chi_edu4
        '
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_grade_label4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_year_label4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_year_text4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_status_label4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_status_combo4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_fs_age_label4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_age_label4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_fsno_label4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_fsno_text4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_school_val_panel4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_school_type_panel4)
        Me.subeme_chi_edu4.Controls.Add(Me.subeme_chi_edu_all_val_panel4)
        Me.subeme_chi_edu4.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu4.Location = New System.Drawing.Point(6, 422)
        Me.subeme_chi_edu4.Name = "subeme_chi_edu4"
        Me.subeme_chi_edu4.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu4.TabIndex = 5
        '
        'subeme_chi_edu_grade_label4
        '
        Me.subeme_chi_edu_grade_label4.AutoSize = True
        Me.subeme_chi_edu_grade_label4.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label4.Name = "subeme_chi_edu_grade_label4"
        Me.subeme_chi_edu_grade_label4.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label4.TabIndex = 0
        Me.subeme_chi_edu_grade_label4.Text = "年生"
        '
        'subeme_chi_edu_year_label4
        '
        Me.subeme_chi_edu_year_label4.AutoSize = True
        Me.subeme_chi_edu_year_label4.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label4.Name = "subeme_chi_edu_year_label4"
        Me.subeme_chi_edu_year_label4.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label4.TabIndex = 1
        Me.subeme_chi_edu_year_label4.Text = "学年"
        '
        'subeme_chi_edu_year_text4
        '
        Me.subeme_chi_edu_year_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text4.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text4.Name = "subeme_chi_edu_year_text4"
        Me.subeme_chi_edu_year_text4.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text4.TabIndex = 2
        '
        'subeme_chi_edu_status_label4
        '
        Me.subeme_chi_edu_status_label4.AutoSize = True
        Me.subeme_chi_edu_status_label4.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label4.Name = "subeme_chi_edu_status_label4"
        Me.subeme_chi_edu_status_label4.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label4.TabIndex = 3
        Me.subeme_chi_edu_status_label4.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo4
        '
        Me.subeme_chi_edu_status_combo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo4.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo4.Name = "subeme_chi_edu_status_combo4"
        Me.subeme_chi_edu_status_combo4.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo4.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label4
        '
        Me.subeme_chi_edu_fs_age_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label4.AutoSize = True
        Me.subeme_chi_edu_fs_age_label4.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label4.Name = "subeme_chi_edu_fs_age_label4"
        Me.subeme_chi_edu_fs_age_label4.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label4.TabIndex = 5
        '
        'subeme_chi_edu_age_label4
        '
        Me.subeme_chi_edu_age_label4.AutoSize = True
        Me.subeme_chi_edu_age_label4.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label4.Name = "subeme_chi_edu_age_label4"
        Me.subeme_chi_edu_age_label4.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label4.TabIndex = 6
        Me.subeme_chi_edu_age_label4.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label4
        '
        Me.subeme_chi_edu_fsno_label4.AutoSize = True
        Me.subeme_chi_edu_fsno_label4.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label4.Name = "subeme_chi_edu_fsno_label4"
        Me.subeme_chi_edu_fsno_label4.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label4.TabIndex = 7
        Me.subeme_chi_edu_fsno_label4.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text4
        '
        Me.subeme_chi_edu_fsno_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text4.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text4.Name = "subeme_chi_edu_fsno_text4"
        Me.subeme_chi_edu_fsno_text4.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text4.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel4
        '
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_kind_school_val4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_colleges_val_label4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_college_val_det_btn4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_college_val_label4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_high_val_det_btn4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_high_val_label4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_mid_val_label4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_ele_val_label4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_kind_val_label4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_school_val_label4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_ele_school_val4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_mid_school_val4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_high_school_val4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_college_school_val4)
        Me.subeme_chi_edu_school_val_panel4.Controls.Add(Me.subeme_chi_edu_school_test_val_btn4)
        Me.subeme_chi_edu_school_val_panel4.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel4.Name = "subeme_chi_edu_school_val_panel4"
        Me.subeme_chi_edu_school_val_panel4.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel4.TabIndex = 9
        '
        'subeme_chi_edu_kind_school_val4
        '
        Me.subeme_chi_edu_kind_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val4.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val4.Name = "subeme_chi_edu_kind_school_val4"
        Me.subeme_chi_edu_kind_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val4.TabIndex = 0
        '
        'subeme_chi_edu_colleges_val_label4
        '
        Me.subeme_chi_edu_colleges_val_label4.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label4.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label4.Name = "subeme_chi_edu_colleges_val_label4"
        Me.subeme_chi_edu_colleges_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label4.TabIndex = 1
        Me.subeme_chi_edu_colleges_val_label4.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn4
        '
        Me.subeme_chi_edu_college_val_det_btn4.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn4.Name = "subeme_chi_edu_college_val_det_btn4"
        Me.subeme_chi_edu_college_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn4.TabIndex = 2
        Me.subeme_chi_edu_college_val_det_btn4.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label4
        '
        Me.subeme_chi_edu_college_val_label4.AutoSize = True
        Me.subeme_chi_edu_college_val_label4.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label4.Name = "subeme_chi_edu_college_val_label4"
        Me.subeme_chi_edu_college_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label4.TabIndex = 3
        Me.subeme_chi_edu_college_val_label4.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn4
        '
        Me.subeme_chi_edu_high_val_det_btn4.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn4.Name = "subeme_chi_edu_high_val_det_btn4"
        Me.subeme_chi_edu_high_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn4.TabIndex = 4
        Me.subeme_chi_edu_high_val_det_btn4.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label4
        '
        Me.subeme_chi_edu_high_val_label4.AutoSize = True
        Me.subeme_chi_edu_high_val_label4.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label4.Name = "subeme_chi_edu_high_val_label4"
        Me.subeme_chi_edu_high_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label4.TabIndex = 5
        Me.subeme_chi_edu_high_val_label4.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn4
        '
        Me.subeme_chi_edu_mid_val_det_btn4.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn4.Name = "subeme_chi_edu_mid_val_det_btn4"
        Me.subeme_chi_edu_mid_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn4.TabIndex = 6
        Me.subeme_chi_edu_mid_val_det_btn4.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label4
        '
        Me.subeme_chi_edu_mid_val_label4.AutoSize = True
        Me.subeme_chi_edu_mid_val_label4.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label4.Name = "subeme_chi_edu_mid_val_label4"
        Me.subeme_chi_edu_mid_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label4.TabIndex = 7
        Me.subeme_chi_edu_mid_val_label4.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn4
        '
        Me.subeme_chi_edu_ele_val_det_btn4.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn4.Name = "subeme_chi_edu_ele_val_det_btn4"
        Me.subeme_chi_edu_ele_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn4.TabIndex = 8
        Me.subeme_chi_edu_ele_val_det_btn4.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label4
        '
        Me.subeme_chi_edu_ele_val_label4.AutoSize = True
        Me.subeme_chi_edu_ele_val_label4.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label4.Name = "subeme_chi_edu_ele_val_label4"
        Me.subeme_chi_edu_ele_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label4.TabIndex = 9
        Me.subeme_chi_edu_ele_val_label4.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn4
        '
        Me.subeme_chi_edu_kind_val_det_btn4.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn4.Name = "subeme_chi_edu_kind_val_det_btn4"
        Me.subeme_chi_edu_kind_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn4.TabIndex = 10
        Me.subeme_chi_edu_kind_val_det_btn4.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn4.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label4
        '
        Me.subeme_chi_edu_kind_val_label4.AutoSize = True
        Me.subeme_chi_edu_kind_val_label4.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label4.Name = "subeme_chi_edu_kind_val_label4"
        Me.subeme_chi_edu_kind_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label4.TabIndex = 11
        Me.subeme_chi_edu_kind_val_label4.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label4
        '
        Me.subeme_chi_edu_school_val_label4.AutoSize = True
        Me.subeme_chi_edu_school_val_label4.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label4.Name = "subeme_chi_edu_school_val_label4"
        Me.subeme_chi_edu_school_val_label4.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label4.TabIndex = 12
        Me.subeme_chi_edu_school_val_label4.Text = "教育費"
        '
        'subeme_chi_edu_ele_school_val4
        '
        Me.subeme_chi_edu_ele_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val4.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val4.Name = "subeme_chi_edu_ele_school_val4"
        Me.subeme_chi_edu_ele_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val4.TabIndex = 13
        '
        'subeme_chi_edu_mid_school_val4
        '
        Me.subeme_chi_edu_mid_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val4.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val4.Name = "subeme_chi_edu_mid_school_val4"
        Me.subeme_chi_edu_mid_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val4.TabIndex = 14
        '
        'subeme_chi_edu_high_school_val4
        '
        Me.subeme_chi_edu_high_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val4.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val4.Name = "subeme_chi_edu_high_school_val4"
        Me.subeme_chi_edu_high_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val4.TabIndex = 15
        '
        'subeme_chi_edu_college_school_val4
        '
        Me.subeme_chi_edu_college_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val4.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val4.Name = "subeme_chi_edu_college_school_val4"
        Me.subeme_chi_edu_college_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val4.TabIndex = 16
        '
        'subeme_chi_edu_school_test_val_btn4
        '
        Me.subeme_chi_edu_school_test_val_btn4.Location = New System.Drawing.Point(620, 17)
        Me.subeme_chi_edu_school_test_val_btn4.Name = "subeme_chi_edu_school_test_val_btn4"
        Me.subeme_chi_edu_school_test_val_btn4.Size = New System.Drawing.Size(100, 23)
        Me.subeme_chi_edu_school_test_val_btn4.TabIndex = 17
        Me.subeme_chi_edu_school_test_val_btn4.Text = "教育費参考資料"
        Me.subeme_chi_edu_school_test_val_btn4.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_school_type_panel4
        '
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_area_mno4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_area_label4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_study_mno4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_colleges_label4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_college_mno4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_high_school_mno4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_mid_school_mno4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_ele_school_mno4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_kind_school_mno4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_school_type_label4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_college_label4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_high_school_label4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_mid_school_label4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_ele_school_label4)
        Me.subeme_chi_edu_school_type_panel4.Controls.Add(Me.subeme_chi_edu_kind_school_label4)
        Me.subeme_chi_edu_school_type_panel4.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel4.Name = "subeme_chi_edu_school_type_panel4"
        Me.subeme_chi_edu_school_type_panel4.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel4.TabIndex = 10
        '
        'subeme_chi_edu_area_mno4
        '
        Me.subeme_chi_edu_area_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_4BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno4.DataSource = Me.Areamst32BindingSource
        Me.subeme_chi_edu_area_mno4.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno4.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno4.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno4.Name = "subeme_chi_edu_area_mno4"
        Me.subeme_chi_edu_area_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno4.TabIndex = 0
        Me.subeme_chi_edu_area_mno4.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label4
        '
        Me.subeme_chi_edu_area_label4.AutoSize = True
        Me.subeme_chi_edu_area_label4.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label4.Name = "subeme_chi_edu_area_label4"
        Me.subeme_chi_edu_area_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label4.TabIndex = 1
        Me.subeme_chi_edu_area_label4.Text = "住まい"
        '
        'subeme_chi_edu_study_mno4
        '
        Me.subeme_chi_edu_study_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_4BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno4.DataSource = Me.Studymst32BindingSource
        Me.subeme_chi_edu_study_mno4.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno4.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno4.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno4.Name = "subeme_chi_edu_study_mno4"
        Me.subeme_chi_edu_study_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno4.TabIndex = 2
        Me.subeme_chi_edu_study_mno4.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label4
        '
        Me.subeme_chi_edu_colleges_label4.AutoSize = True
        Me.subeme_chi_edu_colleges_label4.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label4.Name = "subeme_chi_edu_colleges_label4"
        Me.subeme_chi_edu_colleges_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label4.TabIndex = 3
        Me.subeme_chi_edu_colleges_label4.Text = "学部"
        '
        'subeme_chi_edu_college_mno4
        '
        Me.subeme_chi_edu_college_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_4BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno4.DataSource = Me.Collengemst32BindingSource
        Me.subeme_chi_edu_college_mno4.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno4.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno4.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno4.Name = "subeme_chi_edu_college_mno4"
        Me.subeme_chi_edu_college_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno4.TabIndex = 4
        Me.subeme_chi_edu_college_mno4.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno4
        '
        Me.subeme_chi_edu_high_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_4BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno4.DataSource = Me.Schoolmstse3BindingSource
        Me.subeme_chi_edu_high_school_mno4.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno4.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno4.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno4.Name = "subeme_chi_edu_high_school_mno4"
        Me.subeme_chi_edu_high_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno4.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno4.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno4
        '
        Me.subeme_chi_edu_mid_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_4BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno4.DataSource = Me.Schoolmstse31BindingSource
        Me.subeme_chi_edu_mid_school_mno4.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno4.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno4.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno4.Name = "subeme_chi_edu_mid_school_mno4"
        Me.subeme_chi_edu_mid_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno4.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno4.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno4
        '
        Me.subeme_chi_edu_ele_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_4BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno4.DataSource = Me.Schoolmstse32BindingSource
        Me.subeme_chi_edu_ele_school_mno4.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno4.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno4.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno4.Name = "subeme_chi_edu_ele_school_mno4"
        Me.subeme_chi_edu_ele_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno4.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno4.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno4
        '
        Me.subeme_chi_edu_kind_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_4BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno4.DataSource = Me.Schoolmstse33BindingSource
        Me.subeme_chi_edu_kind_school_mno4.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno4.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno4.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno4.Name = "subeme_chi_edu_kind_school_mno4"
        Me.subeme_chi_edu_kind_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno4.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno4.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label4
        '
        Me.subeme_chi_edu_school_type_label4.AutoSize = True
        Me.subeme_chi_edu_school_type_label4.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label4.Name = "subeme_chi_edu_school_type_label4"
        Me.subeme_chi_edu_school_type_label4.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label4.TabIndex = 9
        Me.subeme_chi_edu_school_type_label4.Text = "学校種別"
        '
        'subeme_chi_edu_college_label4
        '
        Me.subeme_chi_edu_college_label4.AutoSize = True
        Me.subeme_chi_edu_college_label4.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label4.Name = "subeme_chi_edu_college_label4"
        Me.subeme_chi_edu_college_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label4.TabIndex = 10
        Me.subeme_chi_edu_college_label4.Text = "大学"
        '
        'subeme_chi_edu_high_school_label4
        '
        Me.subeme_chi_edu_high_school_label4.AutoSize = True
        Me.subeme_chi_edu_high_school_label4.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label4.Name = "subeme_chi_edu_high_school_label4"
        Me.subeme_chi_edu_high_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label4.TabIndex = 11
        Me.subeme_chi_edu_high_school_label4.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label4
        '
        Me.subeme_chi_edu_mid_school_label4.AutoSize = True
        Me.subeme_chi_edu_mid_school_label4.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label4.Name = "subeme_chi_edu_mid_school_label4"
        Me.subeme_chi_edu_mid_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label4.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label4.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label4
        '
        Me.subeme_chi_edu_ele_school_label4.AutoSize = True
        Me.subeme_chi_edu_ele_school_label4.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label4.Name = "subeme_chi_edu_ele_school_label4"
        Me.subeme_chi_edu_ele_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label4.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label4.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label4
        '
        Me.subeme_chi_edu_kind_school_label4.AutoSize = True
        Me.subeme_chi_edu_kind_school_label4.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label4.Name = "subeme_chi_edu_kind_school_label4"
        Me.subeme_chi_edu_kind_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label4.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label4.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel4
        '
        Me.subeme_chi_edu_all_val_panel4.Controls.Add(Me.subeme_chi_edu_all_vals_label4)
        Me.subeme_chi_edu_all_val_panel4.Controls.Add(Me.subeme_chi_edu_all_val_label4)
        Me.subeme_chi_edu_all_val_panel4.Controls.Add(Me.subeme_chi_edu_all_upval_label4)
        Me.subeme_chi_edu_all_val_panel4.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel4.Name = "subeme_chi_edu_all_val_panel4"
        Me.subeme_chi_edu_all_val_panel4.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel4.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label4
        '
        Me.subeme_chi_edu_all_vals_label4.AutoSize = True
        Me.subeme_chi_edu_all_vals_label4.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label4.Name = "subeme_chi_edu_all_vals_label4"
        Me.subeme_chi_edu_all_vals_label4.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label4.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label4.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label4
        '
        Me.subeme_chi_edu_all_val_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label4.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label4.Name = "subeme_chi_edu_all_val_label4"
        Me.subeme_chi_edu_all_val_label4.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label4.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label4
        '
        Me.subeme_chi_edu_all_upval_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_4BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label4.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label4.Name = "subeme_chi_edu_all_upval_label4"
        Me.subeme_chi_edu_all_upval_label4.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label4.TabIndex = 2
        '
        'subeme_chi_edu5
        '
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_grade_label5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_year_label5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_year_text5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_status_label5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_status_combo5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_fs_age_label5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_age_label5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_fsno_label5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_fsno_text5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_school_val_panel5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_school_type_panel5)
        Me.subeme_chi_edu5.Controls.Add(Me.subeme_chi_edu_all_val_panel5)
        Me.subeme_chi_edu5.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu5.Location = New System.Drawing.Point(6, 550)
        Me.subeme_chi_edu5.Name = "subeme_chi_edu5"
        Me.subeme_chi_edu5.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu5.TabIndex = 6
        '
        'subeme_chi_edu_grade_label5
        '
        Me.subeme_chi_edu_grade_label5.AutoSize = True
        Me.subeme_chi_edu_grade_label5.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label5.Name = "subeme_chi_edu_grade_label5"
        Me.subeme_chi_edu_grade_label5.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label5.TabIndex = 0
        Me.subeme_chi_edu_grade_label5.Text = "年生"
        '
        'subeme_chi_edu_year_label5
        '
        Me.subeme_chi_edu_year_label5.AutoSize = True
        Me.subeme_chi_edu_year_label5.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label5.Name = "subeme_chi_edu_year_label5"
        Me.subeme_chi_edu_year_label5.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label5.TabIndex = 1
        Me.subeme_chi_edu_year_label5.Text = "学年"
        '
        'subeme_chi_edu_year_text5
        '
        Me.subeme_chi_edu_year_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text5.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text5.Name = "subeme_chi_edu_year_text5"
        Me.subeme_chi_edu_year_text5.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text5.TabIndex = 2
        '
        'subeme_chi_edu_status_label5
        '
        Me.subeme_chi_edu_status_label5.AutoSize = True
        Me.subeme_chi_edu_status_label5.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label5.Name = "subeme_chi_edu_status_label5"
        Me.subeme_chi_edu_status_label5.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label5.TabIndex = 3
        Me.subeme_chi_edu_status_label5.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo5
        '
        Me.subeme_chi_edu_status_combo5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo5.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo5.Name = "subeme_chi_edu_status_combo5"
        Me.subeme_chi_edu_status_combo5.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo5.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label5
        '
        Me.subeme_chi_edu_fs_age_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label5.AutoSize = True
        Me.subeme_chi_edu_fs_age_label5.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label5.Name = "subeme_chi_edu_fs_age_label5"
        Me.subeme_chi_edu_fs_age_label5.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label5.TabIndex = 5
        '
        'subeme_chi_edu_age_label5
        '
        Me.subeme_chi_edu_age_label5.AutoSize = True
        Me.subeme_chi_edu_age_label5.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label5.Name = "subeme_chi_edu_age_label5"
        Me.subeme_chi_edu_age_label5.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label5.TabIndex = 6
        Me.subeme_chi_edu_age_label5.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label5
        '
        Me.subeme_chi_edu_fsno_label5.AutoSize = True
        Me.subeme_chi_edu_fsno_label5.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label5.Name = "subeme_chi_edu_fsno_label5"
        Me.subeme_chi_edu_fsno_label5.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label5.TabIndex = 7
        Me.subeme_chi_edu_fsno_label5.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text5
        '
        Me.subeme_chi_edu_fsno_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text5.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text5.Name = "subeme_chi_edu_fsno_text5"
        Me.subeme_chi_edu_fsno_text5.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text5.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel5
        '
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_kind_school_val5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_colleges_val_label5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_college_val_det_btn5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_college_val_label5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_high_val_det_btn5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_high_val_label5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_mid_val_label5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_ele_val_label5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_kind_val_label5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_school_val_label5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_ele_school_val5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_mid_school_val5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_high_school_val5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_college_school_val5)
        Me.subeme_chi_edu_school_val_panel5.Controls.Add(Me.subeme_chi_edu_school_test_val_btn5)
        Me.subeme_chi_edu_school_val_panel5.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel5.Name = "subeme_chi_edu_school_val_panel5"
        Me.subeme_chi_edu_school_val_panel5.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel5.TabIndex = 9
        '
        'subeme_chi_edu_kind_school_val5
        '
        Me.subeme_chi_edu_kind_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val5.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val5.Name = "subeme_chi_edu_kind_school_val5"
        Me.subeme_chi_edu_kind_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val5.TabIndex = 0
        '
        'subeme_chi_edu_colleges_val_label5
        '
        Me.subeme_chi_edu_colleges_val_label5.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label5.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label5.Name = "subeme_chi_edu_colleges_val_label5"
        Me.subeme_chi_edu_colleges_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label5.TabIndex = 1
        Me.subeme_chi_edu_colleges_val_label5.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn5
        '
        Me.subeme_chi_edu_college_val_det_btn5.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn5.Name = "subeme_chi_edu_college_val_det_btn5"
        Me.subeme_chi_edu_college_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn5.TabIndex = 2
        Me.subeme_chi_edu_college_val_det_btn5.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label5
        '
        Me.subeme_chi_edu_college_val_label5.AutoSize = True
        Me.subeme_chi_edu_college_val_label5.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label5.Name = "subeme_chi_edu_college_val_label5"
        Me.subeme_chi_edu_college_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label5.TabIndex = 3
        Me.subeme_chi_edu_college_val_label5.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn5
        '
        Me.subeme_chi_edu_high_val_det_btn5.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn5.Name = "subeme_chi_edu_high_val_det_btn5"
        Me.subeme_chi_edu_high_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn5.TabIndex = 4
        Me.subeme_chi_edu_high_val_det_btn5.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label5
        '
        Me.subeme_chi_edu_high_val_label5.AutoSize = True
        Me.subeme_chi_edu_high_val_label5.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label5.Name = "subeme_chi_edu_high_val_label5"
        Me.subeme_chi_edu_high_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label5.TabIndex = 5
        Me.subeme_chi_edu_high_val_label5.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn5
        '
        Me.subeme_chi_edu_mid_val_det_btn5.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn5.Name = "subeme_chi_edu_mid_val_det_btn5"
        Me.subeme_chi_edu_mid_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn5.TabIndex = 6
        Me.subeme_chi_edu_mid_val_det_btn5.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label5
        '
        Me.subeme_chi_edu_mid_val_label5.AutoSize = True
        Me.subeme_chi_edu_mid_val_label5.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label5.Name = "subeme_chi_edu_mid_val_label5"
        Me.subeme_chi_edu_mid_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label5.TabIndex = 7
        Me.subeme_chi_edu_mid_val_label5.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn5
        '
        Me.subeme_chi_edu_ele_val_det_btn5.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn5.Name = "subeme_chi_edu_ele_val_det_btn5"
        Me.subeme_chi_edu_ele_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn5.TabIndex = 8
        Me.subeme_chi_edu_ele_val_det_btn5.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label5
        '
        Me.subeme_chi_edu_ele_val_label5.AutoSize = True
        Me.subeme_chi_edu_ele_val_label5.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label5.Name = "subeme_chi_edu_ele_val_label5"
        Me.subeme_chi_edu_ele_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label5.TabIndex = 9
        Me.subeme_chi_edu_ele_val_label5.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn5
        '
        Me.subeme_chi_edu_kind_val_det_btn5.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn5.Name = "subeme_chi_edu_kind_val_det_btn5"
        Me.subeme_chi_edu_kind_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn5.TabIndex = 10
        Me.subeme_chi_edu_kind_val_det_btn5.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn5.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label5
        '
        Me.subeme_chi_edu_kind_val_label5.AutoSize = True
        Me.subeme_chi_edu_kind_val_label5.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label5.Name = "subeme_chi_edu_kind_val_label5"
        Me.subeme_chi_edu_kind_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label5.TabIndex = 11
        Me.subeme_chi_edu_kind_val_label5.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label5
        '
        Me.subeme_chi_edu_school_val_label5.AutoSize = True
        Me.subeme_chi_edu_school_val_label5.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label5.Name = "subeme_chi_edu_school_val_label5"
        Me.subeme_chi_edu_school_val_label5.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label5.TabIndex = 12
        Me.subeme_chi_edu_school_val_label5.Text = "教育費"
        '
        'subeme_chi_edu_ele_school_val5
        '
        Me.subeme_chi_edu_ele_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val5.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val5.Name = "subeme_chi_edu_ele_school_val5"
        Me.subeme_chi_edu_ele_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val5.TabIndex = 13
        '
        'subeme_chi_edu_mid_school_val5
        '
        Me.subeme_chi_edu_mid_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val5.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val5.Name = "subeme_chi_edu_mid_school_val5"
        Me.subeme_chi_edu_mid_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val5.TabIndex = 14
        '
        'subeme_chi_edu_high_school_val5
        '
        Me.subeme_chi_edu_high_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val5.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val5.Name = "subeme_chi_edu_high_school_val5"
        Me.subeme_chi_edu_high_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val5.TabIndex = 15
        '
        'subeme_chi_edu_college_school_val5
        '
        Me.subeme_chi_edu_college_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val5.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val5.Name = "subeme_chi_edu_college_school_val5"
        Me.subeme_chi_edu_college_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val5.TabIndex = 16
        '
        'subeme_chi_edu_school_test_val_btn5
        '
        Me.subeme_chi_edu_school_test_val_btn5.Location = New System.Drawing.Point(620, 17)
        Me.subeme_chi_edu_school_test_val_btn5.Name = "subeme_chi_edu_school_test_val_btn5"
        Me.subeme_chi_edu_school_test_val_btn5.Size = New System.Drawing.Size(100, 23)
        Me.subeme_chi_edu_school_test_val_btn5.TabIndex = 17
        Me.subeme_chi_edu_school_test_val_btn5.Text = "教育費参考資料"
        Me.subeme_chi_edu_school_test_val_btn5.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_school_type_panel5
        '
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_area_mno5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_area_label5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_study_mno5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_colleges_label5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_college_mno5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_high_school_mno5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_mid_school_mno5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_ele_school_mno5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_kind_school_mno5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_school_type_label5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_college_label5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_high_school_label5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_mid_school_label5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_ele_school_label5)
        Me.subeme_chi_edu_school_type_panel5.Controls.Add(Me.subeme_chi_edu_kind_school_label5)
        Me.subeme_chi_edu_school_type_panel5.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel5.Name = "subeme_chi_edu_school_type_panel5"
        Me.subeme_chi_edu_school_type_panel5.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel5.TabIndex = 10
        '
        'subeme_chi_edu_area_mno5
        '
        Me.subeme_chi_edu_area_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_5BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno5.DataSource = Me.Areamst42BindingSource
        Me.subeme_chi_edu_area_mno5.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno5.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno5.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno5.Name = "subeme_chi_edu_area_mno5"
        Me.subeme_chi_edu_area_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno5.TabIndex = 0
        Me.subeme_chi_edu_area_mno5.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label5
        '
        Me.subeme_chi_edu_area_label5.AutoSize = True
        Me.subeme_chi_edu_area_label5.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label5.Name = "subeme_chi_edu_area_label5"
        Me.subeme_chi_edu_area_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label5.TabIndex = 1
        Me.subeme_chi_edu_area_label5.Text = "住まい"
        '
        'subeme_chi_edu_study_mno5
        '
        Me.subeme_chi_edu_study_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_5BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno5.DataSource = Me.Studymst42BindingSource
        Me.subeme_chi_edu_study_mno5.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno5.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno5.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno5.Name = "subeme_chi_edu_study_mno5"
        Me.subeme_chi_edu_study_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno5.TabIndex = 2
        Me.subeme_chi_edu_study_mno5.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label5
        '
        Me.subeme_chi_edu_colleges_label5.AutoSize = True
        Me.subeme_chi_edu_colleges_label5.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label5.Name = "subeme_chi_edu_colleges_label5"
        Me.subeme_chi_edu_colleges_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label5.TabIndex = 3
        Me.subeme_chi_edu_colleges_label5.Text = "学部"
        '
        'subeme_chi_edu_college_mno5
        '
        Me.subeme_chi_edu_college_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_5BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno5.DataSource = Me.Collengemst42BindingSource
        Me.subeme_chi_edu_college_mno5.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno5.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno5.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno5.Name = "subeme_chi_edu_college_mno5"
        Me.subeme_chi_edu_college_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno5.TabIndex = 4
        Me.subeme_chi_edu_college_mno5.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno5
        '
        Me.subeme_chi_edu_high_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_5BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno5.DataSource = Me.Schoolmstse4BindingSource
        Me.subeme_chi_edu_high_school_mno5.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno5.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno5.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno5.Name = "subeme_chi_edu_high_school_mno5"
        Me.subeme_chi_edu_high_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno5.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno5.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno5
        '
        Me.subeme_chi_edu_mid_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_5BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno5.DataSource = Me.Schoolmstse41BindingSource
        Me.subeme_chi_edu_mid_school_mno5.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno5.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno5.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno5.Name = "subeme_chi_edu_mid_school_mno5"
        Me.subeme_chi_edu_mid_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno5.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno5.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno5
        '
        Me.subeme_chi_edu_ele_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_5BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno5.DataSource = Me.Schoolmstse42BindingSource
        Me.subeme_chi_edu_ele_school_mno5.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno5.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno5.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno5.Name = "subeme_chi_edu_ele_school_mno5"
        Me.subeme_chi_edu_ele_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno5.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno5.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno5
        '
        Me.subeme_chi_edu_kind_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_5BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno5.DataSource = Me.Schoolmstse43BindingSource
        Me.subeme_chi_edu_kind_school_mno5.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno5.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno5.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno5.Name = "subeme_chi_edu_kind_school_mno5"
        Me.subeme_chi_edu_kind_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno5.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno5.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label5
        '
        Me.subeme_chi_edu_school_type_label5.AutoSize = True
        Me.subeme_chi_edu_school_type_label5.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label5.Name = "subeme_chi_edu_school_type_label5"
        Me.subeme_chi_edu_school_type_label5.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label5.TabIndex = 9
        Me.subeme_chi_edu_school_type_label5.Text = "学校種別"
        '
        'subeme_chi_edu_college_label5
        '
        Me.subeme_chi_edu_college_label5.AutoSize = True
        Me.subeme_chi_edu_college_label5.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label5.Name = "subeme_chi_edu_college_label5"
        Me.subeme_chi_edu_college_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label5.TabIndex = 10
        Me.subeme_chi_edu_college_label5.Text = "大学"
        '
        'subeme_chi_edu_high_school_label5
        '
        Me.subeme_chi_edu_high_school_label5.AutoSize = True
        Me.subeme_chi_edu_high_school_label5.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label5.Name = "subeme_chi_edu_high_school_label5"
        Me.subeme_chi_edu_high_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label5.TabIndex = 11
        Me.subeme_chi_edu_high_school_label5.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label5
        '
        Me.subeme_chi_edu_mid_school_label5.AutoSize = True
        Me.subeme_chi_edu_mid_school_label5.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label5.Name = "subeme_chi_edu_mid_school_label5"
        Me.subeme_chi_edu_mid_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label5.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label5.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label5
        '
        Me.subeme_chi_edu_ele_school_label5.AutoSize = True
        Me.subeme_chi_edu_ele_school_label5.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label5.Name = "subeme_chi_edu_ele_school_label5"
        Me.subeme_chi_edu_ele_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label5.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label5.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label5
        '
        Me.subeme_chi_edu_kind_school_label5.AutoSize = True
        Me.subeme_chi_edu_kind_school_label5.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label5.Name = "subeme_chi_edu_kind_school_label5"
        Me.subeme_chi_edu_kind_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label5.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label5.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel5
        '
        Me.subeme_chi_edu_all_val_panel5.Controls.Add(Me.subeme_chi_edu_all_vals_label5)
        Me.subeme_chi_edu_all_val_panel5.Controls.Add(Me.subeme_chi_edu_all_val_label5)
        Me.subeme_chi_edu_all_val_panel5.Controls.Add(Me.subeme_chi_edu_all_upval_label5)
        Me.subeme_chi_edu_all_val_panel5.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel5.Name = "subeme_chi_edu_all_val_panel5"
        Me.subeme_chi_edu_all_val_panel5.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel5.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label5
        '
        Me.subeme_chi_edu_all_vals_label5.AutoSize = True
        Me.subeme_chi_edu_all_vals_label5.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label5.Name = "subeme_chi_edu_all_vals_label5"
        Me.subeme_chi_edu_all_vals_label5.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label5.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label5.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label5
        '
        Me.subeme_chi_edu_all_val_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label5.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label5.Name = "subeme_chi_edu_all_val_label5"
        Me.subeme_chi_edu_all_val_label5.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label5.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label5
        '
        Me.subeme_chi_edu_all_upval_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_5BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label5.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label5.Name = "subeme_chi_edu_all_upval_label5"
        Me.subeme_chi_edu_all_upval_label5.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label5.TabIndex = 2
        '
        'subeme_chi_edu6
        '
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_grade_label6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_year_label6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_year_text6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_status_label6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_status_combo6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_fs_age_label6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_age_label6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_fsno_label6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_fsno_text6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_school_val_panel6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_school_type_panel6)
        Me.subeme_chi_edu6.Controls.Add(Me.subeme_chi_edu_all_val_panel6)
        Me.subeme_chi_edu6.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu6.Location = New System.Drawing.Point(6, 678)
        Me.subeme_chi_edu6.Name = "subeme_chi_edu6"
        Me.subeme_chi_edu6.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu6.TabIndex = 7
        '
        'subeme_chi_edu_grade_label6
        '
        Me.subeme_chi_edu_grade_label6.AutoSize = True
        Me.subeme_chi_edu_grade_label6.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label6.Name = "subeme_chi_edu_grade_label6"
        Me.subeme_chi_edu_grade_label6.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label6.TabIndex = 0
        Me.subeme_chi_edu_grade_label6.Text = "年生"
        '
        'subeme_chi_edu_year_label6
        '
        Me.subeme_chi_edu_year_label6.AutoSize = True
        Me.subeme_chi_edu_year_label6.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label6.Name = "subeme_chi_edu_year_label6"
        Me.subeme_chi_edu_year_label6.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label6.TabIndex = 1
        Me.subeme_chi_edu_year_label6.Text = "学年"
        '
        'subeme_chi_edu_year_text6
        '
        Me.subeme_chi_edu_year_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text6.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text6.Name = "subeme_chi_edu_year_text6"
        Me.subeme_chi_edu_year_text6.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text6.TabIndex = 2
        '
        'subeme_chi_edu_status_label6
        '
        Me.subeme_chi_edu_status_label6.AutoSize = True
        Me.subeme_chi_edu_status_label6.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label6.Name = "subeme_chi_edu_status_label6"
        Me.subeme_chi_edu_status_label6.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label6.TabIndex = 3
        Me.subeme_chi_edu_status_label6.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo6
        '
        Me.subeme_chi_edu_status_combo6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo6.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo6.Name = "subeme_chi_edu_status_combo6"
        Me.subeme_chi_edu_status_combo6.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo6.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label6
        '
        Me.subeme_chi_edu_fs_age_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label6.AutoSize = True
        Me.subeme_chi_edu_fs_age_label6.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label6.Name = "subeme_chi_edu_fs_age_label6"
        Me.subeme_chi_edu_fs_age_label6.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label6.TabIndex = 5
        '
        'subeme_chi_edu_age_label6
        '
        Me.subeme_chi_edu_age_label6.AutoSize = True
        Me.subeme_chi_edu_age_label6.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label6.Name = "subeme_chi_edu_age_label6"
        Me.subeme_chi_edu_age_label6.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label6.TabIndex = 6
        Me.subeme_chi_edu_age_label6.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label6
        '
        Me.subeme_chi_edu_fsno_label6.AutoSize = True
        Me.subeme_chi_edu_fsno_label6.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label6.Name = "subeme_chi_edu_fsno_label6"
        Me.subeme_chi_edu_fsno_label6.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label6.TabIndex = 7
        Me.subeme_chi_edu_fsno_label6.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text6
        '
        Me.subeme_chi_edu_fsno_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text6.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text6.Name = "subeme_chi_edu_fsno_text6"
        Me.subeme_chi_edu_fsno_text6.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text6.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel6
        '
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_kind_school_val6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_colleges_val_label6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_college_val_det_btn6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_college_val_label6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_high_val_det_btn6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_high_val_label6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_mid_val_label6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_ele_val_label6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_kind_val_label6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_school_val_label6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_ele_school_val6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_mid_school_val6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_high_school_val6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_college_school_val6)
        Me.subeme_chi_edu_school_val_panel6.Controls.Add(Me.subeme_chi_edu_school_test_val_btn6)
        Me.subeme_chi_edu_school_val_panel6.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel6.Name = "subeme_chi_edu_school_val_panel6"
        Me.subeme_chi_edu_school_val_panel6.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel6.TabIndex = 9
        '
        'subeme_chi_edu_kind_school_val6
        '
        Me.subeme_chi_edu_kind_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val6.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val6.Name = "subeme_chi_edu_kind_school_val6"
        Me.subeme_chi_edu_kind_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val6.TabIndex = 0
        '
        'subeme_chi_edu_colleges_val_label6
        '
        Me.subeme_chi_edu_colleges_val_label6.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label6.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label6.Name = "subeme_chi_edu_colleges_val_label6"
        Me.subeme_chi_edu_colleges_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label6.TabIndex = 1
        Me.subeme_chi_edu_colleges_val_label6.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn6
        '
        Me.subeme_chi_edu_college_val_det_btn6.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn6.Name = "subeme_chi_edu_college_val_det_btn6"
        Me.subeme_chi_edu_college_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn6.TabIndex = 2
        Me.subeme_chi_edu_college_val_det_btn6.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label6
        '
        Me.subeme_chi_edu_college_val_label6.AutoSize = True
        Me.subeme_chi_edu_college_val_label6.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label6.Name = "subeme_chi_edu_college_val_label6"
        Me.subeme_chi_edu_college_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label6.TabIndex = 3
        Me.subeme_chi_edu_college_val_label6.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn6
        '
        Me.subeme_chi_edu_high_val_det_btn6.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn6.Name = "subeme_chi_edu_high_val_det_btn6"
        Me.subeme_chi_edu_high_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn6.TabIndex = 4
        Me.subeme_chi_edu_high_val_det_btn6.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label6
        '
        Me.subeme_chi_edu_high_val_label6.AutoSize = True
        Me.subeme_chi_edu_high_val_label6.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label6.Name = "subeme_chi_edu_high_val_label6"
        Me.subeme_chi_edu_high_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label6.TabIndex = 5
        Me.subeme_chi_edu_high_val_label6.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn6
        '
        Me.subeme_chi_edu_mid_val_det_btn6.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn6.Name = "subeme_chi_edu_mid_val_det_btn6"
        Me.subeme_chi_edu_mid_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn6.TabIndex = 6
        Me.subeme_chi_edu_mid_val_det_btn6.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label6
        '
        Me.subeme_chi_edu_mid_val_label6.AutoSize = True
        Me.subeme_chi_edu_mid_val_label6.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label6.Name = "subeme_chi_edu_mid_val_label6"
        Me.subeme_chi_edu_mid_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label6.TabIndex = 7
        Me.subeme_chi_edu_mid_val_label6.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn6
        '
        Me.subeme_chi_edu_ele_val_det_btn6.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn6.Name = "subeme_chi_edu_ele_val_det_btn6"
        Me.subeme_chi_edu_ele_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn6.TabIndex = 8
        Me.subeme_chi_edu_ele_val_det_btn6.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label6
        '
        Me.subeme_chi_edu_ele_val_label6.AutoSize = True
        Me.subeme_chi_edu_ele_val_label6.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label6.Name = "subeme_chi_edu_ele_val_label6"
        Me.subeme_chi_edu_ele_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label6.TabIndex = 9
        Me.subeme_chi_edu_ele_val_label6.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn6
        '
        Me.subeme_chi_edu_kind_val_det_btn6.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn6.Name = "subeme_chi_edu_kind_val_det_btn6"
        Me.subeme_chi_edu_kind_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn6.TabIndex = 10
        Me.subeme_chi_edu_kind_val_det_btn6.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn6.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label6
        '
        Me.subeme_chi_edu_kind_val_label6.AutoSize = True
        Me.subeme_chi_edu_kind_val_label6.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label6.Name = "subeme_chi_edu_kind_val_label6"
        Me.subeme_chi_edu_kind_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label6.TabIndex = 11
        Me.subeme_chi_edu_kind_val_label6.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label6
        '
        Me.subeme_chi_edu_school_val_label6.AutoSize = True
        Me.subeme_chi_edu_school_val_label6.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label6.Name = "subeme_chi_edu_school_val_label6"
        Me.subeme_chi_edu_school_val_label6.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label6.TabIndex = 12
        Me.subeme_chi_edu_school_val_label6.Text = "教育費"
        '
        'subeme_chi_edu_ele_school_val6
        '
        Me.subeme_chi_edu_ele_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val6.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val6.Name = "subeme_chi_edu_ele_school_val6"
        Me.subeme_chi_edu_ele_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val6.TabIndex = 13
        '
        'subeme_chi_edu_mid_school_val6
        '
        Me.subeme_chi_edu_mid_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val6.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val6.Name = "subeme_chi_edu_mid_school_val6"
        Me.subeme_chi_edu_mid_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val6.TabIndex = 14
        '
        'subeme_chi_edu_high_school_val6
        '
        Me.subeme_chi_edu_high_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val6.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val6.Name = "subeme_chi_edu_high_school_val6"
        Me.subeme_chi_edu_high_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val6.TabIndex = 15
        '
        'subeme_chi_edu_college_school_val6
        '
        Me.subeme_chi_edu_college_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val6.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val6.Name = "subeme_chi_edu_college_school_val6"
        Me.subeme_chi_edu_college_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val6.TabIndex = 16
        '
        'subeme_chi_edu_school_test_val_btn6
        '
        Me.subeme_chi_edu_school_test_val_btn6.Location = New System.Drawing.Point(620, 17)
        Me.subeme_chi_edu_school_test_val_btn6.Name = "subeme_chi_edu_school_test_val_btn6"
        Me.subeme_chi_edu_school_test_val_btn6.Size = New System.Drawing.Size(100, 23)
        Me.subeme_chi_edu_school_test_val_btn6.TabIndex = 17
        Me.subeme_chi_edu_school_test_val_btn6.Text = "教育費参考資料"
        Me.subeme_chi_edu_school_test_val_btn6.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_school_type_panel6
        '
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_area_mno6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_area_label6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_study_mno6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_colleges_label6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_college_mno6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_high_school_mno6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_mid_school_mno6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_ele_school_mno6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_kind_school_mno6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_school_type_label6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_college_label6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_high_school_label6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_mid_school_label6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_ele_school_label6)
        Me.subeme_chi_edu_school_type_panel6.Controls.Add(Me.subeme_chi_edu_kind_school_label6)
        Me.subeme_chi_edu_school_type_panel6.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel6.Name = "subeme_chi_edu_school_type_panel6"
        Me.subeme_chi_edu_school_type_panel6.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel6.TabIndex = 10
        '
        'subeme_chi_edu_area_mno6
        '
        Me.subeme_chi_edu_area_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_6BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno6.DataSource = Me.Areamst52BindingSource
        Me.subeme_chi_edu_area_mno6.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno6.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno6.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno6.Name = "subeme_chi_edu_area_mno6"
        Me.subeme_chi_edu_area_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno6.TabIndex = 0
        Me.subeme_chi_edu_area_mno6.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label6
        '
        Me.subeme_chi_edu_area_label6.AutoSize = True
        Me.subeme_chi_edu_area_label6.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label6.Name = "subeme_chi_edu_area_label6"
        Me.subeme_chi_edu_area_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label6.TabIndex = 1
        Me.subeme_chi_edu_area_label6.Text = "住まい"
        '
        'subeme_chi_edu_study_mno6
        '
        Me.subeme_chi_edu_study_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_6BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno6.DataSource = Me.Studymst52BindingSource
        Me.subeme_chi_edu_study_mno6.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno6.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno6.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno6.Name = "subeme_chi_edu_study_mno6"
        Me.subeme_chi_edu_study_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno6.TabIndex = 2
        Me.subeme_chi_edu_study_mno6.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label6
        '
        Me.subeme_chi_edu_colleges_label6.AutoSize = True
        Me.subeme_chi_edu_colleges_label6.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label6.Name = "subeme_chi_edu_colleges_label6"
        Me.subeme_chi_edu_colleges_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label6.TabIndex = 3
        Me.subeme_chi_edu_colleges_label6.Text = "学部"
        '
        'subeme_chi_edu_college_mno6
        '
        Me.subeme_chi_edu_college_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_6BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno6.DataSource = Me.Collengemst52BindingSource
        Me.subeme_chi_edu_college_mno6.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno6.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno6.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno6.Name = "subeme_chi_edu_college_mno6"
        Me.subeme_chi_edu_college_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno6.TabIndex = 4
        Me.subeme_chi_edu_college_mno6.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno6
        '
        Me.subeme_chi_edu_high_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_6BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno6.DataSource = Me.Schoolmstse5BindingSource
        Me.subeme_chi_edu_high_school_mno6.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno6.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno6.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno6.Name = "subeme_chi_edu_high_school_mno6"
        Me.subeme_chi_edu_high_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno6.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno6.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno6
        '
        Me.subeme_chi_edu_mid_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_6BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno6.DataSource = Me.Schoolmstse51BindingSource
        Me.subeme_chi_edu_mid_school_mno6.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno6.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno6.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno6.Name = "subeme_chi_edu_mid_school_mno6"
        Me.subeme_chi_edu_mid_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno6.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno6.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno6
        '
        Me.subeme_chi_edu_ele_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_6BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno6.DataSource = Me.Schoolmstse52BindingSource
        Me.subeme_chi_edu_ele_school_mno6.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno6.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno6.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno6.Name = "subeme_chi_edu_ele_school_mno6"
        Me.subeme_chi_edu_ele_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno6.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno6.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno6
        '
        Me.subeme_chi_edu_kind_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_6BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno6.DataSource = Me.Schoolmstse53BindingSource
        Me.subeme_chi_edu_kind_school_mno6.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno6.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno6.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno6.Name = "subeme_chi_edu_kind_school_mno6"
        Me.subeme_chi_edu_kind_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno6.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno6.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label6
        '
        Me.subeme_chi_edu_school_type_label6.AutoSize = True
        Me.subeme_chi_edu_school_type_label6.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label6.Name = "subeme_chi_edu_school_type_label6"
        Me.subeme_chi_edu_school_type_label6.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label6.TabIndex = 9
        Me.subeme_chi_edu_school_type_label6.Text = "学校種別"
        '
        'subeme_chi_edu_college_label6
        '
        Me.subeme_chi_edu_college_label6.AutoSize = True
        Me.subeme_chi_edu_college_label6.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label6.Name = "subeme_chi_edu_college_label6"
        Me.subeme_chi_edu_college_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label6.TabIndex = 10
        Me.subeme_chi_edu_college_label6.Text = "大学"
        '
        'subeme_chi_edu_high_school_label6
        '
        Me.subeme_chi_edu_high_school_label6.AutoSize = True
        Me.subeme_chi_edu_high_school_label6.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label6.Name = "subeme_chi_edu_high_school_label6"
        Me.subeme_chi_edu_high_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label6.TabIndex = 11
        Me.subeme_chi_edu_high_school_label6.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label6
        '
        Me.subeme_chi_edu_mid_school_label6.AutoSize = True
        Me.subeme_chi_edu_mid_school_label6.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label6.Name = "subeme_chi_edu_mid_school_label6"
        Me.subeme_chi_edu_mid_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label6.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label6.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label6
        '
        Me.subeme_chi_edu_ele_school_label6.AutoSize = True
        Me.subeme_chi_edu_ele_school_label6.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label6.Name = "subeme_chi_edu_ele_school_label6"
        Me.subeme_chi_edu_ele_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label6.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label6.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label6
        '
        Me.subeme_chi_edu_kind_school_label6.AutoSize = True
        Me.subeme_chi_edu_kind_school_label6.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label6.Name = "subeme_chi_edu_kind_school_label6"
        Me.subeme_chi_edu_kind_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label6.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label6.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel6
        '
        Me.subeme_chi_edu_all_val_panel6.Controls.Add(Me.subeme_chi_edu_all_vals_label6)
        Me.subeme_chi_edu_all_val_panel6.Controls.Add(Me.subeme_chi_edu_all_val_label6)
        Me.subeme_chi_edu_all_val_panel6.Controls.Add(Me.subeme_chi_edu_all_upval_label6)
        Me.subeme_chi_edu_all_val_panel6.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel6.Name = "subeme_chi_edu_all_val_panel6"
        Me.subeme_chi_edu_all_val_panel6.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel6.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label6
        '
        Me.subeme_chi_edu_all_vals_label6.AutoSize = True
        Me.subeme_chi_edu_all_vals_label6.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label6.Name = "subeme_chi_edu_all_vals_label6"
        Me.subeme_chi_edu_all_vals_label6.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label6.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label6.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label6
        '
        Me.subeme_chi_edu_all_val_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label6.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label6.Name = "subeme_chi_edu_all_val_label6"
        Me.subeme_chi_edu_all_val_label6.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label6.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label6
        '
        Me.subeme_chi_edu_all_upval_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_6BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label6.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label6.Name = "subeme_chi_edu_all_upval_label6"
        Me.subeme_chi_edu_all_upval_label6.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label6.TabIndex = 2
        '
        'subeme_chi_edu7
        '
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_grade_label7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_year_label7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_year_text7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_status_label7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_status_combo7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_fs_age_label7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_age_label7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_fsno_label7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_fsno_text7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_school_val_panel7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_school_type_panel7)
        Me.subeme_chi_edu7.Controls.Add(Me.subeme_chi_edu_all_val_panel7)
        Me.subeme_chi_edu7.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu7.Location = New System.Drawing.Point(6, 806)
        Me.subeme_chi_edu7.Name = "subeme_chi_edu7"
        Me.subeme_chi_edu7.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu7.TabIndex = 8
        '
        'subeme_chi_edu_grade_label7
        '
        Me.subeme_chi_edu_grade_label7.AutoSize = True
        Me.subeme_chi_edu_grade_label7.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label7.Name = "subeme_chi_edu_grade_label7"
        Me.subeme_chi_edu_grade_label7.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label7.TabIndex = 0
        Me.subeme_chi_edu_grade_label7.Text = "年生"
        '
        'subeme_chi_edu_year_label7
        '
        Me.subeme_chi_edu_year_label7.AutoSize = True
        Me.subeme_chi_edu_year_label7.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label7.Name = "subeme_chi_edu_year_label7"
        Me.subeme_chi_edu_year_label7.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label7.TabIndex = 1
        Me.subeme_chi_edu_year_label7.Text = "学年"
        '
        'subeme_chi_edu_year_text7
        '
        Me.subeme_chi_edu_year_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text7.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text7.Name = "subeme_chi_edu_year_text7"
        Me.subeme_chi_edu_year_text7.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text7.TabIndex = 2
        '
        'subeme_chi_edu_status_label7
        '
        Me.subeme_chi_edu_status_label7.AutoSize = True
        Me.subeme_chi_edu_status_label7.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label7.Name = "subeme_chi_edu_status_label7"
        Me.subeme_chi_edu_status_label7.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label7.TabIndex = 3
        Me.subeme_chi_edu_status_label7.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo7
        '
        Me.subeme_chi_edu_status_combo7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo7.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo7.Name = "subeme_chi_edu_status_combo7"
        Me.subeme_chi_edu_status_combo7.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo7.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label7
        '
        Me.subeme_chi_edu_fs_age_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label7.AutoSize = True
        Me.subeme_chi_edu_fs_age_label7.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label7.Name = "subeme_chi_edu_fs_age_label7"
        Me.subeme_chi_edu_fs_age_label7.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label7.TabIndex = 5
        '
        'subeme_chi_edu_age_label7
        '
        Me.subeme_chi_edu_age_label7.AutoSize = True
        Me.subeme_chi_edu_age_label7.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label7.Name = "subeme_chi_edu_age_label7"
        Me.subeme_chi_edu_age_label7.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label7.TabIndex = 6
        Me.subeme_chi_edu_age_label7.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label7
        '
        Me.subeme_chi_edu_fsno_label7.AutoSize = True
        Me.subeme_chi_edu_fsno_label7.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label7.Name = "subeme_chi_edu_fsno_label7"
        Me.subeme_chi_edu_fsno_label7.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label7.TabIndex = 7
        Me.subeme_chi_edu_fsno_label7.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text7
        '
        Me.subeme_chi_edu_fsno_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text7.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text7.Name = "subeme_chi_edu_fsno_text7"
        Me.subeme_chi_edu_fsno_text7.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text7.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel7
        '
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_kind_school_val7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_colleges_val_label7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_college_val_det_btn7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_college_val_label7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_high_val_det_btn7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_high_val_label7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_mid_val_label7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_ele_val_label7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_kind_val_label7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_school_val_label7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_ele_school_val7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_mid_school_val7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_high_school_val7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_college_school_val7)
        Me.subeme_chi_edu_school_val_panel7.Controls.Add(Me.subeme_chi_edu_school_test_val_btn7)
        Me.subeme_chi_edu_school_val_panel7.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel7.Name = "subeme_chi_edu_school_val_panel7"
        Me.subeme_chi_edu_school_val_panel7.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel7.TabIndex = 9
        '
        'subeme_chi_edu_kind_school_val7
        '
        Me.subeme_chi_edu_kind_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val7.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val7.Name = "subeme_chi_edu_kind_school_val7"
        Me.subeme_chi_edu_kind_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val7.TabIndex = 0
        '
        'subeme_chi_edu_colleges_val_label7
        '
        Me.subeme_chi_edu_colleges_val_label7.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label7.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label7.Name = "subeme_chi_edu_colleges_val_label7"
        Me.subeme_chi_edu_colleges_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label7.TabIndex = 1
        Me.subeme_chi_edu_colleges_val_label7.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn7
        '
        Me.subeme_chi_edu_college_val_det_btn7.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn7.Name = "subeme_chi_edu_college_val_det_btn7"
        Me.subeme_chi_edu_college_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn7.TabIndex = 2
        Me.subeme_chi_edu_college_val_det_btn7.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label7
        '
        Me.subeme_chi_edu_college_val_label7.AutoSize = True
        Me.subeme_chi_edu_college_val_label7.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label7.Name = "subeme_chi_edu_college_val_label7"
        Me.subeme_chi_edu_college_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label7.TabIndex = 3
        Me.subeme_chi_edu_college_val_label7.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn7
        '
        Me.subeme_chi_edu_high_val_det_btn7.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn7.Name = "subeme_chi_edu_high_val_det_btn7"
        Me.subeme_chi_edu_high_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn7.TabIndex = 4
        Me.subeme_chi_edu_high_val_det_btn7.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label7
        '
        Me.subeme_chi_edu_high_val_label7.AutoSize = True
        Me.subeme_chi_edu_high_val_label7.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label7.Name = "subeme_chi_edu_high_val_label7"
        Me.subeme_chi_edu_high_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label7.TabIndex = 5
        Me.subeme_chi_edu_high_val_label7.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn7
        '
        Me.subeme_chi_edu_mid_val_det_btn7.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn7.Name = "subeme_chi_edu_mid_val_det_btn7"
        Me.subeme_chi_edu_mid_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn7.TabIndex = 6
        Me.subeme_chi_edu_mid_val_det_btn7.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label7
        '
        Me.subeme_chi_edu_mid_val_label7.AutoSize = True
        Me.subeme_chi_edu_mid_val_label7.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label7.Name = "subeme_chi_edu_mid_val_label7"
        Me.subeme_chi_edu_mid_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label7.TabIndex = 7
        Me.subeme_chi_edu_mid_val_label7.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn7
        '
        Me.subeme_chi_edu_ele_val_det_btn7.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn7.Name = "subeme_chi_edu_ele_val_det_btn7"
        Me.subeme_chi_edu_ele_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn7.TabIndex = 8
        Me.subeme_chi_edu_ele_val_det_btn7.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label7
        '
        Me.subeme_chi_edu_ele_val_label7.AutoSize = True
        Me.subeme_chi_edu_ele_val_label7.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label7.Name = "subeme_chi_edu_ele_val_label7"
        Me.subeme_chi_edu_ele_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label7.TabIndex = 9
        Me.subeme_chi_edu_ele_val_label7.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn7
        '
        Me.subeme_chi_edu_kind_val_det_btn7.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn7.Name = "subeme_chi_edu_kind_val_det_btn7"
        Me.subeme_chi_edu_kind_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn7.TabIndex = 10
        Me.subeme_chi_edu_kind_val_det_btn7.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn7.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label7
        '
        Me.subeme_chi_edu_kind_val_label7.AutoSize = True
        Me.subeme_chi_edu_kind_val_label7.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label7.Name = "subeme_chi_edu_kind_val_label7"
        Me.subeme_chi_edu_kind_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label7.TabIndex = 11
        Me.subeme_chi_edu_kind_val_label7.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label7
        '
        Me.subeme_chi_edu_school_val_label7.AutoSize = True
        Me.subeme_chi_edu_school_val_label7.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label7.Name = "subeme_chi_edu_school_val_label7"
        Me.subeme_chi_edu_school_val_label7.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label7.TabIndex = 12
        Me.subeme_chi_edu_school_val_label7.Text = "教育費"
        '
        'subeme_chi_edu_ele_school_val7
        '
        Me.subeme_chi_edu_ele_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val7.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val7.Name = "subeme_chi_edu_ele_school_val7"
        Me.subeme_chi_edu_ele_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val7.TabIndex = 13
        '
        'subeme_chi_edu_mid_school_val7
        '
        Me.subeme_chi_edu_mid_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val7.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val7.Name = "subeme_chi_edu_mid_school_val7"
        Me.subeme_chi_edu_mid_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val7.TabIndex = 14
        '
        'subeme_chi_edu_high_school_val7
        '
        Me.subeme_chi_edu_high_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val7.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val7.Name = "subeme_chi_edu_high_school_val7"
        Me.subeme_chi_edu_high_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val7.TabIndex = 15
        '
        'subeme_chi_edu_college_school_val7
        '
        Me.subeme_chi_edu_college_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val7.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val7.Name = "subeme_chi_edu_college_school_val7"
        Me.subeme_chi_edu_college_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val7.TabIndex = 16
        '
        'subeme_chi_edu_school_test_val_btn7
        '
        Me.subeme_chi_edu_school_test_val_btn7.Location = New System.Drawing.Point(620, 17)
        Me.subeme_chi_edu_school_test_val_btn7.Name = "subeme_chi_edu_school_test_val_btn7"
        Me.subeme_chi_edu_school_test_val_btn7.Size = New System.Drawing.Size(100, 23)
        Me.subeme_chi_edu_school_test_val_btn7.TabIndex = 17
        Me.subeme_chi_edu_school_test_val_btn7.Text = "教育費参考資料"
        Me.subeme_chi_edu_school_test_val_btn7.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_school_type_panel7
        '
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_area_mno7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_area_label7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_study_mno7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_colleges_label7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_college_mno7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_high_school_mno7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_mid_school_mno7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_ele_school_mno7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_kind_school_mno7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_school_type_label7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_college_label7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_high_school_label7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_mid_school_label7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_ele_school_label7)
        Me.subeme_chi_edu_school_type_panel7.Controls.Add(Me.subeme_chi_edu_kind_school_label7)
        Me.subeme_chi_edu_school_type_panel7.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel7.Name = "subeme_chi_edu_school_type_panel7"
        Me.subeme_chi_edu_school_type_panel7.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel7.TabIndex = 10
        '
        'subeme_chi_edu_area_mno7
        '
        Me.subeme_chi_edu_area_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_7BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno7.DataSource = Me.Areamst62BindingSource
        Me.subeme_chi_edu_area_mno7.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno7.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno7.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno7.Name = "subeme_chi_edu_area_mno7"
        Me.subeme_chi_edu_area_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno7.TabIndex = 0
        Me.subeme_chi_edu_area_mno7.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label7
        '
        Me.subeme_chi_edu_area_label7.AutoSize = True
        Me.subeme_chi_edu_area_label7.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label7.Name = "subeme_chi_edu_area_label7"
        Me.subeme_chi_edu_area_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label7.TabIndex = 1
        Me.subeme_chi_edu_area_label7.Text = "住まい"
        '
        'subeme_chi_edu_study_mno7
        '
        Me.subeme_chi_edu_study_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_7BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno7.DataSource = Me.Studymst62BindingSource
        Me.subeme_chi_edu_study_mno7.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno7.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno7.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno7.Name = "subeme_chi_edu_study_mno7"
        Me.subeme_chi_edu_study_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno7.TabIndex = 2
        Me.subeme_chi_edu_study_mno7.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label7
        '
        Me.subeme_chi_edu_colleges_label7.AutoSize = True
        Me.subeme_chi_edu_colleges_label7.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label7.Name = "subeme_chi_edu_colleges_label7"
        Me.subeme_chi_edu_colleges_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label7.TabIndex = 3
        Me.subeme_chi_edu_colleges_label7.Text = "学部"
        '
        'subeme_chi_edu_college_mno7
        '
        Me.subeme_chi_edu_college_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_7BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno7.DataSource = Me.Collengemst62BindingSource
        Me.subeme_chi_edu_college_mno7.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno7.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno7.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno7.Name = "subeme_chi_edu_college_mno7"
        Me.subeme_chi_edu_college_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno7.TabIndex = 4
        Me.subeme_chi_edu_college_mno7.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno7
        '
        Me.subeme_chi_edu_high_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_7BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno7.DataSource = Me.Schoolmstse6BindingSource
        Me.subeme_chi_edu_high_school_mno7.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno7.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno7.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno7.Name = "subeme_chi_edu_high_school_mno7"
        Me.subeme_chi_edu_high_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno7.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno7.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno7
        '
        Me.subeme_chi_edu_mid_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_7BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno7.DataSource = Me.Schoolmstse61BindingSource
        Me.subeme_chi_edu_mid_school_mno7.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno7.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno7.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno7.Name = "subeme_chi_edu_mid_school_mno7"
        Me.subeme_chi_edu_mid_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno7.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno7.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno7
        '
        Me.subeme_chi_edu_ele_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_7BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno7.DataSource = Me.Schoolmstse62BindingSource
        Me.subeme_chi_edu_ele_school_mno7.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno7.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno7.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno7.Name = "subeme_chi_edu_ele_school_mno7"
        Me.subeme_chi_edu_ele_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno7.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno7.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno7
        '
        Me.subeme_chi_edu_kind_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_7BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno7.DataSource = Me.Schoolmstse63BindingSource
        Me.subeme_chi_edu_kind_school_mno7.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno7.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno7.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno7.Name = "subeme_chi_edu_kind_school_mno7"
        Me.subeme_chi_edu_kind_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno7.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno7.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label7
        '
        Me.subeme_chi_edu_school_type_label7.AutoSize = True
        Me.subeme_chi_edu_school_type_label7.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label7.Name = "subeme_chi_edu_school_type_label7"
        Me.subeme_chi_edu_school_type_label7.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label7.TabIndex = 9
        Me.subeme_chi_edu_school_type_label7.Text = "学校種別"
        '
        'subeme_chi_edu_college_label7
        '
        Me.subeme_chi_edu_college_label7.AutoSize = True
        Me.subeme_chi_edu_college_label7.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label7.Name = "subeme_chi_edu_college_label7"
        Me.subeme_chi_edu_college_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label7.TabIndex = 10
        Me.subeme_chi_edu_college_label7.Text = "大学"
        '
        'subeme_chi_edu_high_school_label7
        '
        Me.subeme_chi_edu_high_school_label7.AutoSize = True
        Me.subeme_chi_edu_high_school_label7.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label7.Name = "subeme_chi_edu_high_school_label7"
        Me.subeme_chi_edu_high_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label7.TabIndex = 11
        Me.subeme_chi_edu_high_school_label7.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label7
        '
        Me.subeme_chi_edu_mid_school_label7.AutoSize = True
        Me.subeme_chi_edu_mid_school_label7.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label7.Name = "subeme_chi_edu_mid_school_label7"
        Me.subeme_chi_edu_mid_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label7.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label7.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label7
        '
        Me.subeme_chi_edu_ele_school_label7.AutoSize = True
        Me.subeme_chi_edu_ele_school_label7.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label7.Name = "subeme_chi_edu_ele_school_label7"
        Me.subeme_chi_edu_ele_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label7.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label7.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label7
        '
        Me.subeme_chi_edu_kind_school_label7.AutoSize = True
        Me.subeme_chi_edu_kind_school_label7.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label7.Name = "subeme_chi_edu_kind_school_label7"
        Me.subeme_chi_edu_kind_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label7.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label7.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel7
        '
        Me.subeme_chi_edu_all_val_panel7.Controls.Add(Me.subeme_chi_edu_all_vals_label7)
        Me.subeme_chi_edu_all_val_panel7.Controls.Add(Me.subeme_chi_edu_all_val_label7)
        Me.subeme_chi_edu_all_val_panel7.Controls.Add(Me.subeme_chi_edu_all_upval_label7)
        Me.subeme_chi_edu_all_val_panel7.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel7.Name = "subeme_chi_edu_all_val_panel7"
        Me.subeme_chi_edu_all_val_panel7.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel7.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label7
        '
        Me.subeme_chi_edu_all_vals_label7.AutoSize = True
        Me.subeme_chi_edu_all_vals_label7.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label7.Name = "subeme_chi_edu_all_vals_label7"
        Me.subeme_chi_edu_all_vals_label7.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label7.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label7.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label7
        '
        Me.subeme_chi_edu_all_val_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label7.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label7.Name = "subeme_chi_edu_all_val_label7"
        Me.subeme_chi_edu_all_val_label7.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label7.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label7
        '
        Me.subeme_chi_edu_all_upval_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_7BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label7.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label7.Name = "subeme_chi_edu_all_upval_label7"
        Me.subeme_chi_edu_all_upval_label7.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label7.TabIndex = 2
        '
        'subeme_chi_edu8
        '
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_grade_label8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_year_label8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_year_text8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_status_label8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_status_combo8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_fs_age_label8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_age_label8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_fsno_label8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_fsno_text8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_school_val_panel8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_school_type_panel8)
        Me.subeme_chi_edu8.Controls.Add(Me.subeme_chi_edu_all_val_panel8)
        Me.subeme_chi_edu8.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_chi_edu8.Location = New System.Drawing.Point(6, 934)
        Me.subeme_chi_edu8.Name = "subeme_chi_edu8"
        Me.subeme_chi_edu8.Size = New System.Drawing.Size(951, 124)
        Me.subeme_chi_edu8.TabIndex = 9
        '
        'subeme_chi_edu_grade_label8
        '
        Me.subeme_chi_edu_grade_label8.AutoSize = True
        Me.subeme_chi_edu_grade_label8.Location = New System.Drawing.Point(413, 8)
        Me.subeme_chi_edu_grade_label8.Name = "subeme_chi_edu_grade_label8"
        Me.subeme_chi_edu_grade_label8.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_grade_label8.TabIndex = 0
        Me.subeme_chi_edu_grade_label8.Text = "年生"
        '
        'subeme_chi_edu_year_label8
        '
        Me.subeme_chi_edu_year_label8.AutoSize = True
        Me.subeme_chi_edu_year_label8.Location = New System.Drawing.Point(351, 8)
        Me.subeme_chi_edu_year_label8.Name = "subeme_chi_edu_year_label8"
        Me.subeme_chi_edu_year_label8.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_year_label8.TabIndex = 1
        Me.subeme_chi_edu_year_label8.Text = "学年"
        '
        'subeme_chi_edu_year_text8
        '
        Me.subeme_chi_edu_year_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "sch_status_grade", True))
        Me.subeme_chi_edu_year_text8.Location = New System.Drawing.Point(387, 8)
        Me.subeme_chi_edu_year_text8.Name = "subeme_chi_edu_year_text8"
        Me.subeme_chi_edu_year_text8.Size = New System.Drawing.Size(20, 12)
        Me.subeme_chi_edu_year_text8.TabIndex = 2
        '
        'subeme_chi_edu_status_label8
        '
        Me.subeme_chi_edu_status_label8.AutoSize = True
        Me.subeme_chi_edu_status_label8.Location = New System.Drawing.Point(229, 8)
        Me.subeme_chi_edu_status_label8.Name = "subeme_chi_edu_status_label8"
        Me.subeme_chi_edu_status_label8.Size = New System.Drawing.Size(50, 12)
        Me.subeme_chi_edu_status_label8.TabIndex = 3
        Me.subeme_chi_edu_status_label8.Text = "就学状況"
        '
        'subeme_chi_edu_status_combo8
        '
        Me.subeme_chi_edu_status_combo8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "sch_status_mno", True))
        Me.subeme_chi_edu_status_combo8.Location = New System.Drawing.Point(285, 8)
        Me.subeme_chi_edu_status_combo8.Name = "subeme_chi_edu_status_combo8"
        Me.subeme_chi_edu_status_combo8.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_status_combo8.TabIndex = 4
        '
        'subeme_chi_edu_fs_age_label8
        '
        Me.subeme_chi_edu_fs_age_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "age", True))
        Me.subeme_chi_edu_fs_age_label8.AutoSize = True
        Me.subeme_chi_edu_fs_age_label8.Location = New System.Drawing.Point(183, 8)
        Me.subeme_chi_edu_fs_age_label8.Name = "subeme_chi_edu_fs_age_label8"
        Me.subeme_chi_edu_fs_age_label8.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fs_age_label8.TabIndex = 5
        '
        'subeme_chi_edu_age_label8
        '
        Me.subeme_chi_edu_age_label8.AutoSize = True
        Me.subeme_chi_edu_age_label8.Location = New System.Drawing.Point(147, 8)
        Me.subeme_chi_edu_age_label8.Name = "subeme_chi_edu_age_label8"
        Me.subeme_chi_edu_age_label8.Size = New System.Drawing.Size(30, 12)
        Me.subeme_chi_edu_age_label8.TabIndex = 6
        Me.subeme_chi_edu_age_label8.Text = "年齢"
        '
        'subeme_chi_edu_fsno_label8
        '
        Me.subeme_chi_edu_fsno_label8.AutoSize = True
        Me.subeme_chi_edu_fsno_label8.Location = New System.Drawing.Point(5, 8)
        Me.subeme_chi_edu_fsno_label8.Name = "subeme_chi_edu_fsno_label8"
        Me.subeme_chi_edu_fsno_label8.Size = New System.Drawing.Size(40, 12)
        Me.subeme_chi_edu_fsno_label8.TabIndex = 7
        Me.subeme_chi_edu_fsno_label8.Text = "お子様"
        '
        'subeme_chi_edu_fsno_text8
        '
        Me.subeme_chi_edu_fsno_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "child_edu_fs_no", True))
        Me.subeme_chi_edu_fsno_text8.Location = New System.Drawing.Point(51, 8)
        Me.subeme_chi_edu_fsno_text8.Name = "subeme_chi_edu_fsno_text8"
        Me.subeme_chi_edu_fsno_text8.Size = New System.Drawing.Size(90, 12)
        Me.subeme_chi_edu_fsno_text8.TabIndex = 8
        '
        'subeme_chi_edu_school_val_panel8
        '
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_college_school_val8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_kind_school_val8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_colleges_val_label8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_college_val_det_btn8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_college_val_label8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_high_val_det_btn8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_high_val_label8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_mid_val_det_btn8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_mid_val_label8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_ele_val_det_btn8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_ele_val_label8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_kind_val_det_btn8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_kind_val_label8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_school_val_label8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_ele_school_val8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_mid_school_val8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_high_school_val8)
        Me.subeme_chi_edu_school_val_panel8.Controls.Add(Me.subeme_chi_edu_school_test_val_btn8)
        Me.subeme_chi_edu_school_val_panel8.Location = New System.Drawing.Point(3, 74)
        Me.subeme_chi_edu_school_val_panel8.Name = "subeme_chi_edu_school_val_panel8"
        Me.subeme_chi_edu_school_val_panel8.Size = New System.Drawing.Size(845, 46)
        Me.subeme_chi_edu_school_val_panel8.TabIndex = 9
        '
        'subeme_chi_edu_college_school_val8
        '
        Me.subeme_chi_edu_college_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "univ_school_val", True))
        Me.subeme_chi_edu_college_school_val8.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_school_val8.Name = "subeme_chi_edu_college_school_val8"
        Me.subeme_chi_edu_college_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_college_school_val8.TabIndex = 0
        '
        'subeme_chi_edu_kind_school_val8
        '
        Me.subeme_chi_edu_kind_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "kind_school_val", True))
        Me.subeme_chi_edu_kind_school_val8.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_val8.Name = "subeme_chi_edu_kind_school_val8"
        Me.subeme_chi_edu_kind_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_kind_school_val8.TabIndex = 1
        '
        'subeme_chi_edu_colleges_val_label8
        '
        Me.subeme_chi_edu_colleges_val_label8.AutoSize = True
        Me.subeme_chi_edu_colleges_val_label8.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_val_label8.Name = "subeme_chi_edu_colleges_val_label8"
        Me.subeme_chi_edu_colleges_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_val_label8.TabIndex = 2
        Me.subeme_chi_edu_colleges_val_label8.Text = "大学等"
        '
        'subeme_chi_edu_college_val_det_btn8
        '
        Me.subeme_chi_edu_college_val_det_btn8.Location = New System.Drawing.Point(570, 18)
        Me.subeme_chi_edu_college_val_det_btn8.Name = "subeme_chi_edu_college_val_det_btn8"
        Me.subeme_chi_edu_college_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_college_val_det_btn8.TabIndex = 3
        Me.subeme_chi_edu_college_val_det_btn8.Text = "詳細"
        Me.subeme_chi_edu_college_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_college_val_label8
        '
        Me.subeme_chi_edu_college_val_label8.AutoSize = True
        Me.subeme_chi_edu_college_val_label8.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_val_label8.Name = "subeme_chi_edu_college_val_label8"
        Me.subeme_chi_edu_college_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_val_label8.TabIndex = 4
        Me.subeme_chi_edu_college_val_label8.Text = "大学"
        '
        'subeme_chi_edu_high_val_det_btn8
        '
        Me.subeme_chi_edu_high_val_det_btn8.Location = New System.Drawing.Point(460, 18)
        Me.subeme_chi_edu_high_val_det_btn8.Name = "subeme_chi_edu_high_val_det_btn8"
        Me.subeme_chi_edu_high_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_high_val_det_btn8.TabIndex = 5
        Me.subeme_chi_edu_high_val_det_btn8.Text = "詳細"
        Me.subeme_chi_edu_high_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_high_val_label8
        '
        Me.subeme_chi_edu_high_val_label8.AutoSize = True
        Me.subeme_chi_edu_high_val_label8.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_val_label8.Name = "subeme_chi_edu_high_val_label8"
        Me.subeme_chi_edu_high_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_val_label8.TabIndex = 6
        Me.subeme_chi_edu_high_val_label8.Text = "高校"
        '
        'subeme_chi_edu_mid_val_det_btn8
        '
        Me.subeme_chi_edu_mid_val_det_btn8.Location = New System.Drawing.Point(350, 18)
        Me.subeme_chi_edu_mid_val_det_btn8.Name = "subeme_chi_edu_mid_val_det_btn8"
        Me.subeme_chi_edu_mid_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_mid_val_det_btn8.TabIndex = 7
        Me.subeme_chi_edu_mid_val_det_btn8.Text = "詳細"
        Me.subeme_chi_edu_mid_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_mid_val_label8
        '
        Me.subeme_chi_edu_mid_val_label8.AutoSize = True
        Me.subeme_chi_edu_mid_val_label8.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_val_label8.Name = "subeme_chi_edu_mid_val_label8"
        Me.subeme_chi_edu_mid_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_val_label8.TabIndex = 8
        Me.subeme_chi_edu_mid_val_label8.Text = "中学校"
        '
        'subeme_chi_edu_ele_val_det_btn8
        '
        Me.subeme_chi_edu_ele_val_det_btn8.Location = New System.Drawing.Point(240, 18)
        Me.subeme_chi_edu_ele_val_det_btn8.Name = "subeme_chi_edu_ele_val_det_btn8"
        Me.subeme_chi_edu_ele_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_ele_val_det_btn8.TabIndex = 9
        Me.subeme_chi_edu_ele_val_det_btn8.Text = "詳細"
        Me.subeme_chi_edu_ele_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_ele_val_label8
        '
        Me.subeme_chi_edu_ele_val_label8.AutoSize = True
        Me.subeme_chi_edu_ele_val_label8.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_val_label8.Name = "subeme_chi_edu_ele_val_label8"
        Me.subeme_chi_edu_ele_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_val_label8.TabIndex = 10
        Me.subeme_chi_edu_ele_val_label8.Text = "小学校"
        '
        'subeme_chi_edu_kind_val_det_btn8
        '
        Me.subeme_chi_edu_kind_val_det_btn8.Location = New System.Drawing.Point(130, 18)
        Me.subeme_chi_edu_kind_val_det_btn8.Name = "subeme_chi_edu_kind_val_det_btn8"
        Me.subeme_chi_edu_kind_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.subeme_chi_edu_kind_val_det_btn8.TabIndex = 11
        Me.subeme_chi_edu_kind_val_det_btn8.Text = "詳細"
        Me.subeme_chi_edu_kind_val_det_btn8.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_kind_val_label8
        '
        Me.subeme_chi_edu_kind_val_label8.AutoSize = True
        Me.subeme_chi_edu_kind_val_label8.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_val_label8.Name = "subeme_chi_edu_kind_val_label8"
        Me.subeme_chi_edu_kind_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_val_label8.TabIndex = 12
        Me.subeme_chi_edu_kind_val_label8.Text = "幼稚園"
        '
        'subeme_chi_edu_school_val_label8
        '
        Me.subeme_chi_edu_school_val_label8.AutoSize = True
        Me.subeme_chi_edu_school_val_label8.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_val_label8.Name = "subeme_chi_edu_school_val_label8"
        Me.subeme_chi_edu_school_val_label8.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_val_label8.TabIndex = 13
        Me.subeme_chi_edu_school_val_label8.Text = "教育費"
        '
        'subeme_chi_edu_ele_school_val8
        '
        Me.subeme_chi_edu_ele_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "ele_school_val", True))
        Me.subeme_chi_edu_ele_school_val8.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_val8.Name = "subeme_chi_edu_ele_school_val8"
        Me.subeme_chi_edu_ele_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_ele_school_val8.TabIndex = 14
        '
        'subeme_chi_edu_mid_school_val8
        '
        Me.subeme_chi_edu_mid_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "mid_school_val", True))
        Me.subeme_chi_edu_mid_school_val8.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_val8.Name = "subeme_chi_edu_mid_school_val8"
        Me.subeme_chi_edu_mid_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_mid_school_val8.TabIndex = 15
        '
        'subeme_chi_edu_high_school_val8
        '
        Me.subeme_chi_edu_high_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "high_school_val", True))
        Me.subeme_chi_edu_high_school_val8.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_val8.Name = "subeme_chi_edu_high_school_val8"
        Me.subeme_chi_edu_high_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.subeme_chi_edu_high_school_val8.TabIndex = 16
        '
        'subeme_chi_edu_school_test_val_btn8
        '
        Me.subeme_chi_edu_school_test_val_btn8.Location = New System.Drawing.Point(620, 17)
        Me.subeme_chi_edu_school_test_val_btn8.Name = "subeme_chi_edu_school_test_val_btn8"
        Me.subeme_chi_edu_school_test_val_btn8.Size = New System.Drawing.Size(100, 23)
        Me.subeme_chi_edu_school_test_val_btn8.TabIndex = 17
        Me.subeme_chi_edu_school_test_val_btn8.Text = "教育費参考資料"
        Me.subeme_chi_edu_school_test_val_btn8.UseVisualStyleBackColor = True
        '
        'subeme_chi_edu_school_type_panel8
        '
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_area_mno8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_area_label8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_study_mno8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_colleges_label8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_college_mno8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_high_school_mno8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_mid_school_mno8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_ele_school_mno8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_kind_school_mno8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_school_type_label8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_college_label8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_high_school_label8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_mid_school_label8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_ele_school_label8)
        Me.subeme_chi_edu_school_type_panel8.Controls.Add(Me.subeme_chi_edu_kind_school_label8)
        Me.subeme_chi_edu_school_type_panel8.Location = New System.Drawing.Point(3, 26)
        Me.subeme_chi_edu_school_type_panel8.Name = "subeme_chi_edu_school_type_panel8"
        Me.subeme_chi_edu_school_type_panel8.Size = New System.Drawing.Size(941, 46)
        Me.subeme_chi_edu_school_type_panel8.TabIndex = 10
        '
        'subeme_chi_edu_area_mno8
        '
        Me.subeme_chi_edu_area_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_8BindingSource, "area_mno", True))
        Me.subeme_chi_edu_area_mno8.DataSource = Me.Areamst72BindingSource
        Me.subeme_chi_edu_area_mno8.DisplayMember = "area_name"
        Me.subeme_chi_edu_area_mno8.FormattingEnabled = True
        Me.subeme_chi_edu_area_mno8.Location = New System.Drawing.Point(730, 19)
        Me.subeme_chi_edu_area_mno8.Name = "subeme_chi_edu_area_mno8"
        Me.subeme_chi_edu_area_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_area_mno8.TabIndex = 0
        Me.subeme_chi_edu_area_mno8.ValueMember = "area_name"
        '
        'subeme_chi_edu_area_label8
        '
        Me.subeme_chi_edu_area_label8.AutoSize = True
        Me.subeme_chi_edu_area_label8.Location = New System.Drawing.Point(730, 3)
        Me.subeme_chi_edu_area_label8.Name = "subeme_chi_edu_area_label8"
        Me.subeme_chi_edu_area_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_area_label8.TabIndex = 1
        Me.subeme_chi_edu_area_label8.Text = "住まい"
        '
        'subeme_chi_edu_study_mno8
        '
        Me.subeme_chi_edu_study_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_8BindingSource, "study_mno", True))
        Me.subeme_chi_edu_study_mno8.DataSource = Me.Studymst72BindingSource
        Me.subeme_chi_edu_study_mno8.DisplayMember = "study_name"
        Me.subeme_chi_edu_study_mno8.FormattingEnabled = True
        Me.subeme_chi_edu_study_mno8.Location = New System.Drawing.Point(620, 19)
        Me.subeme_chi_edu_study_mno8.Name = "subeme_chi_edu_study_mno8"
        Me.subeme_chi_edu_study_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_study_mno8.TabIndex = 2
        Me.subeme_chi_edu_study_mno8.ValueMember = "study_name"
        '
        'subeme_chi_edu_colleges_label8
        '
        Me.subeme_chi_edu_colleges_label8.AutoSize = True
        Me.subeme_chi_edu_colleges_label8.Location = New System.Drawing.Point(620, 3)
        Me.subeme_chi_edu_colleges_label8.Name = "subeme_chi_edu_colleges_label8"
        Me.subeme_chi_edu_colleges_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_colleges_label8.TabIndex = 3
        Me.subeme_chi_edu_colleges_label8.Text = "学部"
        '
        'subeme_chi_edu_college_mno8
        '
        Me.subeme_chi_edu_college_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_8BindingSource, "collenge_mno", True))
        Me.subeme_chi_edu_college_mno8.DataSource = Me.Collengemst72BindingSource
        Me.subeme_chi_edu_college_mno8.DisplayMember = "collenge_name"
        Me.subeme_chi_edu_college_mno8.FormattingEnabled = True
        Me.subeme_chi_edu_college_mno8.Location = New System.Drawing.Point(510, 19)
        Me.subeme_chi_edu_college_mno8.Name = "subeme_chi_edu_college_mno8"
        Me.subeme_chi_edu_college_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_college_mno8.TabIndex = 4
        Me.subeme_chi_edu_college_mno8.ValueMember = "collenge_name"
        '
        'subeme_chi_edu_high_school_mno8
        '
        Me.subeme_chi_edu_high_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_8BindingSource, "high_school_mno", True))
        Me.subeme_chi_edu_high_school_mno8.DataSource = Me.Schoolmstse7BindingSource
        Me.subeme_chi_edu_high_school_mno8.DisplayMember = "school_name"
        Me.subeme_chi_edu_high_school_mno8.FormattingEnabled = True
        Me.subeme_chi_edu_high_school_mno8.Location = New System.Drawing.Point(400, 19)
        Me.subeme_chi_edu_high_school_mno8.Name = "subeme_chi_edu_high_school_mno8"
        Me.subeme_chi_edu_high_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_high_school_mno8.TabIndex = 5
        Me.subeme_chi_edu_high_school_mno8.ValueMember = "school_name"
        '
        'subeme_chi_edu_mid_school_mno8
        '
        Me.subeme_chi_edu_mid_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_8BindingSource, "mid_school_mno", True))
        Me.subeme_chi_edu_mid_school_mno8.DataSource = Me.Schoolmstse71BindingSource
        Me.subeme_chi_edu_mid_school_mno8.DisplayMember = "school_name"
        Me.subeme_chi_edu_mid_school_mno8.FormattingEnabled = True
        Me.subeme_chi_edu_mid_school_mno8.Location = New System.Drawing.Point(290, 19)
        Me.subeme_chi_edu_mid_school_mno8.Name = "subeme_chi_edu_mid_school_mno8"
        Me.subeme_chi_edu_mid_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_mid_school_mno8.TabIndex = 6
        Me.subeme_chi_edu_mid_school_mno8.ValueMember = "school_name"
        '
        'subeme_chi_edu_ele_school_mno8
        '
        Me.subeme_chi_edu_ele_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_8BindingSource, "ele_school_mno", True))
        Me.subeme_chi_edu_ele_school_mno8.DataSource = Me.Schoolmstse72BindingSource
        Me.subeme_chi_edu_ele_school_mno8.DisplayMember = "school_name"
        Me.subeme_chi_edu_ele_school_mno8.FormattingEnabled = True
        Me.subeme_chi_edu_ele_school_mno8.Location = New System.Drawing.Point(180, 19)
        Me.subeme_chi_edu_ele_school_mno8.Name = "subeme_chi_edu_ele_school_mno8"
        Me.subeme_chi_edu_ele_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_ele_school_mno8.TabIndex = 7
        Me.subeme_chi_edu_ele_school_mno8.ValueMember = "school_name"
        '
        'subeme_chi_edu_kind_school_mno8
        '
        Me.subeme_chi_edu_kind_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl2_8BindingSource, "kind_school_mno", True))
        Me.subeme_chi_edu_kind_school_mno8.DataSource = Me.Schoolmstse73BindingSource
        Me.subeme_chi_edu_kind_school_mno8.DisplayMember = "school_name"
        Me.subeme_chi_edu_kind_school_mno8.FormattingEnabled = True
        Me.subeme_chi_edu_kind_school_mno8.Location = New System.Drawing.Point(70, 19)
        Me.subeme_chi_edu_kind_school_mno8.Name = "subeme_chi_edu_kind_school_mno8"
        Me.subeme_chi_edu_kind_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.subeme_chi_edu_kind_school_mno8.TabIndex = 8
        Me.subeme_chi_edu_kind_school_mno8.ValueMember = "school_name"
        '
        'subeme_chi_edu_school_type_label8
        '
        Me.subeme_chi_edu_school_type_label8.AutoSize = True
        Me.subeme_chi_edu_school_type_label8.Location = New System.Drawing.Point(5, 24)
        Me.subeme_chi_edu_school_type_label8.Name = "subeme_chi_edu_school_type_label8"
        Me.subeme_chi_edu_school_type_label8.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_school_type_label8.TabIndex = 9
        Me.subeme_chi_edu_school_type_label8.Text = "学校種別"
        '
        'subeme_chi_edu_college_label8
        '
        Me.subeme_chi_edu_college_label8.AutoSize = True
        Me.subeme_chi_edu_college_label8.Location = New System.Drawing.Point(510, 3)
        Me.subeme_chi_edu_college_label8.Name = "subeme_chi_edu_college_label8"
        Me.subeme_chi_edu_college_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_college_label8.TabIndex = 10
        Me.subeme_chi_edu_college_label8.Text = "大学"
        '
        'subeme_chi_edu_high_school_label8
        '
        Me.subeme_chi_edu_high_school_label8.AutoSize = True
        Me.subeme_chi_edu_high_school_label8.Location = New System.Drawing.Point(400, 3)
        Me.subeme_chi_edu_high_school_label8.Name = "subeme_chi_edu_high_school_label8"
        Me.subeme_chi_edu_high_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_high_school_label8.TabIndex = 11
        Me.subeme_chi_edu_high_school_label8.Text = "高校"
        '
        'subeme_chi_edu_mid_school_label8
        '
        Me.subeme_chi_edu_mid_school_label8.AutoSize = True
        Me.subeme_chi_edu_mid_school_label8.Location = New System.Drawing.Point(290, 3)
        Me.subeme_chi_edu_mid_school_label8.Name = "subeme_chi_edu_mid_school_label8"
        Me.subeme_chi_edu_mid_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_mid_school_label8.TabIndex = 12
        Me.subeme_chi_edu_mid_school_label8.Text = "中学校"
        '
        'subeme_chi_edu_ele_school_label8
        '
        Me.subeme_chi_edu_ele_school_label8.AutoSize = True
        Me.subeme_chi_edu_ele_school_label8.Location = New System.Drawing.Point(180, 3)
        Me.subeme_chi_edu_ele_school_label8.Name = "subeme_chi_edu_ele_school_label8"
        Me.subeme_chi_edu_ele_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_ele_school_label8.TabIndex = 13
        Me.subeme_chi_edu_ele_school_label8.Text = "小学校"
        '
        'subeme_chi_edu_kind_school_label8
        '
        Me.subeme_chi_edu_kind_school_label8.AutoSize = True
        Me.subeme_chi_edu_kind_school_label8.Location = New System.Drawing.Point(70, 3)
        Me.subeme_chi_edu_kind_school_label8.Name = "subeme_chi_edu_kind_school_label8"
        Me.subeme_chi_edu_kind_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.subeme_chi_edu_kind_school_label8.TabIndex = 14
        Me.subeme_chi_edu_kind_school_label8.Text = "幼稚園"
        '
        'subeme_chi_edu_all_val_panel8
        '
        Me.subeme_chi_edu_all_val_panel8.Controls.Add(Me.subeme_chi_edu_all_vals_label8)
        Me.subeme_chi_edu_all_val_panel8.Controls.Add(Me.subeme_chi_edu_all_val_label8)
        Me.subeme_chi_edu_all_val_panel8.Controls.Add(Me.subeme_chi_edu_all_upval_label8)
        Me.subeme_chi_edu_all_val_panel8.Location = New System.Drawing.Point(851, 74)
        Me.subeme_chi_edu_all_val_panel8.Name = "subeme_chi_edu_all_val_panel8"
        Me.subeme_chi_edu_all_val_panel8.Size = New System.Drawing.Size(91, 46)
        Me.subeme_chi_edu_all_val_panel8.TabIndex = 11
        '
        'subeme_chi_edu_all_vals_label8
        '
        Me.subeme_chi_edu_all_vals_label8.AutoSize = True
        Me.subeme_chi_edu_all_vals_label8.Location = New System.Drawing.Point(3, 3)
        Me.subeme_chi_edu_all_vals_label8.Name = "subeme_chi_edu_all_vals_label8"
        Me.subeme_chi_edu_all_vals_label8.Size = New System.Drawing.Size(60, 12)
        Me.subeme_chi_edu_all_vals_label8.TabIndex = 0
        Me.subeme_chi_edu_all_vals_label8.Text = "合計金額"
        '
        'subeme_chi_edu_all_val_label8
        '
        Me.subeme_chi_edu_all_val_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "all_val", True))
        Me.subeme_chi_edu_all_val_label8.Location = New System.Drawing.Point(3, 17)
        Me.subeme_chi_edu_all_val_label8.Name = "subeme_chi_edu_all_val_label8"
        Me.subeme_chi_edu_all_val_label8.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_val_label8.TabIndex = 1
        '
        'subeme_chi_edu_all_upval_label8
        '
        Me.subeme_chi_edu_all_upval_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl2_8BindingSource, "upall_val", True))
        Me.subeme_chi_edu_all_upval_label8.Location = New System.Drawing.Point(3, 30)
        Me.subeme_chi_edu_all_upval_label8.Name = "subeme_chi_edu_all_upval_label8"
        Me.subeme_chi_edu_all_upval_label8.Size = New System.Drawing.Size(80, 12)
        Me.subeme_chi_edu_all_upval_label8.TabIndex = 2
        '
        'subeme_child_edu_all_panel
        '
        Me.subeme_child_edu_all_panel.Controls.Add(Me.subeme_child_edu_all_label)
        Me.subeme_child_edu_all_panel.Controls.Add(Me.subeme_child_edu_all_text)
        Me.subeme_child_edu_all_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_child_edu_all_panel.Location = New System.Drawing.Point(6, 1062)
        Me.subeme_child_edu_all_panel.Name = "subeme_child_edu_all_panel"
        Me.subeme_child_edu_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.subeme_child_edu_all_panel.TabIndex = 10
        '
        'subeme_child_edu_all_label
        '
        Me.subeme_child_edu_all_label.AutoSize = True
        Me.subeme_child_edu_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subeme_child_edu_all_label.Name = "subeme_child_edu_all_label"
        Me.subeme_child_edu_all_label.Size = New System.Drawing.Size(98, 12)
        Me.subeme_child_edu_all_label.TabIndex = 0
        Me.subeme_child_edu_all_label.Text = "お子様の教育合計"
        '
        'subeme_child_edu_all_text
        '
        Me.subeme_child_edu_all_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "education_all", True))
        Me.subeme_child_edu_all_text.Location = New System.Drawing.Point(103, 3)
        Me.subeme_child_edu_all_text.Name = "subeme_child_edu_all_text"
        Me.subeme_child_edu_all_text.ReadOnly = True
        Me.subeme_child_edu_all_text.Size = New System.Drawing.Size(90, 19)
        Me.subeme_child_edu_all_text.TabIndex = 1
        '
        'subeme_child_mar_panel
        '
        Me.subeme_child_mar_panel.Controls.Add(Me.subeme_child_mar_group)
        Me.subeme_child_mar_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.subeme_child_mar_panel.Location = New System.Drawing.Point(3, 1118)
        Me.subeme_child_mar_panel.Name = "subeme_child_mar_panel"
        Me.subeme_child_mar_panel.Size = New System.Drawing.Size(969, 221)
        Me.subeme_child_mar_panel.TabIndex = 1
        '
        'subeme_child_mar_group
        '
        Me.subeme_child_mar_group.Controls.Add(Me.subeme_child_mar_chk)
        Me.subeme_child_mar_group.Controls.Add(Me.subeme_child_mar_datalist)
        Me.subeme_child_mar_group.Controls.Add(Me.subeme_child_mar_all_panel)
        Me.subeme_child_mar_group.Location = New System.Drawing.Point(3, 3)
        Me.subeme_child_mar_group.Name = "subeme_child_mar_group"
        Me.subeme_child_mar_group.Size = New System.Drawing.Size(963, 211)
        Me.subeme_child_mar_group.TabIndex = 0
        Me.subeme_child_mar_group.TabStop = False
        Me.subeme_child_mar_group.Text = " お子様への援助 "
        '
        'subeme_child_mar_chk
        '
        Me.subeme_child_mar_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl1BindingSource, "child_mar_chk", True))
        Me.subeme_child_mar_chk.AutoSize = True
        Me.subeme_child_mar_chk.Location = New System.Drawing.Point(6, 20)
        Me.subeme_child_mar_chk.Name = "subeme_child_mar_chk"
        Me.subeme_child_mar_chk.Size = New System.Drawing.Size(65, 16)
        Me.subeme_child_mar_chk.TabIndex = 0
        Me.subeme_child_mar_chk.Text = "該当なし"
        Me.subeme_child_mar_chk.UseVisualStyleBackColor = True
        '
        'subeme_child_mar_datalist
        '
        Me.subeme_child_mar_datalist.AllowUserToResizeRows = False
        Me.subeme_child_mar_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subeme_child_mar_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subemechildmar_fsno_colum, Me.subemechildmar_hopeaidage_colum, Me.DataGridViewTextBoxColumn37, Me.subemechildmar_hopeaidval_colum, Me.subemechildmar_family_no_colum, Me.subemechildmar_fami_pat_no_colum, Me.subemechildmar_emergency_pat_no_colum, Me.child_mar_no, Me.IdDataGridViewTextBoxColumn33})
        Me.subeme_child_mar_datalist.DataSource = Me.Emechimartbl1BindingSource
        Me.subeme_child_mar_datalist.Location = New System.Drawing.Point(6, 38)
        Me.subeme_child_mar_datalist.Name = "subeme_child_mar_datalist"
        Me.subeme_child_mar_datalist.RowTemplate.Height = 21
        Me.subeme_child_mar_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subeme_child_mar_datalist.TabIndex = 1
        '
        'subemechildmar_fsno_colum
        '
        Me.subemechildmar_fsno_colum.DataSource = Me.FamstrutblchiBindingSource
        Me.subemechildmar_fsno_colum.DataPropertyName = "child_mar_fs_no"
        Me.subemechildmar_fsno_colum.DisplayMember = "fam_name"
        Me.subemechildmar_fsno_colum.HeaderText = "お子様"
        Me.subemechildmar_fsno_colum.Name = "subemechildmar_fsno_colum"
        Me.subemechildmar_fsno_colum.ValueMember = "fam_name"
        Me.subemechildmar_fsno_colum.Width = 90
        '
        'subemechildmar_hopeaidage_colum
        '
        Me.subemechildmar_hopeaidage_colum.DataPropertyName = "hope_aid_age"
        Me.subemechildmar_hopeaidage_colum.HeaderText = "援助年齢"
        Me.subemechildmar_hopeaidage_colum.Name = "subemechildmar_hopeaidage_colum"
        Me.subemechildmar_hopeaidage_colum.Width = 66
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "hope_aid_year"
        Me.DataGridViewTextBoxColumn37.HeaderText = "援助年"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 60
        '
        'subemechildmar_hopeaidval_colum
        '
        Me.subemechildmar_hopeaidval_colum.DataPropertyName = "hope_aid_val"
        Me.subemechildmar_hopeaidval_colum.HeaderText = "援助額"
        Me.subemechildmar_hopeaidval_colum.Name = "subemechildmar_hopeaidval_colum"
        Me.subemechildmar_hopeaidval_colum.Width = 60
        '
        'subemechildmar_family_no_colum
        '
        Me.subemechildmar_family_no_colum.DataPropertyName = "family_no"
        Me.subemechildmar_family_no_colum.HeaderText = "family_no"
        Me.subemechildmar_family_no_colum.Name = "subemechildmar_family_no_colum"
        Me.subemechildmar_family_no_colum.Visible = False
        '
        'subemechildmar_fami_pat_no_colum
        '
        Me.subemechildmar_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subemechildmar_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subemechildmar_fami_pat_no_colum.Name = "subemechildmar_fami_pat_no_colum"
        Me.subemechildmar_fami_pat_no_colum.Visible = False
        '
        'subemechildmar_emergency_pat_no_colum
        '
        Me.subemechildmar_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subemechildmar_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subemechildmar_emergency_pat_no_colum.Name = "subemechildmar_emergency_pat_no_colum"
        Me.subemechildmar_emergency_pat_no_colum.Visible = False
        '
        'child_mar_no
        '
        Me.child_mar_no.DataPropertyName = "child_mar_no"
        Me.child_mar_no.HeaderText = "child_mar_no"
        Me.child_mar_no.Name = "child_mar_no"
        Me.child_mar_no.Visible = False
        '
        'IdDataGridViewTextBoxColumn33
        '
        Me.IdDataGridViewTextBoxColumn33.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn33.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn33.Name = "IdDataGridViewTextBoxColumn33"
        Me.IdDataGridViewTextBoxColumn33.Visible = False
        '
        'subeme_child_mar_all_panel
        '
        Me.subeme_child_mar_all_panel.Controls.Add(Me.subeme_child_mar_all_label)
        Me.subeme_child_mar_all_panel.Controls.Add(Me.subeme_child_mar_all)
        Me.subeme_child_mar_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.subeme_child_mar_all_panel.Name = "subeme_child_mar_all_panel"
        Me.subeme_child_mar_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.subeme_child_mar_all_panel.TabIndex = 2
        '
        'subeme_child_mar_all_label
        '
        Me.subeme_child_mar_all_label.AutoSize = True
        Me.subeme_child_mar_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subeme_child_mar_all_label.Name = "subeme_child_mar_all_label"
        Me.subeme_child_mar_all_label.Size = New System.Drawing.Size(110, 12)
        Me.subeme_child_mar_all_label.TabIndex = 0
        Me.subeme_child_mar_all_label.Text = "お子様への援助合計"
        '
        'subeme_child_mar_all
        '
        Me.subeme_child_mar_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl1BindingSource, "help_all", True))
        Me.subeme_child_mar_all.Location = New System.Drawing.Point(115, 3)
        Me.subeme_child_mar_all.Name = "subeme_child_mar_all"
        Me.subeme_child_mar_all.ReadOnly = True
        Me.subeme_child_mar_all.Size = New System.Drawing.Size(90, 19)
        Me.subeme_child_mar_all.TabIndex = 1
        '
        'maininc_future_lifeeve_tab
        '
        Me.maininc_future_lifeeve_tab.Controls.Add(Me.maininc_future_lifeeve_tab_panel)
        Me.maininc_future_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.maininc_future_lifeeve_tab.Name = "maininc_future_lifeeve_tab"
        Me.maininc_future_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.maininc_future_lifeeve_tab.TabIndex = 10
        Me.maininc_future_lifeeve_tab.Text = "本就労不能　今後"
        Me.maininc_future_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'maininc_future_lifeeve_tab_panel
        '
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_house_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_durable_goods_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_durable_goods_end_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_leisure_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_leisure_end_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_second_life_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_second_life_end_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_arrd_found_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_arrd_found_end_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_arrd_found_c1_panel)
        Me.maininc_future_lifeeve_tab_panel.Controls.Add(Me.maininc_arrd_found_c2_panel)
        Me.maininc_future_lifeeve_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maininc_future_lifeeve_tab_panel.AutoScroll = True
        Me.maininc_future_lifeeve_tab_panel.Name = "maininc_future_lifeeve_tab_panel"
        Me.maininc_future_lifeeve_tab_panel.TabIndex = 0
        '
        'maininc_house_panel
        '
        Me.maininc_house_panel.Controls.Add(Me.maininc_house_group)
        Me.maininc_house_panel.Location = New System.Drawing.Point(3, 3)
        Me.maininc_house_panel.Name = "maininc_house_panel"
        Me.maininc_house_panel.Size = New System.Drawing.Size(969, 231)
        Me.maininc_house_panel.TabIndex = 0
        '
        'maininc_house_group
        '
        Me.maininc_house_group.Controls.Add(Me.maininc_house_chk)
        Me.maininc_house_group.Controls.Add(Me.maininc_house_now_panel)
        Me.maininc_house_group.Controls.Add(Me.maininc_house_all_panels)
        Me.maininc_house_group.Controls.Add(Me.maininc_house_datalist)
        Me.maininc_house_group.Controls.Add(Me.maininc_house_all_panel)
        Me.maininc_house_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_house_group.Name = "maininc_house_group"
        Me.maininc_house_group.Size = New System.Drawing.Size(963, 221)
        Me.maininc_house_group.TabIndex = 0
        Me.maininc_house_group.TabStop = False
        Me.maininc_house_group.Text = " 住宅 "
        '
        'maininc_house_chk
        '
        Me.maininc_house_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "house_chk", True))
        Me.maininc_house_chk.AutoSize = True
        Me.maininc_house_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_house_chk.Name = "maininc_house_chk"
        Me.maininc_house_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_house_chk.TabIndex = 0
        Me.maininc_house_chk.Text = "該当なし"
        Me.maininc_house_chk.UseVisualStyleBackColor = True
        '
        'maininc_house_now_panel
        '
        Me.maininc_house_now_panel.Controls.Add(Me.maininc_house_now_label)
        Me.maininc_house_now_panel.Location = New System.Drawing.Point(77, 18)
        Me.maininc_house_now_panel.Name = "maininc_house_now_panel"
        Me.maininc_house_now_panel.Size = New System.Drawing.Size(82, 26)
        Me.maininc_house_now_panel.TabIndex = 1
        '
        'maininc_house_now_label
        '
        Me.maininc_house_now_label.AutoSize = True
        Me.maininc_house_now_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_house_now_label.Name = "maininc_house_now_label"
        Me.maininc_house_now_label.Size = New System.Drawing.Size(74, 12)
        Me.maininc_house_now_label.TabIndex = 0
        Me.maininc_house_now_label.Text = "現在の住まい"
        '
        'maininc_house_all_panels
        '
        Me.maininc_house_all_panels.Location = New System.Drawing.Point(165, 18)
        Me.maininc_house_all_panels.Name = "maininc_house_all_panels"
        Me.maininc_house_all_panels.Size = New System.Drawing.Size(24, 8)
        Me.maininc_house_all_panels.TabIndex = 2
        '
        'maininc_house_datalist
        '
        Me.maininc_house_datalist.AllowUserToResizeRows = False
        Me.maininc_house_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maininc_house_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.maininchouse_rentchangemno_colum, Me.maininchouse_rent_colum, Me.maininchouse_housingcosts_colum, Me.maininchouse_mortgageremrate_colum, Me.maininchouse_realestateno_colum, Me.maininchouse_hhitemmno_colum, Me.maininchouse_scheyear_colum, Me.maininchouse_scheloc_colum, Me.maininchouse_buildtypemno1_colum, Me.maininchouse_buildtypemno2_colum, Me.maininchouse_scheval_colum, Me.maininchouse_downpayment_colum, Me.maininchouse_houserepmno_colum, Me.maininchouse_payyear_colum, Me.maininchouse_interestrate_colum, Me.maininchouse_whoaid_colum, Me.maininchouse_aidval_colum, Me.maininchouse_propertytax_colum, Me.maininchouse_parkingfees_colum, Me.maininchouse_commonexpenses_colum, Me.maininchouse_insurance_colum, Me.maininchouse_allvalue_colum, Me.house_val, Me.house_all_val, Me.maininchouse_family_no_colum, Me.maininchouse_fami_pat_no_colum, Me.maininchouse_emergency_pat_no_colum, Me.IdDataGridViewTextBoxColumn27, Me.HousenoDataGridViewTextBoxColumn3, Me.HctypemnoDataGridViewTextBoxColumn2, Me.AllexpensesDataGridViewTextBoxColumn1})
        Me.maininc_house_datalist.DataSource = Me.Emehousetbl2BindingSource
        Me.maininc_house_datalist.Location = New System.Drawing.Point(6, 48)
        Me.maininc_house_datalist.Name = "maininc_house_datalist"
        Me.maininc_house_datalist.RowTemplate.Height = 21
        Me.maininc_house_datalist.Size = New System.Drawing.Size(951, 130)
        Me.maininc_house_datalist.TabIndex = 3
        '
        'maininchouse_rentchangemno_colum
        '
        Me.maininchouse_rentchangemno_colum.DataSource = Me.Change1mstBindingSource
        Me.maininchouse_rentchangemno_colum.DataPropertyName = "rent_change_mno"
        Me.maininchouse_rentchangemno_colum.DisplayMember = "change_name"
        Me.maininchouse_rentchangemno_colum.HeaderText = "家賃変更"
        Me.maininchouse_rentchangemno_colum.Name = "maininchouse_rentchangemno_colum"
        Me.maininchouse_rentchangemno_colum.ValueMember = "change_name"
        Me.maininchouse_rentchangemno_colum.Width = 66
        '
        'maininchouse_rent_colum
        '
        Me.maininchouse_rent_colum.DataPropertyName = "rent"
        Me.maininchouse_rent_colum.HeaderText = "家賃"
        Me.maininchouse_rent_colum.Name = "maininchouse_rent_colum"
        Me.maininchouse_rent_colum.Width = 60
        '
        'maininchouse_housingcosts_colum
        '
        Me.maininchouse_housingcosts_colum.DataPropertyName = "housing_costs"
        Me.maininchouse_housingcosts_colum.HeaderText = "住居費"
        Me.maininchouse_housingcosts_colum.Name = "maininchouse_housingcosts_colum"
        Me.maininchouse_housingcosts_colum.Width = 60
        '
        'maininchouse_mortgageremrate_colum
        '
        Me.maininchouse_mortgageremrate_colum.DataPropertyName = "mortgage_rem_rate"
        Me.maininchouse_mortgageremrate_colum.HeaderText = "団信"
        Me.maininchouse_mortgageremrate_colum.Name = "maininchouse_mortgageremrate_colum"
        Me.maininchouse_mortgageremrate_colum.Width = 60
        '
        'maininchouse_realestateno_colum
        '
        Me.maininchouse_realestateno_colum.DataPropertyName = "real_estate_no"
        Me.maininchouse_realestateno_colum.HeaderText = "不動産"
        Me.maininchouse_realestateno_colum.Name = "maininchouse_realestateno_colum"
        Me.maininchouse_realestateno_colum.Width = 60
        '
        'maininchouse_hhitemmno_colum
        '
        Me.maininchouse_hhitemmno_colum.DataSource = Me.HhitemmstBindingSource
        Me.maininchouse_hhitemmno_colum.DataPropertyName = "hh_item_mno"
        Me.maininchouse_hhitemmno_colum.DisplayMember = "hh_item"
        Me.maininchouse_hhitemmno_colum.HeaderText = "項目"
        Me.maininchouse_hhitemmno_colum.Name = "maininchouse_hhitemmno_colum"
        Me.maininchouse_hhitemmno_colum.ValueMember = "hh_item"
        Me.maininchouse_hhitemmno_colum.Width = 60
        '
        'maininchouse_scheyear_colum
        '
        Me.maininchouse_scheyear_colum.DataPropertyName = "sche_year"
        Me.maininchouse_scheyear_colum.HeaderText = "予定年"
        Me.maininchouse_scheyear_colum.Name = "maininchouse_scheyear_colum"
        Me.maininchouse_scheyear_colum.Width = 60
        '
        'maininchouse_scheloc_colum
        '
        Me.maininchouse_scheloc_colum.DataPropertyName = "sche_loc"
        Me.maininchouse_scheloc_colum.HeaderText = "予定地"
        Me.maininchouse_scheloc_colum.Name = "maininchouse_scheloc_colum"
        Me.maininchouse_scheloc_colum.Width = 60
        '
        'maininchouse_buildtypemno1_colum
        '
        Me.maininchouse_buildtypemno1_colum.DataSource = Me.Buildtypemst1BindingSource
        Me.maininchouse_buildtypemno1_colum.DataPropertyName = "build_type_mno1"
        Me.maininchouse_buildtypemno1_colum.DisplayMember = "build_type_name1"
        Me.maininchouse_buildtypemno1_colum.HeaderText = "建物種類１"
        Me.maininchouse_buildtypemno1_colum.Name = "maininchouse_buildtypemno1_colum"
        Me.maininchouse_buildtypemno1_colum.ValueMember = "build_type_name1"
        Me.maininchouse_buildtypemno1_colum.Width = 78
        '
        'maininchouse_buildtypemno2_colum
        '
        Me.maininchouse_buildtypemno2_colum.DataSource = Me.Buildtypemst2BindingSource
        Me.maininchouse_buildtypemno2_colum.DataPropertyName = "build_type_mno2"
        Me.maininchouse_buildtypemno2_colum.DisplayMember = "build_type_name2"
        Me.maininchouse_buildtypemno2_colum.HeaderText = "建物種類２"
        Me.maininchouse_buildtypemno2_colum.Name = "maininchouse_buildtypemno2_colum"
        Me.maininchouse_buildtypemno2_colum.ValueMember = "build_type_name2"
        Me.maininchouse_buildtypemno2_colum.Width = 78
        '
        'maininchouse_scheval_colum
        '
        Me.maininchouse_scheval_colum.DataPropertyName = "sche_val"
        Me.maininchouse_scheval_colum.HeaderText = "予定価格"
        Me.maininchouse_scheval_colum.Name = "maininchouse_scheval_colum"
        Me.maininchouse_scheval_colum.Width = 66
        '
        'maininchouse_downpayment_colum
        '
        Me.maininchouse_downpayment_colum.DataPropertyName = "down_payment"
        Me.maininchouse_downpayment_colum.HeaderText = "頭金"
        Me.maininchouse_downpayment_colum.Name = "maininchouse_downpayment_colum"
        Me.maininchouse_downpayment_colum.Width = 60
        '
        'maininchouse_houserepmno_colum
        '
        Me.maininchouse_houserepmno_colum.DataSource = Me.HouserepmstBindingSource
        Me.maininchouse_houserepmno_colum.DataPropertyName = "house_rep_mno"
        Me.maininchouse_houserepmno_colum.DisplayMember = "house_rep_name"
        Me.maininchouse_houserepmno_colum.HeaderText = "返済方法"
        Me.maininchouse_houserepmno_colum.Name = "maininchouse_houserepmno_colum"
        Me.maininchouse_houserepmno_colum.ValueMember = "house_rep_name"
        Me.maininchouse_houserepmno_colum.Width = 66
        '
        'maininchouse_payyear_colum
        '
        Me.maininchouse_payyear_colum.DataPropertyName = "pay_year"
        Me.maininchouse_payyear_colum.HeaderText = "返済年数"
        Me.maininchouse_payyear_colum.Name = "maininchouse_payyear_colum"
        Me.maininchouse_payyear_colum.Width = 66
        '
        'maininchouse_interestrate_colum
        '
        Me.maininchouse_interestrate_colum.DataPropertyName = "interest_rate"
        Me.maininchouse_interestrate_colum.HeaderText = "金利"
        Me.maininchouse_interestrate_colum.Name = "maininchouse_interestrate_colum"
        Me.maininchouse_interestrate_colum.Width = 60
        '
        'maininchouse_whoaid_colum
        '
        Me.maininchouse_whoaid_colum.DataPropertyName = "who_aid"
        Me.maininchouse_whoaid_colum.HeaderText = "援助者"
        Me.maininchouse_whoaid_colum.Name = "maininchouse_whoaid_colum"
        Me.maininchouse_whoaid_colum.Width = 60
        '
        'maininchouse_aidval_colum
        '
        Me.maininchouse_aidval_colum.DataPropertyName = "aid_val"
        Me.maininchouse_aidval_colum.HeaderText = "援助額"
        Me.maininchouse_aidval_colum.Name = "maininchouse_aidval_colum"
        Me.maininchouse_aidval_colum.Width = 60
        '
        'maininchouse_propertytax_colum
        '
        Me.maininchouse_propertytax_colum.DataPropertyName = "property_tax"
        Me.maininchouse_propertytax_colum.HeaderText = "固定資産税"
        Me.maininchouse_propertytax_colum.Name = "maininchouse_propertytax_colum"
        Me.maininchouse_propertytax_colum.Width = 78
        '
        'maininchouse_parkingfees_colum
        '
        Me.maininchouse_parkingfees_colum.DataPropertyName = "parking_fees"
        Me.maininchouse_parkingfees_colum.HeaderText = "駐車場代"
        Me.maininchouse_parkingfees_colum.Name = "maininchouse_parkingfees_colum"
        Me.maininchouse_parkingfees_colum.Width = 66
        '
        'maininchouse_commonexpenses_colum
        '
        Me.maininchouse_commonexpenses_colum.DataPropertyName = "common_expenses"
        Me.maininchouse_commonexpenses_colum.HeaderText = "管理費"
        Me.maininchouse_commonexpenses_colum.Name = "maininchouse_commonexpenses_colum"
        Me.maininchouse_commonexpenses_colum.Width = 60
        '
        'maininchouse_insurance_colum
        '
        Me.maininchouse_insurance_colum.DataPropertyName = "insurance"
        Me.maininchouse_insurance_colum.HeaderText = "保険料"
        Me.maininchouse_insurance_colum.Name = "maininchouse_insurance_colum"
        Me.maininchouse_insurance_colum.Width = 60
        '
        'maininchouse_allvalue_colum
        '
        Me.maininchouse_allvalue_colum.DataPropertyName = "all_val"
        Me.maininchouse_allvalue_colum.HeaderText = "総額"
        Me.maininchouse_allvalue_colum.Name = "maininchouse_allvalue_colum"
        Me.maininchouse_allvalue_colum.Width = 60
        '
        'house_val
        '
        Me.house_val.DataPropertyName = "house_val"
        Me.house_val.HeaderText = "住宅費"
        Me.house_val.Name = "house_val"
        Me.house_val.Width = 60
        '
        'house_all_val
        '
        Me.house_all_val.DataPropertyName = "house_all_val"
        Me.house_all_val.HeaderText = "住宅費合計"
        Me.house_all_val.Name = "house_all_val"
        Me.house_all_val.Width = 78
        '
        'maininchouse_family_no_colum
        '
        Me.maininchouse_family_no_colum.DataPropertyName = "family_no"
        Me.maininchouse_family_no_colum.HeaderText = "family_no"
        Me.maininchouse_family_no_colum.Name = "maininchouse_family_no_colum"
        Me.maininchouse_family_no_colum.Visible = False
        '
        'maininchouse_fami_pat_no_colum
        '
        Me.maininchouse_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.maininchouse_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.maininchouse_fami_pat_no_colum.Name = "maininchouse_fami_pat_no_colum"
        Me.maininchouse_fami_pat_no_colum.Visible = False
        '
        'maininchouse_emergency_pat_no_colum
        '
        Me.maininchouse_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.maininchouse_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.maininchouse_emergency_pat_no_colum.Name = "maininchouse_emergency_pat_no_colum"
        Me.maininchouse_emergency_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn27
        '
        Me.IdDataGridViewTextBoxColumn27.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn27.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn27.Name = "IdDataGridViewTextBoxColumn27"
        Me.IdDataGridViewTextBoxColumn27.Visible = False
        '
        'HousenoDataGridViewTextBoxColumn3
        '
        Me.HousenoDataGridViewTextBoxColumn3.DataPropertyName = "house_no"
        Me.HousenoDataGridViewTextBoxColumn3.HeaderText = "house_no"
        Me.HousenoDataGridViewTextBoxColumn3.Name = "HousenoDataGridViewTextBoxColumn3"
        Me.HousenoDataGridViewTextBoxColumn3.Visible = False
        '
        'HctypemnoDataGridViewTextBoxColumn2
        '
        Me.HctypemnoDataGridViewTextBoxColumn2.DataPropertyName = "hc_type_mno"
        Me.HctypemnoDataGridViewTextBoxColumn2.HeaderText = "住居形態"
        Me.HctypemnoDataGridViewTextBoxColumn2.Name = "HctypemnoDataGridViewTextBoxColumn2"
        Me.HctypemnoDataGridViewTextBoxColumn2.Visible = False
        '
        'AllexpensesDataGridViewTextBoxColumn1
        '
        Me.AllexpensesDataGridViewTextBoxColumn1.DataPropertyName = "all_expenses"
        Me.AllexpensesDataGridViewTextBoxColumn1.HeaderText = "総額"
        Me.AllexpensesDataGridViewTextBoxColumn1.Name = "AllexpensesDataGridViewTextBoxColumn1"
        Me.AllexpensesDataGridViewTextBoxColumn1.Visible = False
        '
        'maininc_house_all_panel
        '
        Me.maininc_house_all_panel.Controls.Add(Me.maininc_house_all_label)
        Me.maininc_house_all_panel.Controls.Add(Me.maininc_house_all)
        Me.maininc_house_all_panel.Location = New System.Drawing.Point(6, 182)
        Me.maininc_house_all_panel.Name = "maininc_house_all_panel"
        Me.maininc_house_all_panel.Size = New System.Drawing.Size(154, 29)
        Me.maininc_house_all_panel.TabIndex = 4
        '
        'maininc_house_all_label
        '
        Me.maininc_house_all_label.AutoSize = True
        Me.maininc_house_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_house_all_label.Name = "maininc_house_all_label"
        Me.maininc_house_all_label.Size = New System.Drawing.Size(50, 12)
        Me.maininc_house_all_label.TabIndex = 0
        Me.maininc_house_all_label.Text = "住宅合計"
        '
        'maininc_house_all
        '
        Me.maininc_house_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "housing_all", True))
        Me.maininc_house_all.Location = New System.Drawing.Point(55, 3)
        Me.maininc_house_all.Name = "maininc_house_all"
        Me.maininc_house_all.ReadOnly = True
        Me.maininc_house_all.Size = New System.Drawing.Size(90, 19)
        Me.maininc_house_all.TabIndex = 1
        '
        'maininc_durable_goods_panel
        '
        Me.maininc_durable_goods_panel.Controls.Add(Me.maininc_durable_goods_group)
        Me.maininc_durable_goods_panel.Location = New System.Drawing.Point(3, 238)
        Me.maininc_durable_goods_panel.Name = "maininc_durable_goods_panel"
        Me.maininc_durable_goods_panel.Size = New System.Drawing.Size(969, 225)
        Me.maininc_durable_goods_panel.TabIndex = 1
        '
        'maininc_durable_goods_group
        '
        Me.maininc_durable_goods_group.Controls.Add(Me.maininc_durable_goods_chk)
        Me.maininc_durable_goods_group.Controls.Add(Me.maininc_durable_goods_chg_label)
        Me.maininc_durable_goods_group.Controls.Add(Me.maininc_durable_goods_chg_combo)
        Me.maininc_durable_goods_group.Controls.Add(Me.maininc_durable_goods_chg)
        Me.maininc_durable_goods_group.Controls.Add(Me.maininc_durable_goods_datalist)
        Me.maininc_durable_goods_group.Controls.Add(Me.maininc_durable_goods_all_panel)
        Me.maininc_durable_goods_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_durable_goods_group.Name = "maininc_durable_goods_group"
        Me.maininc_durable_goods_group.Size = New System.Drawing.Size(963, 215)
        Me.maininc_durable_goods_group.TabIndex = 0
        Me.maininc_durable_goods_group.TabStop = False
        Me.maininc_durable_goods_group.Text = " 耐久消費財 "
        '
        'maininc_durable_goods_chk
        '
        Me.maininc_durable_goods_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "durable_goods_chk", True))
        Me.maininc_durable_goods_chk.AutoSize = True
        Me.maininc_durable_goods_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_durable_goods_chk.Name = "maininc_durable_goods_chk"
        Me.maininc_durable_goods_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_durable_goods_chk.TabIndex = 0
        Me.maininc_durable_goods_chk.Text = "該当なし"
        Me.maininc_durable_goods_chk.UseVisualStyleBackColor = True
        '
        'maininc_durable_goods_chg_label
        '
        Me.maininc_durable_goods_chg_label.AutoSize = True
        Me.maininc_durable_goods_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.maininc_durable_goods_chg_label.Name = "maininc_durable_goods_chg_label"
        Me.maininc_durable_goods_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.maininc_durable_goods_chg_label.TabIndex = 1
        Me.maininc_durable_goods_chg_label.Text = "変更"
        '
        'maininc_durable_goods_chg_combo
        '
        Me.maininc_durable_goods_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Emergencypattbl2BindingSource, "durable_goods_exist", True))
        Me.maininc_durable_goods_chg_combo.DataSource = Me.Changemst6BindingSource
        Me.maininc_durable_goods_chg_combo.DisplayMember = "change_name"
        Me.maininc_durable_goods_chg_combo.FormattingEnabled = True
        Me.maininc_durable_goods_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.maininc_durable_goods_chg_combo.Name = "maininc_durable_goods_chg_combo"
        Me.maininc_durable_goods_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.maininc_durable_goods_chg_combo.TabIndex = 2
        Me.maininc_durable_goods_chg_combo.ValueMember = "change_name"
        '
        'maininc_durable_goods_chg
        '
        Me.maininc_durable_goods_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "durable_goods_val", True))
        Me.maininc_durable_goods_chg.Location = New System.Drawing.Point(211, 18)
        Me.maininc_durable_goods_chg.Name = "maininc_durable_goods_chg"
        Me.maininc_durable_goods_chg.Size = New System.Drawing.Size(90, 19)
        Me.maininc_durable_goods_chg.TabIndex = 3
        '
        'maininc_durable_goods_datalist
        '
        Me.maininc_durable_goods_datalist.AllowUserToResizeRows = False
        Me.maininc_durable_goods_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maininc_durable_goods_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainincdurablegoods_name_colum, Me.mainincdurablegoods_buyschetime_colum, Me.mainincdurablegoods_buybudget_colum, Me.mainincdurablegoods_constiming_colum, Me.mainincdurablegoods_consendage_colum, Me.mainincdurablegoods_allvalue_colum, Me.IdDataGridViewTextBoxColumn37, Me.mainincdurablegoods_family_no_colum, Me.mainincdurablegoods_fami_pat_no_colum, Me.DurablegoodsnoDataGridViewTextBoxColumn3, Me.mainincdurablegoods_emergency_pat_no_colum})
        Me.maininc_durable_goods_datalist.DataSource = Me.Emeduragoodstbl2BindingSource
        Me.maininc_durable_goods_datalist.Location = New System.Drawing.Point(6, 42)
        Me.maininc_durable_goods_datalist.Name = "maininc_durable_goods_datalist"
        Me.maininc_durable_goods_datalist.RowTemplate.Height = 21
        Me.maininc_durable_goods_datalist.Size = New System.Drawing.Size(951, 130)
        Me.maininc_durable_goods_datalist.TabIndex = 4
        '
        'mainincdurablegoods_name_colum
        '
        Me.mainincdurablegoods_name_colum.DataPropertyName = "durable_goods_name"
        Me.mainincdurablegoods_name_colum.HeaderText = "項目"
        Me.mainincdurablegoods_name_colum.Name = "mainincdurablegoods_name_colum"
        Me.mainincdurablegoods_name_colum.Width = 60
        '
        'mainincdurablegoods_buyschetime_colum
        '
        Me.mainincdurablegoods_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.mainincdurablegoods_buyschetime_colum.HeaderText = "購入予定年次"
        Me.mainincdurablegoods_buyschetime_colum.Name = "mainincdurablegoods_buyschetime_colum"
        Me.mainincdurablegoods_buyschetime_colum.Width = 90
        '
        'mainincdurablegoods_buybudget_colum
        '
        Me.mainincdurablegoods_buybudget_colum.DataPropertyName = "buy_budget"
        Me.mainincdurablegoods_buybudget_colum.HeaderText = "予算額"
        Me.mainincdurablegoods_buybudget_colum.Name = "mainincdurablegoods_buybudget_colum"
        Me.mainincdurablegoods_buybudget_colum.Width = 60
        '
        'mainincdurablegoods_constiming_colum
        '
        Me.mainincdurablegoods_constiming_colum.DataPropertyName = "cons_timing"
        Me.mainincdurablegoods_constiming_colum.HeaderText = "購入時期"
        Me.mainincdurablegoods_constiming_colum.Name = "mainincdurablegoods_constiming_colum"
        Me.mainincdurablegoods_constiming_colum.Width = 66
        '
        'mainincdurablegoods_consendage_colum
        '
        Me.mainincdurablegoods_consendage_colum.DataPropertyName = "cons_endage"
        Me.mainincdurablegoods_consendage_colum.HeaderText = "継続終了年齢"
        Me.mainincdurablegoods_consendage_colum.Name = "mainincdurablegoods_consendage_colum"
        Me.mainincdurablegoods_consendage_colum.Width = 90
        '
        'mainincdurablegoods_allvalue_colum
        '
        Me.mainincdurablegoods_allvalue_colum.DataPropertyName = "buy_val"
        Me.mainincdurablegoods_allvalue_colum.HeaderText = "購入予算計"
        Me.mainincdurablegoods_allvalue_colum.Name = "mainincdurablegoods_allvalue_colum"
        Me.mainincdurablegoods_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn37
        '
        Me.IdDataGridViewTextBoxColumn37.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn37.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn37.Name = "IdDataGridViewTextBoxColumn37"
        Me.IdDataGridViewTextBoxColumn37.Visible = False
        '
        'mainincdurablegoods_family_no_colum
        '
        Me.mainincdurablegoods_family_no_colum.DataPropertyName = "family_no"
        Me.mainincdurablegoods_family_no_colum.HeaderText = "family_no"
        Me.mainincdurablegoods_family_no_colum.Name = "mainincdurablegoods_family_no_colum"
        Me.mainincdurablegoods_family_no_colum.Visible = False
        '
        'mainincdurablegoods_fami_pat_no_colum
        '
        Me.mainincdurablegoods_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainincdurablegoods_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainincdurablegoods_fami_pat_no_colum.Name = "mainincdurablegoods_fami_pat_no_colum"
        Me.mainincdurablegoods_fami_pat_no_colum.Visible = False
        '
        'DurablegoodsnoDataGridViewTextBoxColumn3
        '
        Me.DurablegoodsnoDataGridViewTextBoxColumn3.DataPropertyName = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn3.HeaderText = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn3.Name = "DurablegoodsnoDataGridViewTextBoxColumn3"
        Me.DurablegoodsnoDataGridViewTextBoxColumn3.Visible = False
        '
        'mainincdurablegoods_emergency_pat_no_colum
        '
        Me.mainincdurablegoods_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainincdurablegoods_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainincdurablegoods_emergency_pat_no_colum.Name = "mainincdurablegoods_emergency_pat_no_colum"
        Me.mainincdurablegoods_emergency_pat_no_colum.Visible = False
        '
        'maininc_durable_goods_all_panel
        '
        Me.maininc_durable_goods_all_panel.Controls.Add(Me.maininc_durable_goods_all_label)
        Me.maininc_durable_goods_all_panel.Controls.Add(Me.maininc_durable_goods_all)
        Me.maininc_durable_goods_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.maininc_durable_goods_all_panel.Name = "maininc_durable_goods_all_panel"
        Me.maininc_durable_goods_all_panel.Size = New System.Drawing.Size(190, 29)
        Me.maininc_durable_goods_all_panel.TabIndex = 5
        '
        'maininc_durable_goods_all_label
        '
        Me.maininc_durable_goods_all_label.AutoSize = True
        Me.maininc_durable_goods_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_durable_goods_all_label.Name = "maininc_durable_goods_all_label"
        Me.maininc_durable_goods_all_label.Size = New System.Drawing.Size(86, 12)
        Me.maininc_durable_goods_all_label.TabIndex = 0
        Me.maininc_durable_goods_all_label.Text = "耐久消費財合計"
        '
        'maininc_durable_goods_all
        '
        Me.maininc_durable_goods_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "durable_goods_all", True))
        Me.maininc_durable_goods_all.Location = New System.Drawing.Point(91, 3)
        Me.maininc_durable_goods_all.Name = "maininc_durable_goods_all"
        Me.maininc_durable_goods_all.ReadOnly = True
        Me.maininc_durable_goods_all.Size = New System.Drawing.Size(90, 19)
        Me.maininc_durable_goods_all.TabIndex = 1
        '
        'maininc_durable_goods_end_panel
        '
        Me.maininc_durable_goods_end_panel.Location = New System.Drawing.Point(3, 467)
        Me.maininc_durable_goods_end_panel.Name = "maininc_durable_goods_end_panel"
        Me.maininc_durable_goods_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.maininc_durable_goods_end_panel.TabIndex = 2
        '
        'maininc_leisure_panel
        '
        Me.maininc_leisure_panel.Controls.Add(Me.maininc_leisure_group)
        Me.maininc_leisure_panel.Location = New System.Drawing.Point(3, 473)
        Me.maininc_leisure_panel.Name = "maininc_leisure_panel"
        Me.maininc_leisure_panel.Size = New System.Drawing.Size(969, 225)
        Me.maininc_leisure_panel.TabIndex = 3
        '
        'maininc_leisure_group
        '
        Me.maininc_leisure_group.Controls.Add(Me.maininc_leisure_chk)
        Me.maininc_leisure_group.Controls.Add(Me.maininc_leisure_chg_label)
        Me.maininc_leisure_group.Controls.Add(Me.maininc_leisure_chg_combo)
        Me.maininc_leisure_group.Controls.Add(Me.maininc_leisure_chg)
        Me.maininc_leisure_group.Controls.Add(Me.maininc_leisure_datalist)
        Me.maininc_leisure_group.Controls.Add(Me.maininc_leisure_all_panel)
        Me.maininc_leisure_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_leisure_group.Name = "maininc_leisure_group"
        Me.maininc_leisure_group.Size = New System.Drawing.Size(963, 215)
        Me.maininc_leisure_group.TabIndex = 0
        Me.maininc_leisure_group.TabStop = False
        Me.maininc_leisure_group.Text = " レジャー資金 "
        '
        'maininc_leisure_chk
        '
        Me.maininc_leisure_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "leisure_chk", True))
        Me.maininc_leisure_chk.AutoSize = True
        Me.maininc_leisure_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_leisure_chk.Name = "maininc_leisure_chk"
        Me.maininc_leisure_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_leisure_chk.TabIndex = 0
        Me.maininc_leisure_chk.Text = "該当なし"
        Me.maininc_leisure_chk.UseVisualStyleBackColor = True
        '
        'maininc_leisure_chg_label
        '
        Me.maininc_leisure_chg_label.AutoSize = True
        Me.maininc_leisure_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.maininc_leisure_chg_label.Name = "maininc_leisure_chg_label"
        Me.maininc_leisure_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.maininc_leisure_chg_label.TabIndex = 1
        Me.maininc_leisure_chg_label.Text = "変更"
        '
        'maininc_leisure_chg_combo
        '
        Me.maininc_leisure_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Emergencypattbl2BindingSource, "leisure_exist", True))
        Me.maininc_leisure_chg_combo.DataSource = Me.Changemst7BindingSource
        Me.maininc_leisure_chg_combo.DisplayMember = "change_name"
        Me.maininc_leisure_chg_combo.FormattingEnabled = True
        Me.maininc_leisure_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.maininc_leisure_chg_combo.Name = "maininc_leisure_chg_combo"
        Me.maininc_leisure_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.maininc_leisure_chg_combo.TabIndex = 2
        Me.maininc_leisure_chg_combo.ValueMember = "change_name"
        '
        'maininc_leisure_chg
        '
        Me.maininc_leisure_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "leisure_val", True))
        Me.maininc_leisure_chg.Location = New System.Drawing.Point(211, 18)
        Me.maininc_leisure_chg.Name = "maininc_leisure_chg"
        Me.maininc_leisure_chg.Size = New System.Drawing.Size(90, 19)
        Me.maininc_leisure_chg.TabIndex = 3
        '
        'maininc_leisure_datalist
        '
        Me.maininc_leisure_datalist.AllowUserToResizeRows = False
        Me.maininc_leisure_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maininc_leisure_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainincleisure_name_colum, Me.mainincleisure_buyschetime_colum, Me.mainincleisure_buybudget_colum, Me.mainincleisure_constiming_colum, Me.mainincleisure_consendage_colum, Me.mainincleisure_allvalue_colum, Me.IdDataGridViewTextBoxColumn35, Me.mainincleisure_family_no_colum, Me.mainincleisure_fami_pat_no_colum, Me.LeisurenoDataGridViewTextBoxColumn3, Me.mainincleisure_emergency_pat_no_colum})
        Me.maininc_leisure_datalist.DataSource = Me.Emeleisuretbl2BindingSource
        Me.maininc_leisure_datalist.Location = New System.Drawing.Point(6, 42)
        Me.maininc_leisure_datalist.Name = "maininc_leisure_datalist"
        Me.maininc_leisure_datalist.RowTemplate.Height = 21
        Me.maininc_leisure_datalist.Size = New System.Drawing.Size(951, 130)
        Me.maininc_leisure_datalist.TabIndex = 4
        '
        'mainincleisure_name_colum
        '
        Me.mainincleisure_name_colum.DataPropertyName = "leisure_name"
        Me.mainincleisure_name_colum.HeaderText = "レジャー資金"
        Me.mainincleisure_name_colum.Name = "mainincleisure_name_colum"
        Me.mainincleisure_name_colum.Width = 90
        '
        'mainincleisure_buyschetime_colum
        '
        Me.mainincleisure_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.mainincleisure_buyschetime_colum.HeaderText = "購入予定年次"
        Me.mainincleisure_buyschetime_colum.Name = "mainincleisure_buyschetime_colum"
        Me.mainincleisure_buyschetime_colum.Width = 90
        '
        'mainincleisure_buybudget_colum
        '
        Me.mainincleisure_buybudget_colum.DataPropertyName = "buy_budget"
        Me.mainincleisure_buybudget_colum.HeaderText = "予算額"
        Me.mainincleisure_buybudget_colum.Name = "mainincleisure_buybudget_colum"
        Me.mainincleisure_buybudget_colum.Width = 60
        '
        'mainincleisure_constiming_colum
        '
        Me.mainincleisure_constiming_colum.DataPropertyName = "cons_timing"
        Me.mainincleisure_constiming_colum.HeaderText = "購入時期"
        Me.mainincleisure_constiming_colum.Name = "mainincleisure_constiming_colum"
        Me.mainincleisure_constiming_colum.Width = 66
        '
        'mainincleisure_consendage_colum
        '
        Me.mainincleisure_consendage_colum.DataPropertyName = "cons_endage"
        Me.mainincleisure_consendage_colum.HeaderText = "継続終了年齢"
        Me.mainincleisure_consendage_colum.Name = "mainincleisure_consendage_colum"
        Me.mainincleisure_consendage_colum.Width = 90
        '
        'mainincleisure_allvalue_colum
        '
        Me.mainincleisure_allvalue_colum.DataPropertyName = "buy_val"
        Me.mainincleisure_allvalue_colum.HeaderText = "購入予算計"
        Me.mainincleisure_allvalue_colum.Name = "mainincleisure_allvalue_colum"
        Me.mainincleisure_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn35
        '
        Me.IdDataGridViewTextBoxColumn35.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn35.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn35.Name = "IdDataGridViewTextBoxColumn35"
        Me.IdDataGridViewTextBoxColumn35.Visible = False
        '
        'mainincleisure_family_no_colum
        '
        Me.mainincleisure_family_no_colum.DataPropertyName = "family_no"
        Me.mainincleisure_family_no_colum.HeaderText = "family_no"
        Me.mainincleisure_family_no_colum.Name = "mainincleisure_family_no_colum"
        Me.mainincleisure_family_no_colum.Visible = False
        '
        'mainincleisure_fami_pat_no_colum
        '
        Me.mainincleisure_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainincleisure_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainincleisure_fami_pat_no_colum.Name = "mainincleisure_fami_pat_no_colum"
        Me.mainincleisure_fami_pat_no_colum.Visible = False
        '
        'LeisurenoDataGridViewTextBoxColumn3
        '
        Me.LeisurenoDataGridViewTextBoxColumn3.DataPropertyName = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn3.HeaderText = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn3.Name = "LeisurenoDataGridViewTextBoxColumn3"
        Me.LeisurenoDataGridViewTextBoxColumn3.Visible = False
        '
        'mainincleisure_emergency_pat_no_colum
        '
        Me.mainincleisure_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainincleisure_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainincleisure_emergency_pat_no_colum.Name = "mainincleisure_emergency_pat_no_colum"
        Me.mainincleisure_emergency_pat_no_colum.Visible = False
        '
        'maininc_leisure_all_panel
        '
        Me.maininc_leisure_all_panel.Controls.Add(Me.maininc_leisure_all_label)
        Me.maininc_leisure_all_panel.Controls.Add(Me.maininc_leisure_all)
        Me.maininc_leisure_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.maininc_leisure_all_panel.Name = "maininc_leisure_all_panel"
        Me.maininc_leisure_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.maininc_leisure_all_panel.TabIndex = 5
        '
        'maininc_leisure_all_label
        '
        Me.maininc_leisure_all_label.AutoSize = True
        Me.maininc_leisure_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_leisure_all_label.Name = "maininc_leisure_all_label"
        Me.maininc_leisure_all_label.Size = New System.Drawing.Size(98, 12)
        Me.maininc_leisure_all_label.TabIndex = 0
        Me.maininc_leisure_all_label.Text = "レジャー資金合計"
        '
        'maininc_leisure_all
        '
        Me.maininc_leisure_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "leisure_all", True))
        Me.maininc_leisure_all.Location = New System.Drawing.Point(103, 3)
        Me.maininc_leisure_all.Name = "maininc_leisure_all"
        Me.maininc_leisure_all.ReadOnly = True
        Me.maininc_leisure_all.Size = New System.Drawing.Size(90, 19)
        Me.maininc_leisure_all.TabIndex = 1
        '
        'maininc_leisure_end_panel
        '
        Me.maininc_leisure_end_panel.Location = New System.Drawing.Point(3, 702)
        Me.maininc_leisure_end_panel.Name = "maininc_leisure_end_panel"
        Me.maininc_leisure_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.maininc_leisure_end_panel.TabIndex = 4
        '
        'maininc_second_life_panel
        '
        Me.maininc_second_life_panel.Controls.Add(Me.maininc_second_life_group)
        Me.maininc_second_life_panel.Location = New System.Drawing.Point(3, 708)
        Me.maininc_second_life_panel.Name = "maininc_second_life_panel"
        Me.maininc_second_life_panel.Size = New System.Drawing.Size(969, 225)
        Me.maininc_second_life_panel.TabIndex = 5
        '
        'maininc_second_life_group
        '
        Me.maininc_second_life_group.Controls.Add(Me.maininc_second_life_chk)
        Me.maininc_second_life_group.Controls.Add(Me.maininc_second_life_chg_label)
        Me.maininc_second_life_group.Controls.Add(Me.maininc_second_life_chg_combo)
        Me.maininc_second_life_group.Controls.Add(Me.maininc_second_life_chg)
        Me.maininc_second_life_group.Controls.Add(Me.maininc_second_life_datalist)
        Me.maininc_second_life_group.Controls.Add(Me.maininc_second_life_all_panel)
        Me.maininc_second_life_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_second_life_group.Name = "maininc_second_life_group"
        Me.maininc_second_life_group.Size = New System.Drawing.Size(963, 215)
        Me.maininc_second_life_group.TabIndex = 0
        Me.maininc_second_life_group.TabStop = False
        Me.maininc_second_life_group.Text = " セカンドライフ "
        '
        'maininc_second_life_chk
        '
        Me.maininc_second_life_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "second_life_chk", True))
        Me.maininc_second_life_chk.AutoSize = True
        Me.maininc_second_life_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_second_life_chk.Name = "maininc_second_life_chk"
        Me.maininc_second_life_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_second_life_chk.TabIndex = 0
        Me.maininc_second_life_chk.Text = "該当なし"
        Me.maininc_second_life_chk.UseVisualStyleBackColor = True
        '
        'maininc_second_life_chg_label
        '
        Me.maininc_second_life_chg_label.AutoSize = True
        Me.maininc_second_life_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.maininc_second_life_chg_label.Name = "maininc_second_life_chg_label"
        Me.maininc_second_life_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.maininc_second_life_chg_label.TabIndex = 1
        Me.maininc_second_life_chg_label.Text = "変更"
        '
        'maininc_second_life_chg_combo
        '
        Me.maininc_second_life_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Emergencypattbl2BindingSource, "second_life_exist", True))
        Me.maininc_second_life_chg_combo.DataSource = Me.Changemst8BindingSource
        Me.maininc_second_life_chg_combo.DisplayMember = "change_name"
        Me.maininc_second_life_chg_combo.FormattingEnabled = True
        Me.maininc_second_life_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.maininc_second_life_chg_combo.Name = "maininc_second_life_chg_combo"
        Me.maininc_second_life_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.maininc_second_life_chg_combo.TabIndex = 2
        Me.maininc_second_life_chg_combo.ValueMember = "change_name"
        '
        'maininc_second_life_chg
        '
        Me.maininc_second_life_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "second_life_val", True))
        Me.maininc_second_life_chg.Location = New System.Drawing.Point(211, 18)
        Me.maininc_second_life_chg.Name = "maininc_second_life_chg"
        Me.maininc_second_life_chg.Size = New System.Drawing.Size(90, 19)
        Me.maininc_second_life_chg.TabIndex = 3
        '
        'maininc_second_life_datalist
        '
        Me.maininc_second_life_datalist.AllowUserToResizeRows = False
        Me.maininc_second_life_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maininc_second_life_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainincsecondlife_yutoristartage_colum, Me.mainincsecondlife_addlivcost_colum, Me.IdDataGridViewTextBoxColumn34, Me.mainincsecondlife_family_no_colum, Me.mainincsecondlife_fami_pat_no_colum, Me.SecondlifenoDataGridViewTextBoxColumn3, Me.mainincsecondlife_emergency_pat_no_colum})
        Me.maininc_second_life_datalist.DataSource = Me.Emesecondlifetbl2BindingSource
        Me.maininc_second_life_datalist.Location = New System.Drawing.Point(6, 42)
        Me.maininc_second_life_datalist.Name = "maininc_second_life_datalist"
        Me.maininc_second_life_datalist.RowTemplate.Height = 21
        Me.maininc_second_life_datalist.Size = New System.Drawing.Size(951, 130)
        Me.maininc_second_life_datalist.TabIndex = 4
        '
        'mainincsecondlife_yutoristartage_colum
        '
        Me.mainincsecondlife_yutoristartage_colum.DataPropertyName = "yutori_start_age"
        Me.mainincsecondlife_yutoristartage_colum.HeaderText = "ゆとり開始年齢"
        Me.mainincsecondlife_yutoristartage_colum.Name = "mainincsecondlife_yutoristartage_colum"
        Me.mainincsecondlife_yutoristartage_colum.Width = 102
        '
        'mainincsecondlife_addlivcost_colum
        '
        Me.mainincsecondlife_addlivcost_colum.DataPropertyName = "add_liv_cost"
        Me.mainincsecondlife_addlivcost_colum.HeaderText = "追加生活費"
        Me.mainincsecondlife_addlivcost_colum.Name = "mainincsecondlife_addlivcost_colum"
        Me.mainincsecondlife_addlivcost_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn34
        '
        Me.IdDataGridViewTextBoxColumn34.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn34.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn34.Name = "IdDataGridViewTextBoxColumn34"
        Me.IdDataGridViewTextBoxColumn34.Visible = False
        '
        'mainincsecondlife_family_no_colum
        '
        Me.mainincsecondlife_family_no_colum.DataPropertyName = "family_no"
        Me.mainincsecondlife_family_no_colum.HeaderText = "family_no"
        Me.mainincsecondlife_family_no_colum.Name = "mainincsecondlife_family_no_colum"
        Me.mainincsecondlife_family_no_colum.Visible = False
        '
        'mainincsecondlife_fami_pat_no_colum
        '
        Me.mainincsecondlife_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainincsecondlife_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainincsecondlife_fami_pat_no_colum.Name = "mainincsecondlife_fami_pat_no_colum"
        Me.mainincsecondlife_fami_pat_no_colum.Visible = False
        '
        'SecondlifenoDataGridViewTextBoxColumn3
        '
        Me.SecondlifenoDataGridViewTextBoxColumn3.DataPropertyName = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn3.HeaderText = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn3.Name = "SecondlifenoDataGridViewTextBoxColumn3"
        Me.SecondlifenoDataGridViewTextBoxColumn3.Visible = False
        '
        'mainincsecondlife_emergency_pat_no_colum
        '
        Me.mainincsecondlife_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainincsecondlife_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainincsecondlife_emergency_pat_no_colum.Name = "mainincsecondlife_emergency_pat_no_colum"
        Me.mainincsecondlife_emergency_pat_no_colum.Visible = False
        '
        'maininc_second_life_all_panel
        '
        Me.maininc_second_life_all_panel.Controls.Add(Me.maininc_second_life_all_label)
        Me.maininc_second_life_all_panel.Controls.Add(Me.maininc_second_life_all)
        Me.maininc_second_life_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.maininc_second_life_all_panel.Name = "maininc_second_life_all_panel"
        Me.maininc_second_life_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.maininc_second_life_all_panel.TabIndex = 5
        '
        'maininc_second_life_all_label
        '
        Me.maininc_second_life_all_label.AutoSize = True
        Me.maininc_second_life_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maininc_second_life_all_label.Name = "maininc_second_life_all_label"
        Me.maininc_second_life_all_label.Size = New System.Drawing.Size(110, 12)
        Me.maininc_second_life_all_label.TabIndex = 0
        Me.maininc_second_life_all_label.Text = "セカンドライフ合計"
        '
        'maininc_second_life_all
        '
        Me.maininc_second_life_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl2BindingSource, "second_life_all", True))
        Me.maininc_second_life_all.Location = New System.Drawing.Point(115, 3)
        Me.maininc_second_life_all.Name = "maininc_second_life_all"
        Me.maininc_second_life_all.ReadOnly = True
        Me.maininc_second_life_all.Size = New System.Drawing.Size(90, 19)
        Me.maininc_second_life_all.TabIndex = 1
        '
        'maininc_second_life_end_panel
        '
        Me.maininc_second_life_end_panel.Location = New System.Drawing.Point(3, 937)
        Me.maininc_second_life_end_panel.Name = "maininc_second_life_end_panel"
        Me.maininc_second_life_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.maininc_second_life_end_panel.TabIndex = 6
        '
        'maininc_arrd_found_panel
        '
        Me.maininc_arrd_found_panel.Controls.Add(Me.maininc_arrd_found_group)
        Me.maininc_arrd_found_panel.Location = New System.Drawing.Point(3, 943)
        Me.maininc_arrd_found_panel.Name = "maininc_arrd_found_panel"
        Me.maininc_arrd_found_panel.Size = New System.Drawing.Size(969, 58)
        Me.maininc_arrd_found_panel.TabIndex = 7
        '
        'maininc_arrd_found_group
        '
        Me.maininc_arrd_found_group.Controls.Add(Me.maininc_arrd_found_chk)
        Me.maininc_arrd_found_group.Controls.Add(Me.maininc_arrd_found_combo)
        Me.maininc_arrd_found_group.Controls.Add(Me.maininc_arrd_found)
        Me.maininc_arrd_found_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_arrd_found_group.Name = "maininc_arrd_found_group"
        Me.maininc_arrd_found_group.Size = New System.Drawing.Size(963, 48)
        Me.maininc_arrd_found_group.TabIndex = 0
        Me.maininc_arrd_found_group.TabStop = False
        Me.maininc_arrd_found_group.Text = " 死亡時整理資金 "
        '
        'maininc_arrd_found_chk
        '
        Me.maininc_arrd_found_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "arrd_found_chk", True))
        Me.maininc_arrd_found_chk.AutoSize = True
        Me.maininc_arrd_found_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_arrd_found_chk.Name = "maininc_arrd_found_chk"
        Me.maininc_arrd_found_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_arrd_found_chk.TabIndex = 0
        Me.maininc_arrd_found_chk.Text = "該当なし"
        Me.maininc_arrd_found_chk.UseVisualStyleBackColor = True
        '
        'maininc_arrd_found_combo
        '
        Me.maininc_arrd_found_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Arrdfoundtbl2BindingSource, "death_arr_fund_exist", True))
        Me.maininc_arrd_found_combo.DataSource = Me.Preparamst2BindingSource
        Me.maininc_arrd_found_combo.DisplayMember = "prepara_name"
        Me.maininc_arrd_found_combo.FormattingEnabled = True
        Me.maininc_arrd_found_combo.Location = New System.Drawing.Point(77, 18)
        Me.maininc_arrd_found_combo.Name = "maininc_arrd_found_combo"
        Me.maininc_arrd_found_combo.Size = New System.Drawing.Size(100, 20)
        Me.maininc_arrd_found_combo.TabIndex = 1
        Me.maininc_arrd_found_combo.ValueMember = "prepara_name"
        '
        'maininc_arrd_found
        '
        Me.maininc_arrd_found.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl2BindingSource, "death_arr_fund_val", True))
        Me.maininc_arrd_found.Location = New System.Drawing.Point(183, 18)
        Me.maininc_arrd_found.Name = "maininc_arrd_found"
        Me.maininc_arrd_found.Size = New System.Drawing.Size(90, 19)
        Me.maininc_arrd_found.TabIndex = 2
        '
        'maininc_arrd_found_end_panel
        '
        Me.maininc_arrd_found_end_panel.Location = New System.Drawing.Point(3, 1005)
        Me.maininc_arrd_found_end_panel.Name = "maininc_arrd_found_end_panel"
        Me.maininc_arrd_found_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.maininc_arrd_found_end_panel.TabIndex = 8
        '
        'maininc_arrd_found_c1_panel
        '
        Me.maininc_arrd_found_c1_panel.Controls.Add(Me.maininc_arrd_found_c1_all_group)
        Me.maininc_arrd_found_c1_panel.Location = New System.Drawing.Point(3, 1011)
        Me.maininc_arrd_found_c1_panel.Name = "maininc_arrd_found_c1_panel"
        Me.maininc_arrd_found_c1_panel.Size = New System.Drawing.Size(969, 67)
        Me.maininc_arrd_found_c1_panel.TabIndex = 9
        '
        'maininc_arrd_found_c1_all_group
        '
        Me.maininc_arrd_found_c1_all_group.Controls.Add(Me.maininc_arrd_found_c1_chk)
        Me.maininc_arrd_found_c1_all_group.Controls.Add(Me.maininc_arrd_found_c1_combo)
        Me.maininc_arrd_found_c1_all_group.Controls.Add(Me.maininc_arrd_found_c1_bef_label)
        Me.maininc_arrd_found_c1_all_group.Controls.Add(Me.maininc_arrd_found_c1_bef)
        Me.maininc_arrd_found_c1_all_group.Controls.Add(Me.maininc_arrd_found_c1_aft_label)
        Me.maininc_arrd_found_c1_all_group.Controls.Add(Me.maininc_arrd_found_c1_aft)
        Me.maininc_arrd_found_c1_all_group.Controls.Add(Me.maininc_arrd_found_c1_all_panel)
        Me.maininc_arrd_found_c1_all_group.Location = New System.Drawing.Point(3, 3)
        Me.maininc_arrd_found_c1_all_group.Name = "maininc_arrd_found_c1_all_group"
        Me.maininc_arrd_found_c1_all_group.Size = New System.Drawing.Size(963, 57)
        Me.maininc_arrd_found_c1_all_group.TabIndex = 0
        Me.maininc_arrd_found_c1_all_group.TabStop = False
        Me.maininc_arrd_found_c1_all_group.Text = " 介護にまつわる費用１ "
        '
        'maininc_arrd_found_c1_chk
        '
        Me.maininc_arrd_found_c1_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl2BindingSource, "arrd_found_c1_chk", True))
        Me.maininc_arrd_found_c1_chk.AutoSize = True
        Me.maininc_arrd_found_c1_chk.Location = New System.Drawing.Point(6, 20)
        Me.maininc_arrd_found_c1_chk.Name = "maininc_arrd_found_c1_chk"
        Me.maininc_arrd_found_c1_chk.Size = New System.Drawing.Size(65, 16)
        Me.maininc_arrd_found_c1_chk.TabIndex = 0
        Me.maininc_arrd_found_c1_chk.Text = "該当なし"
        Me.maininc_arrd_found_c1_chk.UseVisualStyleBackColor = True
        '
        'maininc_arrd_found_c1_combo
        '
        Me.maininc_arrd_found_c1_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Arrdfoundtbl2BindingSource, "care_exist1", True))
        Me.maininc_arrd_found_c1_combo.DataSource = Me.Preparamst3BindingSource
        Me.maininc_arrd_found_c1_combo.DisplayMember = "prepara_name"
        Me.maininc_arrd_found_c1_combo.FormattingEnabled = True
        Me.maininc_arrd_found_c1_combo.Location = New System.Drawing.Point(77, 18)
        Me.maininc_arrd_found_c1_combo.Name = "maininc_arrd_found_c1_combo"
        Me.maininc_arrd_found_c1_combo.Size = New System.Drawing.Size(100, 20)
        Me.maininc_arrd_found_c1_combo.TabIndex = 1
        Me.maininc_arrd_found_c1_combo.ValueMember = "prepara_name"
        '
        'maininc_arrd_found_c1_bef_label
        '
        Me.maininc_arrd_found_c1_bef_label.AutoSize = True
        Me.maininc_arrd_found_c1_bef_label.Location = New System.Drawing.Point(183, 22)
        Me.maininc_arrd_found_c1_bef_label.Name = "maininc_arrd_found_c1_bef_label"
        Me.maininc_arrd_found_c1_bef_label.Size = New System.Drawing.Size(50, 12)
        Me.maininc_arrd_found_c1_bef_label.TabIndex = 2
        Me.maininc_arrd_found_c1_bef_label.Text = "65歳未満"
        '
        'maininc_arrd_found_c1_bef
        '
        Me.maininc_arrd_found_c1_bef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl2BindingSource, "care_u65_val", True))
        Me.maininc_arrd_found_c1_bef.Location = New System.Drawing.Point(235, 18)
        Me.maininc_arrd_found_c1_bef.Name = "maininc_arrd_found_c1_bef"
        Me.maininc_arrd_found_c1_bef.Size = New System.Drawing.Size(90, 19)
        Me.maininc_arrd_found_c1_bef.TabIndex = 3
        '
        'maininc_arrd_found_c1_aft_label
        '
        Me.maininc_arrd_found_c1_aft_label.AutoSize = True
        Me.maininc_arrd_found_c1_aft_label.Location = New System.Drawing.Point(331, 22)
        Me.maininc_arrd_found_c1_aft_label.Name = "maininc_arrd_found_c1_aft_label"
        Me.maininc_arrd_found_c1_aft_label.Size = New System.Drawing.Size(50, 12)
        Me.maininc_arrd_found_c1_aft_label.TabIndex = 4
        Me.maininc_arrd_found_c1_aft_label.Text = "65歳以上"
        '
        'maininc_arrd_found_c1_aft
        '
        Me.maininc_arrd_found_c1_aft.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Arrdfoundtbl2BindingSource, "care_o65_val", True))
        Me.maininc_arrd_found_c1_aft.Location = New System.Drawing.Point(383, 18)
        Me.maininc_arrd_found_c1_aft.Name = "maininc_arrd_found_c1_aft"
        Me.maininc_arrd_found_c1_aft.Size = New System.Drawing.Size(90, 19)
        Me.maininc_arrd_found_c1_aft.TabIndex = 5
    End Sub

End Class
