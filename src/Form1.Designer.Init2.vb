Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'main_program_panel
        '
        Me.main_program_panel.Controls.Add(Me.main_program_tabcontrol)
        Me.main_program_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.main_program_panel.Location = New System.Drawing.Point(4, 98)
        Me.main_program_panel.Name = "main_program_panel"
        Me.main_program_panel.Size = New System.Drawing.Size(1008, 500)
        Me.main_program_panel.TabIndex = 0
        '
        'main_program_tabcontrol
        '
        Me.main_program_tabcontrol.Controls.Add(Me.profile_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.financial_assets_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.income_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.pay_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.future_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.child_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.future_balance_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.fund_transfer_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.emergency_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.maineme_future_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.maineme_child_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.subeme_future_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.subeme_child_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.maininc_future_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.maininc_child_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.subinc_future_lifeeve_tab)
        Me.main_program_tabcontrol.Controls.Add(Me.subinc_child_lifeeve_tab)
        Me.main_program_tabcontrol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.main_program_tabcontrol.Name = "main_program_tabcontrol"
        Me.main_program_tabcontrol.TabIndex = 0
        '
        'profile_tab
        '
        Me.profile_tab.Controls.Add(Me.pro_base_panel)
        Me.profile_tab.Controls.Add(Me.profile_panel)
        Me.profile_tab.AutoScroll = True
        Me.profile_tab.Location = New System.Drawing.Point(4, 22)
        Me.profile_tab.Name = "profile_tab"
        Me.profile_tab.Size = New System.Drawing.Size(1000, 474)
        Me.profile_tab.TabIndex = 0
        Me.profile_tab.Text = "プロフィール"
        Me.profile_tab.UseVisualStyleBackColor = True
        '
        'pro_base_panel
        '
        Me.pro_base_panel.Controls.Add(Me.pro_base_date_label)
        Me.pro_base_panel.Controls.Add(Me.pro_base_date2)
        Me.pro_base_panel.Controls.Add(Me.pro_base_date3_label)
        Me.pro_base_panel.Controls.Add(Me.pro_base_date3)
        Me.pro_base_panel.Location = New System.Drawing.Point(3, 3)
        Me.pro_base_panel.Name = "pro_base_panel"
        Me.pro_base_panel.Size = New System.Drawing.Size(302, 29)
        Me.pro_base_panel.TabIndex = 0
        '
        'pro_base_date_label
        '
        Me.pro_base_date_label.AutoSize = True
        Me.pro_base_date_label.Location = New System.Drawing.Point(3, 7)
        Me.pro_base_date_label.Name = "pro_base_date_label"
        Me.pro_base_date_label.Size = New System.Drawing.Size(38, 12)
        Me.pro_base_date_label.TabIndex = 0
        Me.pro_base_date_label.Text = "基準日"
        '
        'pro_base_date2
        '
        Me.pro_base_date2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "base_date", True))
        Me.pro_base_date2.Location = New System.Drawing.Point(43, 3)
        Me.pro_base_date2.Name = "pro_base_date2"
        Me.pro_base_date2.ReadOnly = True
        Me.pro_base_date2.Size = New System.Drawing.Size(90, 19)
        Me.pro_base_date2.TabIndex = 1
        '
        'pro_base_date3_label
        '
        Me.pro_base_date3_label.AutoSize = True
        Me.pro_base_date3_label.Location = New System.Drawing.Point(139, 7)
        Me.pro_base_date3_label.Name = "pro_base_date3_label"
        Me.pro_base_date3_label.Size = New System.Drawing.Size(62, 12)
        Me.pro_base_date3_label.TabIndex = 2
        Me.pro_base_date3_label.Text = "最終更新日"
        '
        'pro_base_date3
        '
        Me.pro_base_date3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "update_date", True))
        Me.pro_base_date3.Location = New System.Drawing.Point(203, 3)
        Me.pro_base_date3.Name = "pro_base_date3"
        Me.pro_base_date3.ReadOnly = True
        Me.pro_base_date3.Size = New System.Drawing.Size(90, 19)
        Me.pro_base_date3.TabIndex = 3
        '
        'profile_panel
        '
        Me.profile_panel.Controls.Add(Me.profile_group)
        Me.profile_panel.Location = New System.Drawing.Point(3, 36)
        Me.profile_panel.Name = "profile_panel"
        Me.profile_panel.Size = New System.Drawing.Size(975, 268)
        Me.profile_panel.TabIndex = 1
        '
        'profile_group
        '
        Me.profile_group.Controls.Add(Me.profile_family_datalist)
        Me.profile_group.Location = New System.Drawing.Point(3, 3)
        Me.profile_group.Name = "profile_group"
        Me.profile_group.Size = New System.Drawing.Size(969, 258)
        Me.profile_group.TabIndex = 0
        Me.profile_group.TabStop = False
        Me.profile_group.Text = " 家族構成 "
        '
        'profile_family_datalist
        '
        Me.profile_family_datalist.AllowUserToResizeRows = False
        Me.profile_family_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.profile_family_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.profile_name_colum, Me.profile_relation_colum, Me.profile_birthday_colum, Me.profile_age_colum, Me.profile_job_colum, Me.profile_sex_colum, Me.DataGridViewTextBoxColumn11, Me.profile_family_no_colum3, Me.profile_fami_pat_no_colum3})
        Me.profile_family_datalist.DataSource = Me.FamstrutblBindingSource
        Me.profile_family_datalist.Location = New System.Drawing.Point(6, 18)
        Me.profile_family_datalist.Name = "profile_family_datalist"
        Me.profile_family_datalist.RowTemplate.Height = 21
        Me.profile_family_datalist.Size = New System.Drawing.Size(957, 230)
        Me.profile_family_datalist.TabIndex = 0
        '
        'profile_name_colum
        '
        Me.profile_name_colum.DataPropertyName = "fam_name"
        Me.profile_name_colum.HeaderText = "名前"
        Me.profile_name_colum.Name = "profile_name_colum"
        Me.profile_name_colum.Width = 60
        '
        'profile_relation_colum
        '
        Me.profile_relation_colum.DataSource = Me.Relation_mstBindingSource
        Me.profile_relation_colum.DataPropertyName = "relation_mno"
        Me.profile_relation_colum.DisplayMember = "relation"
        Me.profile_relation_colum.HeaderText = "続柄"
        Me.profile_relation_colum.Name = "profile_relation_colum"
        Me.profile_relation_colum.ValueMember = "relation"
        Me.profile_relation_colum.Width = 60
        '
        'profile_birthday_colum
        '
        Me.profile_birthday_colum.DataPropertyName = "fam_birthday"
        Me.profile_birthday_colum.HeaderText = "生年月日"
        Me.profile_birthday_colum.Name = "profile_birthday_colum"
        Me.profile_birthday_colum.Width = 90
        '
        'profile_age_colum
        '
        Me.profile_age_colum.DataPropertyName = "age"
        Me.profile_age_colum.HeaderText = "年齢"
        Me.profile_age_colum.Name = "profile_age_colum"
        Me.profile_age_colum.Width = 60
        '
        'profile_job_colum
        '
        Me.profile_job_colum.DataPropertyName = "fam_job"
        Me.profile_job_colum.HeaderText = "職業"
        Me.profile_job_colum.Name = "profile_job_colum"
        Me.profile_job_colum.Width = 60
        '
        'profile_sex_colum
        '
        Me.profile_sex_colum.DataSource = Me.SexmstBindingSource
        Me.profile_sex_colum.DataPropertyName = "sex_mno"
        Me.profile_sex_colum.DisplayMember = "sex"
        Me.profile_sex_colum.HeaderText = "性別"
        Me.profile_sex_colum.Name = "profile_sex_colum"
        Me.profile_sex_colum.ValueMember = "sex"
        Me.profile_sex_colum.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn11.HeaderText = "id"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'profile_family_no_colum3
        '
        Me.profile_family_no_colum3.DataPropertyName = "family_no"
        Me.profile_family_no_colum3.HeaderText = "family_no"
        Me.profile_family_no_colum3.Name = "profile_family_no_colum3"
        Me.profile_family_no_colum3.Visible = False
        '
        'profile_fami_pat_no_colum3
        '
        Me.profile_fami_pat_no_colum3.DataPropertyName = "fami_pat_no"
        Me.profile_fami_pat_no_colum3.HeaderText = "fami_pat_no"
        Me.profile_fami_pat_no_colum3.Name = "profile_fami_pat_no_colum3"
        Me.profile_fami_pat_no_colum3.Visible = False
        '
        'income_tab
        '
        Me.income_tab.Controls.Add(Me.income_tab_panel)
        Me.income_tab.Location = New System.Drawing.Point(4, 22)
        Me.income_tab.Name = "income_tab"
        Me.income_tab.Size = New System.Drawing.Size(1000, 474)
        Me.income_tab.TabIndex = 1
        Me.income_tab.Text = "収入"
        Me.income_tab.UseVisualStyleBackColor = True
        '
        'income_tab_panel
        '
        Me.income_tab_panel.Controls.Add(Me.all_income_panel)
        Me.income_tab_panel.Controls.Add(Me.oth_icome_panel)
        Me.income_tab_panel.Controls.Add(Me.oth_income_end_panel)
        Me.income_tab_panel.Controls.Add(Me.re_interd_panel)
        Me.income_tab_panel.Controls.Add(Me.tmp_income_panel)
        Me.income_tab_panel.Controls.Add(Me.tmp_income_end_panel)
        Me.income_tab_panel.Controls.Add(Me.ano_income_panel)
        Me.income_tab_panel.Controls.Add(Me.ano_income_end_panel)
        Me.income_tab_panel.Controls.Add(Me.soc_ins_panel)
        Me.income_tab_panel.Controls.Add(Me.tax_panel)
        Me.income_tab_panel.Controls.Add(Me.tax_end_panel)
        Me.income_tab_panel.Controls.Add(Me.income_all_panel)
        Me.income_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.income_tab_panel.AutoScroll = True
        Me.income_tab_panel.Name = "income_tab_panel"
        Me.income_tab_panel.TabIndex = 0
        '
        'all_income_panel
        '
        Me.all_income_panel.Controls.Add(Me.all_income_group)
        Me.all_income_panel.Location = New System.Drawing.Point(3, 3)
        Me.all_income_panel.Name = "all_income_panel"
        Me.all_income_panel.Size = New System.Drawing.Size(969, 221)
        Me.all_income_panel.TabIndex = 0
        '
        'all_income_group
        '
        Me.all_income_group.Controls.Add(Me.all_income_chk)
        Me.all_income_group.Controls.Add(Me.all_income_datalist)
        Me.all_income_group.Controls.Add(Me.all_income_all_panel)
        Me.all_income_group.Location = New System.Drawing.Point(3, 3)
        Me.all_income_group.Name = "all_income_group"
        Me.all_income_group.Size = New System.Drawing.Size(963, 211)
        Me.all_income_group.TabIndex = 0
        Me.all_income_group.TabStop = False
        Me.all_income_group.Text = " 総収入 "
        '
        'all_income_chk
        '
        Me.all_income_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "all_income_chk", True))
        Me.all_income_chk.AutoSize = True
        Me.all_income_chk.Location = New System.Drawing.Point(6, 20)
        Me.all_income_chk.Name = "all_income_chk"
        Me.all_income_chk.Size = New System.Drawing.Size(65, 16)
        Me.all_income_chk.TabIndex = 0
        Me.all_income_chk.Text = "該当なし"
        Me.all_income_chk.UseVisualStyleBackColor = True
        '
        'all_income_datalist
        '
        Me.all_income_datalist.AllowUserToResizeRows = False
        Me.all_income_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.all_income_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.all_in_type_colum, Me.all_in_fs_no_colum, Me.all_in_startage_colum, Me.all_in_disoincome_colum, Me.all_in_anotherincome_colum, Me.all_in_endage_colum, Me.all_in_memo_colum, Me.all_in_growthrate_colum, Me.allincome_id_colum, Me.allincome_family_no_colum, Me.allincome_fami_pat_no_colum, Me.AllincomenoDataGridViewTextBoxColumn})
        Me.all_income_datalist.DataSource = Me.AllincometblBindingSource
        Me.all_income_datalist.Location = New System.Drawing.Point(6, 38)
        Me.all_income_datalist.Name = "all_income_datalist"
        Me.all_income_datalist.RowTemplate.Height = 21
        Me.all_income_datalist.Size = New System.Drawing.Size(951, 130)
        Me.all_income_datalist.TabIndex = 1
        '
        'all_in_type_colum
        '
        Me.all_in_type_colum.DataPropertyName = "all_in_type_no"
        Me.all_in_type_colum.HeaderText = "種類"
        Me.all_in_type_colum.Name = "all_in_type_colum"
        Me.all_in_type_colum.Width = 60
        '
        'all_in_fs_no_colum
        '
        Me.all_in_fs_no_colum.DataPropertyName = "all_in_fs_no"
        Me.all_in_fs_no_colum.HeaderText = "対象者"
        Me.all_in_fs_no_colum.Name = "all_in_fs_no_colum"
        Me.all_in_fs_no_colum.Width = 90
        '
        'all_in_startage_colum
        '
        Me.all_in_startage_colum.DataPropertyName = "start_age"
        Me.all_in_startage_colum.HeaderText = "開始年齢"
        Me.all_in_startage_colum.Name = "all_in_startage_colum"
        Me.all_in_startage_colum.Width = 66
        '
        'all_in_disoincome_colum
        '
        Me.all_in_disoincome_colum.DataPropertyName = "disp_income"
        Me.all_in_disoincome_colum.HeaderText = "可処分所得"
        Me.all_in_disoincome_colum.Name = "all_in_disoincome_colum"
        Me.all_in_disoincome_colum.Width = 78
        '
        'all_in_anotherincome_colum
        '
        Me.all_in_anotherincome_colum.DataPropertyName = "another_income"
        Me.all_in_anotherincome_colum.HeaderText = "その他所得"
        Me.all_in_anotherincome_colum.Name = "all_in_anotherincome_colum"
        Me.all_in_anotherincome_colum.Width = 78
        '
        'all_in_endage_colum
        '
        Me.all_in_endage_colum.DataPropertyName = "end_age"
        Me.all_in_endage_colum.HeaderText = "終了年齢"
        Me.all_in_endage_colum.Name = "all_in_endage_colum"
        Me.all_in_endage_colum.Width = 66
        '
        'all_in_memo_colum
        '
        Me.all_in_memo_colum.DataPropertyName = "memo"
        Me.all_in_memo_colum.HeaderText = "メモ"
        Me.all_in_memo_colum.Name = "all_in_memo_colum"
        Me.all_in_memo_colum.Width = 60
        '
        'all_in_growthrate_colum
        '
        Me.all_in_growthrate_colum.DataPropertyName = "growth_rate"
        Me.all_in_growthrate_colum.HeaderText = "上昇率"
        Me.all_in_growthrate_colum.Name = "all_in_growthrate_colum"
        Me.all_in_growthrate_colum.Width = 60
        '
        'allincome_id_colum
        '
        Me.allincome_id_colum.DataPropertyName = "id"
        Me.allincome_id_colum.HeaderText = "id"
        Me.allincome_id_colum.Name = "allincome_id_colum"
        Me.allincome_id_colum.Visible = False
        '
        'allincome_family_no_colum
        '
        Me.allincome_family_no_colum.DataPropertyName = "family_no"
        Me.allincome_family_no_colum.HeaderText = "family_no"
        Me.allincome_family_no_colum.Name = "allincome_family_no_colum"
        Me.allincome_family_no_colum.Visible = False
        '
        'allincome_fami_pat_no_colum
        '
        Me.allincome_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.allincome_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.allincome_fami_pat_no_colum.Name = "allincome_fami_pat_no_colum"
        Me.allincome_fami_pat_no_colum.Visible = False
        '
        'AllincomenoDataGridViewTextBoxColumn
        '
        Me.AllincomenoDataGridViewTextBoxColumn.DataPropertyName = "all_income_no"
        Me.AllincomenoDataGridViewTextBoxColumn.HeaderText = "all_income_no"
        Me.AllincomenoDataGridViewTextBoxColumn.Name = "AllincomenoDataGridViewTextBoxColumn"
        Me.AllincomenoDataGridViewTextBoxColumn.Visible = False
        '
        'all_income_all_panel
        '
        Me.all_income_all_panel.Controls.Add(Me.all_income_allyear_label)
        Me.all_income_all_panel.Controls.Add(Me.all_income_allyear)
        Me.all_income_all_panel.Controls.Add(Me.all_income_allyear_unit_label)
        Me.all_income_all_panel.Controls.Add(Me.all_income_yearall_label)
        Me.all_income_all_panel.Controls.Add(Me.all_income_yearall)
        Me.all_income_all_panel.Controls.Add(Me.all_income_yearall_unit_label)
        Me.all_income_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.all_income_all_panel.Name = "all_income_all_panel"
        Me.all_income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.all_income_all_panel.TabIndex = 2
        '
        'all_income_allyear_label
        '
        Me.all_income_allyear_label.AutoSize = True
        Me.all_income_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.all_income_allyear_label.Name = "all_income_allyear_label"
        Me.all_income_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.all_income_allyear_label.TabIndex = 0
        Me.all_income_allyear_label.Text = "合計金額"
        '
        'all_income_allyear
        '
        Me.all_income_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "all_inc_all", True))
        Me.all_income_allyear.Location = New System.Drawing.Point(55, 3)
        Me.all_income_allyear.Name = "all_income_allyear"
        Me.all_income_allyear.ReadOnly = True
        Me.all_income_allyear.Size = New System.Drawing.Size(90, 19)
        Me.all_income_allyear.TabIndex = 1
        '
        'all_income_allyear_unit_label
        '
        Me.all_income_allyear_unit_label.AutoSize = True
        Me.all_income_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.all_income_allyear_unit_label.Name = "all_income_allyear_unit_label"
        Me.all_income_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.all_income_allyear_unit_label.TabIndex = 2
        Me.all_income_allyear_unit_label.Text = "万円"
        '
        'all_income_yearall_label
        '
        Me.all_income_yearall_label.AutoSize = True
        Me.all_income_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.all_income_yearall_label.Name = "all_income_yearall_label"
        Me.all_income_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.all_income_yearall_label.TabIndex = 3
        Me.all_income_yearall_label.Text = "年間合計"
        '
        'all_income_yearall
        '
        Me.all_income_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "all_inc_yearall", True))
        Me.all_income_yearall.Location = New System.Drawing.Point(235, 3)
        Me.all_income_yearall.Name = "all_income_yearall"
        Me.all_income_yearall.ReadOnly = True
        Me.all_income_yearall.Size = New System.Drawing.Size(90, 19)
        Me.all_income_yearall.TabIndex = 4
        '
        'all_income_yearall_unit_label
        '
        Me.all_income_yearall_unit_label.AutoSize = True
        Me.all_income_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.all_income_yearall_unit_label.Name = "all_income_yearall_unit_label"
        Me.all_income_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.all_income_yearall_unit_label.TabIndex = 5
        Me.all_income_yearall_unit_label.Text = "万円"
        '
        'oth_icome_panel
        '
        Me.oth_icome_panel.Controls.Add(Me.oth_income_group)
        Me.oth_icome_panel.Location = New System.Drawing.Point(3, 228)
        Me.oth_icome_panel.Name = "oth_icome_panel"
        Me.oth_icome_panel.Size = New System.Drawing.Size(969, 221)
        Me.oth_icome_panel.TabIndex = 1
        '
        'oth_income_group
        '
        Me.oth_income_group.Controls.Add(Me.oth_income_chk)
        Me.oth_income_group.Controls.Add(Me.oth_income_datalist)
        Me.oth_income_group.Controls.Add(Me.oth_income_all_panel)
        Me.oth_income_group.Location = New System.Drawing.Point(3, 3)
        Me.oth_income_group.Name = "oth_income_group"
        Me.oth_income_group.Size = New System.Drawing.Size(963, 211)
        Me.oth_income_group.TabIndex = 0
        Me.oth_income_group.TabStop = False
        Me.oth_income_group.Text = " 雑所得 "
        '
        'oth_income_chk
        '
        Me.oth_income_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "oth_income_chk", True))
        Me.oth_income_chk.AutoSize = True
        Me.oth_income_chk.Location = New System.Drawing.Point(6, 20)
        Me.oth_income_chk.Name = "oth_income_chk"
        Me.oth_income_chk.Size = New System.Drawing.Size(65, 16)
        Me.oth_income_chk.TabIndex = 0
        Me.oth_income_chk.Text = "該当なし"
        Me.oth_income_chk.UseVisualStyleBackColor = True
        '
        'oth_income_datalist
        '
        Me.oth_income_datalist.AllowUserToResizeRows = False
        Me.oth_income_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.oth_income_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.othincome_typeno_colum, Me.othincome_fsno_colum, Me.othincome_startage_colum, Me.othincome_dispincome_colum, Me.othincome_anotherincome_colum, Me.othincome_endage_colum, Me.othincome_memo_colum, Me.IdDataGridViewTextBoxColumn9, Me.othincome_family_no_colum, Me.othincome_fami_pat_no_colum, Me.OthincomenoDataGridViewTextBoxColumn})
        Me.oth_income_datalist.DataSource = Me.OthincometblBindingSource
        Me.oth_income_datalist.Location = New System.Drawing.Point(6, 38)
        Me.oth_income_datalist.Name = "oth_income_datalist"
        Me.oth_income_datalist.RowTemplate.Height = 21
        Me.oth_income_datalist.Size = New System.Drawing.Size(951, 130)
        Me.oth_income_datalist.TabIndex = 1
        '
        'othincome_typeno_colum
        '
        Me.othincome_typeno_colum.DataPropertyName = "oth_in_type_no"
        Me.othincome_typeno_colum.HeaderText = "種類"
        Me.othincome_typeno_colum.Name = "othincome_typeno_colum"
        Me.othincome_typeno_colum.Width = 60
        '
        'othincome_fsno_colum
        '
        Me.othincome_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.othincome_fsno_colum.DataPropertyName = "oth_in_fs_no"
        Me.othincome_fsno_colum.DisplayMember = "fam_name"
        Me.othincome_fsno_colum.HeaderText = "対象者"
        Me.othincome_fsno_colum.Name = "othincome_fsno_colum"
        Me.othincome_fsno_colum.ValueMember = "fam_name"
        Me.othincome_fsno_colum.Width = 90
        '
        'othincome_startage_colum
        '
        Me.othincome_startage_colum.DataPropertyName = "start_age"
        Me.othincome_startage_colum.HeaderText = "開始年齢"
        Me.othincome_startage_colum.Name = "othincome_startage_colum"
        Me.othincome_startage_colum.Width = 66
        '
        'othincome_dispincome_colum
        '
        Me.othincome_dispincome_colum.DataPropertyName = "disp_income"
        Me.othincome_dispincome_colum.HeaderText = "可処分所得"
        Me.othincome_dispincome_colum.Name = "othincome_dispincome_colum"
        Me.othincome_dispincome_colum.Width = 78
        '
        'othincome_anotherincome_colum
        '
        Me.othincome_anotherincome_colum.DataPropertyName = "another_income"
        Me.othincome_anotherincome_colum.HeaderText = "その他所得"
        Me.othincome_anotherincome_colum.Name = "othincome_anotherincome_colum"
        Me.othincome_anotherincome_colum.Width = 78
        '
        'othincome_endage_colum
        '
        Me.othincome_endage_colum.DataPropertyName = "end_age"
        Me.othincome_endage_colum.HeaderText = "終了年齢"
        Me.othincome_endage_colum.Name = "othincome_endage_colum"
        Me.othincome_endage_colum.Width = 66
        '
        'othincome_memo_colum
        '
        Me.othincome_memo_colum.DataPropertyName = "memo"
        Me.othincome_memo_colum.HeaderText = "メモ"
        Me.othincome_memo_colum.Name = "othincome_memo_colum"
        Me.othincome_memo_colum.Width = 60
        '
        'IdDataGridViewTextBoxColumn9
        '
        Me.IdDataGridViewTextBoxColumn9.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn9.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn9.Name = "IdDataGridViewTextBoxColumn9"
        Me.IdDataGridViewTextBoxColumn9.Visible = False
        '
        'othincome_family_no_colum
        '
        Me.othincome_family_no_colum.DataPropertyName = "family_no"
        Me.othincome_family_no_colum.HeaderText = "family_no"
        Me.othincome_family_no_colum.Name = "othincome_family_no_colum"
        Me.othincome_family_no_colum.Visible = False
        '
        'othincome_fami_pat_no_colum
        '
        Me.othincome_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.othincome_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.othincome_fami_pat_no_colum.Name = "othincome_fami_pat_no_colum"
        Me.othincome_fami_pat_no_colum.Visible = False
        '
        'OthincomenoDataGridViewTextBoxColumn
        '
        Me.OthincomenoDataGridViewTextBoxColumn.DataPropertyName = "oth_income_no"
        Me.OthincomenoDataGridViewTextBoxColumn.HeaderText = "oth_income_no"
        Me.OthincomenoDataGridViewTextBoxColumn.Name = "OthincomenoDataGridViewTextBoxColumn"
        Me.OthincomenoDataGridViewTextBoxColumn.Visible = False
        '
        'oth_income_all_panel
        '
        Me.oth_income_all_panel.Controls.Add(Me.oth_income_allyear_label)
        Me.oth_income_all_panel.Controls.Add(Me.oth_income_allyear)
        Me.oth_income_all_panel.Controls.Add(Me.oth_income_allyear_unit_label)
        Me.oth_income_all_panel.Controls.Add(Me.oth_income_yearall_label)
        Me.oth_income_all_panel.Controls.Add(Me.oth_income_yearall)
        Me.oth_income_all_panel.Controls.Add(Me.oth_income_yearall_unit_label)
        Me.oth_income_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.oth_income_all_panel.Name = "oth_income_all_panel"
        Me.oth_income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.oth_income_all_panel.TabIndex = 2
        '
        'oth_income_allyear_label
        '
        Me.oth_income_allyear_label.AutoSize = True
        Me.oth_income_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.oth_income_allyear_label.Name = "oth_income_allyear_label"
        Me.oth_income_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.oth_income_allyear_label.TabIndex = 0
        Me.oth_income_allyear_label.Text = "合計金額"
        '
        'oth_income_allyear
        '
        Me.oth_income_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "oth_inc_all", True))
        Me.oth_income_allyear.Location = New System.Drawing.Point(55, 3)
        Me.oth_income_allyear.Name = "oth_income_allyear"
        Me.oth_income_allyear.ReadOnly = True
        Me.oth_income_allyear.Size = New System.Drawing.Size(90, 19)
        Me.oth_income_allyear.TabIndex = 1
        '
        'oth_income_allyear_unit_label
        '
        Me.oth_income_allyear_unit_label.AutoSize = True
        Me.oth_income_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.oth_income_allyear_unit_label.Name = "oth_income_allyear_unit_label"
        Me.oth_income_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.oth_income_allyear_unit_label.TabIndex = 2
        Me.oth_income_allyear_unit_label.Text = "万円"
        '
        'oth_income_yearall_label
        '
        Me.oth_income_yearall_label.AutoSize = True
        Me.oth_income_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.oth_income_yearall_label.Name = "oth_income_yearall_label"
        Me.oth_income_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.oth_income_yearall_label.TabIndex = 3
        Me.oth_income_yearall_label.Text = "年間合計"
        '
        'oth_income_yearall
        '
        Me.oth_income_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "oth_inc_yearall", True))
        Me.oth_income_yearall.Location = New System.Drawing.Point(235, 3)
        Me.oth_income_yearall.Name = "oth_income_yearall"
        Me.oth_income_yearall.ReadOnly = True
        Me.oth_income_yearall.Size = New System.Drawing.Size(90, 19)
        Me.oth_income_yearall.TabIndex = 4
        '
        'oth_income_yearall_unit_label
        '
        Me.oth_income_yearall_unit_label.AutoSize = True
        Me.oth_income_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.oth_income_yearall_unit_label.Name = "oth_income_yearall_unit_label"
        Me.oth_income_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.oth_income_yearall_unit_label.TabIndex = 5
        Me.oth_income_yearall_unit_label.Text = "万円"
        '
        'oth_income_end_panel
        '
        Me.oth_income_end_panel.Location = New System.Drawing.Point(3, 453)
        Me.oth_income_end_panel.Name = "oth_income_end_panel"
        Me.oth_income_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.oth_income_end_panel.TabIndex = 2
        '
        're_interd_panel
        '
        Me.re_interd_panel.Controls.Add(Me.re_interd_group)
        Me.re_interd_panel.Location = New System.Drawing.Point(3, 459)
        Me.re_interd_panel.Name = "re_interd_panel"
        Me.re_interd_panel.Size = New System.Drawing.Size(969, 221)
        Me.re_interd_panel.TabIndex = 3
        '
        're_interd_group
        '
        Me.re_interd_group.Controls.Add(Me.re_interd_chk)
        Me.re_interd_group.Controls.Add(Me.re_interd_datalist)
        Me.re_interd_group.Controls.Add(Me.re_interd_all_panel)
        Me.re_interd_group.Location = New System.Drawing.Point(3, 3)
        Me.re_interd_group.Name = "re_interd_group"
        Me.re_interd_group.Size = New System.Drawing.Size(963, 211)
        Me.re_interd_group.TabIndex = 0
        Me.re_interd_group.TabStop = False
        Me.re_interd_group.Text = " 利子・配当・不動産 "
        '
        're_interd_chk
        '
        Me.re_interd_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "re_interd_chk", True))
        Me.re_interd_chk.AutoSize = True
        Me.re_interd_chk.Location = New System.Drawing.Point(6, 20)
        Me.re_interd_chk.Name = "re_interd_chk"
        Me.re_interd_chk.Size = New System.Drawing.Size(65, 16)
        Me.re_interd_chk.TabIndex = 0
        Me.re_interd_chk.Text = "該当なし"
        Me.re_interd_chk.UseVisualStyleBackColor = True
        '
        're_interd_datalist
        '
        Me.re_interd_datalist.AllowUserToResizeRows = False
        Me.re_interd_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.re_interd_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.reinterd_mno_colum, Me.reinterd_fsno_colum, Me.reinterd_startage_colum, Me.reinterd_dispincome_colum, Me.reinterd_endage_colum, Me.reinterd_memo_colum, Me.IdDataGridViewTextBoxColumn8, Me.reinterd_family_no_colum, Me.reinterd_fami_pat_no_colum, Me.ReinterdnoDataGridViewTextBoxColumn})
        Me.re_interd_datalist.DataSource = Me.ReinterdtblBindingSource
        Me.re_interd_datalist.Location = New System.Drawing.Point(6, 38)
        Me.re_interd_datalist.Name = "re_interd_datalist"
        Me.re_interd_datalist.RowTemplate.Height = 21
        Me.re_interd_datalist.Size = New System.Drawing.Size(951, 130)
        Me.re_interd_datalist.TabIndex = 1
        '
        'reinterd_mno_colum
        '
        Me.reinterd_mno_colum.DataSource = Me.ReinterdmstBindingSource
        Me.reinterd_mno_colum.DataPropertyName = "re_interd_mno"
        Me.reinterd_mno_colum.DisplayMember = "re_interd_name"
        Me.reinterd_mno_colum.HeaderText = "種類"
        Me.reinterd_mno_colum.Name = "reinterd_mno_colum"
        Me.reinterd_mno_colum.ValueMember = "re_interd_name"
        Me.reinterd_mno_colum.Width = 60
        '
        'reinterd_fsno_colum
        '
        Me.reinterd_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.reinterd_fsno_colum.DataPropertyName = "re_interd_fs_no"
        Me.reinterd_fsno_colum.DisplayMember = "fam_name"
        Me.reinterd_fsno_colum.HeaderText = "対象者"
        Me.reinterd_fsno_colum.Name = "reinterd_fsno_colum"
        Me.reinterd_fsno_colum.ValueMember = "fam_name"
        Me.reinterd_fsno_colum.Width = 90
        '
        'reinterd_startage_colum
        '
        Me.reinterd_startage_colum.DataPropertyName = "start_age"
        Me.reinterd_startage_colum.HeaderText = "開始年齢"
        Me.reinterd_startage_colum.Name = "reinterd_startage_colum"
        Me.reinterd_startage_colum.Width = 66
        '
        'reinterd_dispincome_colum
        '
        Me.reinterd_dispincome_colum.DataPropertyName = "disp_income"
        Me.reinterd_dispincome_colum.HeaderText = "可処分所得"
        Me.reinterd_dispincome_colum.Name = "reinterd_dispincome_colum"
        Me.reinterd_dispincome_colum.Width = 78
        '
        'reinterd_endage_colum
        '
        Me.reinterd_endage_colum.DataPropertyName = "end_age"
        Me.reinterd_endage_colum.HeaderText = "終了年齢"
        Me.reinterd_endage_colum.Name = "reinterd_endage_colum"
        Me.reinterd_endage_colum.Width = 66
        '
        'reinterd_memo_colum
        '
        Me.reinterd_memo_colum.DataPropertyName = "memo"
        Me.reinterd_memo_colum.HeaderText = "メモ"
        Me.reinterd_memo_colum.Name = "reinterd_memo_colum"
        Me.reinterd_memo_colum.Width = 60
        '
        'IdDataGridViewTextBoxColumn8
        '
        Me.IdDataGridViewTextBoxColumn8.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn8.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn8.Name = "IdDataGridViewTextBoxColumn8"
        Me.IdDataGridViewTextBoxColumn8.Visible = False
        '
        'reinterd_family_no_colum
        '
        Me.reinterd_family_no_colum.DataPropertyName = "family_no"
        Me.reinterd_family_no_colum.HeaderText = "family_no"
        Me.reinterd_family_no_colum.Name = "reinterd_family_no_colum"
        Me.reinterd_family_no_colum.Visible = False
        '
        'reinterd_fami_pat_no_colum
        '
        Me.reinterd_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.reinterd_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.reinterd_fami_pat_no_colum.Name = "reinterd_fami_pat_no_colum"
        Me.reinterd_fami_pat_no_colum.Visible = False
        '
        'ReinterdnoDataGridViewTextBoxColumn
        '
        Me.ReinterdnoDataGridViewTextBoxColumn.DataPropertyName = "re_interd_no"
        Me.ReinterdnoDataGridViewTextBoxColumn.HeaderText = "re_interd_no"
        Me.ReinterdnoDataGridViewTextBoxColumn.Name = "ReinterdnoDataGridViewTextBoxColumn"
        Me.ReinterdnoDataGridViewTextBoxColumn.Visible = False
        '
        're_interd_all_panel
        '
        Me.re_interd_all_panel.Controls.Add(Me.re_interd_allyear_label)
        Me.re_interd_all_panel.Controls.Add(Me.re_interd_allyear)
        Me.re_interd_all_panel.Controls.Add(Me.re_interd_allyear_unit_label)
        Me.re_interd_all_panel.Controls.Add(Me.re_interd_yearall_label)
        Me.re_interd_all_panel.Controls.Add(Me.re_interd_yearall)
        Me.re_interd_all_panel.Controls.Add(Me.re_interd_yearall_unit_label)
        Me.re_interd_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.re_interd_all_panel.Name = "re_interd_all_panel"
        Me.re_interd_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.re_interd_all_panel.TabIndex = 2
        '
        're_interd_allyear_label
        '
        Me.re_interd_allyear_label.AutoSize = True
        Me.re_interd_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.re_interd_allyear_label.Name = "re_interd_allyear_label"
        Me.re_interd_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.re_interd_allyear_label.TabIndex = 0
        Me.re_interd_allyear_label.Text = "合計金額"
        '
        're_interd_allyear
        '
        Me.re_interd_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "re_int_all", True))
        Me.re_interd_allyear.Location = New System.Drawing.Point(55, 3)
        Me.re_interd_allyear.Name = "re_interd_allyear"
        Me.re_interd_allyear.ReadOnly = True
        Me.re_interd_allyear.Size = New System.Drawing.Size(90, 19)
        Me.re_interd_allyear.TabIndex = 1
        '
        're_interd_allyear_unit_label
        '
        Me.re_interd_allyear_unit_label.AutoSize = True
        Me.re_interd_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.re_interd_allyear_unit_label.Name = "re_interd_allyear_unit_label"
        Me.re_interd_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.re_interd_allyear_unit_label.TabIndex = 2
        Me.re_interd_allyear_unit_label.Text = "万円"
        '
        're_interd_yearall_label
        '
        Me.re_interd_yearall_label.AutoSize = True
        Me.re_interd_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.re_interd_yearall_label.Name = "re_interd_yearall_label"
        Me.re_interd_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.re_interd_yearall_label.TabIndex = 3
        Me.re_interd_yearall_label.Text = "年間合計"
        '
        're_interd_yearall
        '
        Me.re_interd_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "re_int_yearall", True))
        Me.re_interd_yearall.Location = New System.Drawing.Point(235, 3)
        Me.re_interd_yearall.Name = "re_interd_yearall"
        Me.re_interd_yearall.ReadOnly = True
        Me.re_interd_yearall.Size = New System.Drawing.Size(90, 19)
        Me.re_interd_yearall.TabIndex = 4
        '
        're_interd_yearall_unit_label
        '
        Me.re_interd_yearall_unit_label.AutoSize = True
        Me.re_interd_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.re_interd_yearall_unit_label.Name = "re_interd_yearall_unit_label"
        Me.re_interd_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.re_interd_yearall_unit_label.TabIndex = 5
        Me.re_interd_yearall_unit_label.Text = "万円"
        '
        'tmp_income_panel
        '
        Me.tmp_income_panel.Controls.Add(Me.tmp_income_group)
        Me.tmp_income_panel.Location = New System.Drawing.Point(3, 684)
        Me.tmp_income_panel.Name = "tmp_income_panel"
        Me.tmp_income_panel.Size = New System.Drawing.Size(969, 221)
        Me.tmp_income_panel.TabIndex = 4
        '
        'tmp_income_group
        '
        Me.tmp_income_group.Controls.Add(Me.tmp_income_chk)
        Me.tmp_income_group.Controls.Add(Me.tmp_income_datalist)
        Me.tmp_income_group.Controls.Add(Me.tmp_income_all_panel)
        Me.tmp_income_group.Location = New System.Drawing.Point(3, 3)
        Me.tmp_income_group.Name = "tmp_income_group"
        Me.tmp_income_group.Size = New System.Drawing.Size(963, 211)
        Me.tmp_income_group.TabIndex = 0
        Me.tmp_income_group.TabStop = False
        Me.tmp_income_group.Text = " 一時的な収入 "
        '
        'tmp_income_chk
        '
        Me.tmp_income_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "tmp_income_chk", True))
        Me.tmp_income_chk.AutoSize = True
        Me.tmp_income_chk.Location = New System.Drawing.Point(6, 20)
        Me.tmp_income_chk.Name = "tmp_income_chk"
        Me.tmp_income_chk.Size = New System.Drawing.Size(65, 16)
        Me.tmp_income_chk.TabIndex = 0
        Me.tmp_income_chk.Text = "該当なし"
        Me.tmp_income_chk.UseVisualStyleBackColor = True
        '
        'tmp_income_datalist
        '
        Me.tmp_income_datalist.AllowUserToResizeRows = False
        Me.tmp_income_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tmp_income_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tmpincome_mno_colum, Me.tmpincome_fsno_colum, Me.tmpincome_startage_colum, Me.tmpincome_dispincome_colum, Me.tmpincome_memo_colum, Me.IdDataGridViewTextBoxColumn7, Me.tmpincome_family_no_colum, Me.tmpincome_fami_pat_no_colum, Me.TmpimcomenoDataGridViewTextBoxColumn, Me.EndageDataGridViewTextBoxColumn})
        Me.tmp_income_datalist.DataSource = Me.TmpimcometblBindingSource
        Me.tmp_income_datalist.Location = New System.Drawing.Point(6, 38)
        Me.tmp_income_datalist.Name = "tmp_income_datalist"
        Me.tmp_income_datalist.RowTemplate.Height = 21
        Me.tmp_income_datalist.Size = New System.Drawing.Size(951, 130)
        Me.tmp_income_datalist.TabIndex = 1
        '
        'tmpincome_mno_colum
        '
        Me.tmpincome_mno_colum.DataSource = Me.TmpincomemstBindingSource
        Me.tmpincome_mno_colum.DataPropertyName = "tmp_income_mno"
        Me.tmpincome_mno_colum.DisplayMember = "tmp_income"
        Me.tmpincome_mno_colum.HeaderText = "種類"
        Me.tmpincome_mno_colum.Name = "tmpincome_mno_colum"
        Me.tmpincome_mno_colum.ValueMember = "tmp_income"
        Me.tmpincome_mno_colum.Width = 60
        '
        'tmpincome_fsno_colum
        '
        Me.tmpincome_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.tmpincome_fsno_colum.DataPropertyName = "tmp_imcome_fs_no"
        Me.tmpincome_fsno_colum.DisplayMember = "fam_name"
        Me.tmpincome_fsno_colum.HeaderText = "対象者"
        Me.tmpincome_fsno_colum.Name = "tmpincome_fsno_colum"
        Me.tmpincome_fsno_colum.ValueMember = "fam_name"
        Me.tmpincome_fsno_colum.Width = 90
        '
        'tmpincome_startage_colum
        '
        Me.tmpincome_startage_colum.DataPropertyName = "start_age"
        Me.tmpincome_startage_colum.HeaderText = "開始年齢"
        Me.tmpincome_startage_colum.Name = "tmpincome_startage_colum"
        Me.tmpincome_startage_colum.Width = 66
        '
        'tmpincome_dispincome_colum
        '
        Me.tmpincome_dispincome_colum.DataPropertyName = "disp_income"
        Me.tmpincome_dispincome_colum.HeaderText = "可処分所得"
        Me.tmpincome_dispincome_colum.Name = "tmpincome_dispincome_colum"
        Me.tmpincome_dispincome_colum.Width = 78
        '
        'tmpincome_memo_colum
        '
        Me.tmpincome_memo_colum.DataPropertyName = "memo"
        Me.tmpincome_memo_colum.HeaderText = "メモ"
        Me.tmpincome_memo_colum.Name = "tmpincome_memo_colum"
        Me.tmpincome_memo_colum.Width = 60
        '
        'IdDataGridViewTextBoxColumn7
        '
        Me.IdDataGridViewTextBoxColumn7.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn7.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn7.Name = "IdDataGridViewTextBoxColumn7"
        Me.IdDataGridViewTextBoxColumn7.Visible = False
        '
        'tmpincome_family_no_colum
        '
        Me.tmpincome_family_no_colum.DataPropertyName = "family_no"
        Me.tmpincome_family_no_colum.HeaderText = "family_no"
        Me.tmpincome_family_no_colum.Name = "tmpincome_family_no_colum"
        Me.tmpincome_family_no_colum.Visible = False
        '
        'tmpincome_fami_pat_no_colum
        '
        Me.tmpincome_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.tmpincome_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.tmpincome_fami_pat_no_colum.Name = "tmpincome_fami_pat_no_colum"
        Me.tmpincome_fami_pat_no_colum.Visible = False
        '
        'TmpimcomenoDataGridViewTextBoxColumn
        '
        Me.TmpimcomenoDataGridViewTextBoxColumn.DataPropertyName = "tmp_imcome_no"
        Me.TmpimcomenoDataGridViewTextBoxColumn.HeaderText = "tmp_imcome_no"
        Me.TmpimcomenoDataGridViewTextBoxColumn.Name = "TmpimcomenoDataGridViewTextBoxColumn"
        Me.TmpimcomenoDataGridViewTextBoxColumn.Visible = False
        '
        'EndageDataGridViewTextBoxColumn
        '
        Me.EndageDataGridViewTextBoxColumn.DataPropertyName = "end_age"
        Me.EndageDataGridViewTextBoxColumn.HeaderText = "終了年齢"
        Me.EndageDataGridViewTextBoxColumn.Name = "EndageDataGridViewTextBoxColumn"
        Me.EndageDataGridViewTextBoxColumn.Visible = False
        '
        'tmp_income_all_panel
        '
        Me.tmp_income_all_panel.Controls.Add(Me.tmp_income_allyear_label)
        Me.tmp_income_all_panel.Controls.Add(Me.tmp_income_allyear)
        Me.tmp_income_all_panel.Controls.Add(Me.tmp_income_allyear_unit_label)
        Me.tmp_income_all_panel.Controls.Add(Me.tmp_income_yearall_label)
        Me.tmp_income_all_panel.Controls.Add(Me.tmp_income_yearall)
        Me.tmp_income_all_panel.Controls.Add(Me.tmp_income_yearall_unit_label)
        Me.tmp_income_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.tmp_income_all_panel.Name = "tmp_income_all_panel"
        Me.tmp_income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.tmp_income_all_panel.TabIndex = 2
        '
        'tmp_income_allyear_label
        '
        Me.tmp_income_allyear_label.AutoSize = True
        Me.tmp_income_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.tmp_income_allyear_label.Name = "tmp_income_allyear_label"
        Me.tmp_income_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.tmp_income_allyear_label.TabIndex = 0
        Me.tmp_income_allyear_label.Text = "合計金額"
        '
        'tmp_income_allyear
        '
        Me.tmp_income_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "tmp_inc_all", True))
        Me.tmp_income_allyear.Location = New System.Drawing.Point(55, 3)
        Me.tmp_income_allyear.Name = "tmp_income_allyear"
        Me.tmp_income_allyear.ReadOnly = True
        Me.tmp_income_allyear.Size = New System.Drawing.Size(90, 19)
        Me.tmp_income_allyear.TabIndex = 1
        '
        'tmp_income_allyear_unit_label
        '
        Me.tmp_income_allyear_unit_label.AutoSize = True
        Me.tmp_income_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.tmp_income_allyear_unit_label.Name = "tmp_income_allyear_unit_label"
        Me.tmp_income_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.tmp_income_allyear_unit_label.TabIndex = 2
        Me.tmp_income_allyear_unit_label.Text = "万円"
        '
        'tmp_income_yearall_label
        '
        Me.tmp_income_yearall_label.AutoSize = True
        Me.tmp_income_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.tmp_income_yearall_label.Name = "tmp_income_yearall_label"
        Me.tmp_income_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.tmp_income_yearall_label.TabIndex = 3
        Me.tmp_income_yearall_label.Text = "年間合計"
        '
        'tmp_income_yearall
        '
        Me.tmp_income_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "tmp_inc_yearall", True))
        Me.tmp_income_yearall.Location = New System.Drawing.Point(235, 3)
        Me.tmp_income_yearall.Name = "tmp_income_yearall"
        Me.tmp_income_yearall.ReadOnly = True
        Me.tmp_income_yearall.Size = New System.Drawing.Size(90, 19)
        Me.tmp_income_yearall.TabIndex = 4
        '
        'tmp_income_yearall_unit_label
        '
        Me.tmp_income_yearall_unit_label.AutoSize = True
        Me.tmp_income_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.tmp_income_yearall_unit_label.Name = "tmp_income_yearall_unit_label"
        Me.tmp_income_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.tmp_income_yearall_unit_label.TabIndex = 5
        Me.tmp_income_yearall_unit_label.Text = "万円"
        '
        'tmp_income_end_panel
        '
        Me.tmp_income_end_panel.Location = New System.Drawing.Point(3, 909)
        Me.tmp_income_end_panel.Name = "tmp_income_end_panel"
        Me.tmp_income_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.tmp_income_end_panel.TabIndex = 5
        '
        'ano_income_panel
        '
        Me.ano_income_panel.Controls.Add(Me.ano_income_group)
        Me.ano_income_panel.Location = New System.Drawing.Point(3, 915)
        Me.ano_income_panel.Name = "ano_income_panel"
        Me.ano_income_panel.Size = New System.Drawing.Size(969, 221)
        Me.ano_income_panel.TabIndex = 6
        '
        'ano_income_group
        '
        Me.ano_income_group.Controls.Add(Me.ano_income_chk)
        Me.ano_income_group.Controls.Add(Me.ano_income_datalist)
        Me.ano_income_group.Controls.Add(Me.ano_income_all_panel)
        Me.ano_income_group.Location = New System.Drawing.Point(3, 3)
        Me.ano_income_group.Name = "ano_income_group"
        Me.ano_income_group.Size = New System.Drawing.Size(963, 211)
        Me.ano_income_group.TabIndex = 0
        Me.ano_income_group.TabStop = False
        Me.ano_income_group.Text = " その他収入 "
        '
        'ano_income_chk
        '
        Me.ano_income_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "ano_income_chk", True))
        Me.ano_income_chk.AutoSize = True
        Me.ano_income_chk.Location = New System.Drawing.Point(6, 20)
        Me.ano_income_chk.Name = "ano_income_chk"
        Me.ano_income_chk.Size = New System.Drawing.Size(65, 16)
        Me.ano_income_chk.TabIndex = 0
        Me.ano_income_chk.Text = "該当なし"
        Me.ano_income_chk.UseVisualStyleBackColor = True
        '
        'ano_income_datalist
        '
        Me.ano_income_datalist.AllowUserToResizeRows = False
        Me.ano_income_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ano_income_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.anoincome_name_colum, Me.anoincome_fsno_colum, Me.anoincome_startage_colum, Me.anoincome_dispincome_colum, Me.anoincome_endage_colum, Me.anoincome_memo_colum, Me.anoincome_fam_pat_no_colum, Me.IdDataGridViewTextBoxColumn6, Me.anoincome_family_no_colum, Me.AnoimcomenoDataGridViewTextBoxColumn})
        Me.ano_income_datalist.DataSource = Me.AnoimcometblBindingSource
        Me.ano_income_datalist.Location = New System.Drawing.Point(6, 38)
        Me.ano_income_datalist.Name = "ano_income_datalist"
        Me.ano_income_datalist.RowTemplate.Height = 21
        Me.ano_income_datalist.Size = New System.Drawing.Size(951, 130)
        Me.ano_income_datalist.TabIndex = 1
        '
        'anoincome_name_colum
        '
        Me.anoincome_name_colum.DataPropertyName = "ano_imcome_name"
        Me.anoincome_name_colum.HeaderText = "収入名"
        Me.anoincome_name_colum.Name = "anoincome_name_colum"
        Me.anoincome_name_colum.Width = 60
        '
        'anoincome_fsno_colum
        '
        Me.anoincome_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.anoincome_fsno_colum.DataPropertyName = "ano_imcome_fs_no"
        Me.anoincome_fsno_colum.DisplayMember = "fam_name"
        Me.anoincome_fsno_colum.HeaderText = "対象者"
        Me.anoincome_fsno_colum.Name = "anoincome_fsno_colum"
        Me.anoincome_fsno_colum.ValueMember = "fam_name"
        Me.anoincome_fsno_colum.Width = 90
        '
        'anoincome_startage_colum
        '
        Me.anoincome_startage_colum.DataPropertyName = "start_age"
        Me.anoincome_startage_colum.HeaderText = "開始年齢"
        Me.anoincome_startage_colum.Name = "anoincome_startage_colum"
        Me.anoincome_startage_colum.Width = 66
        '
        'anoincome_dispincome_colum
        '
        Me.anoincome_dispincome_colum.DataPropertyName = "disp_income"
        Me.anoincome_dispincome_colum.HeaderText = "可処分所得"
        Me.anoincome_dispincome_colum.Name = "anoincome_dispincome_colum"
        Me.anoincome_dispincome_colum.Width = 78
        '
        'anoincome_endage_colum
        '
        Me.anoincome_endage_colum.DataPropertyName = "end_age"
        Me.anoincome_endage_colum.HeaderText = "終了年齢"
        Me.anoincome_endage_colum.Name = "anoincome_endage_colum"
        Me.anoincome_endage_colum.Width = 66
        '
        'anoincome_memo_colum
        '
        Me.anoincome_memo_colum.DataPropertyName = "memo"
        Me.anoincome_memo_colum.HeaderText = "メモ"
        Me.anoincome_memo_colum.Name = "anoincome_memo_colum"
        Me.anoincome_memo_colum.Width = 60
        '
        'anoincome_fam_pat_no_colum
        '
        Me.anoincome_fam_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.anoincome_fam_pat_no_colum.HeaderText = "fami_pat_no"
        Me.anoincome_fam_pat_no_colum.Name = "anoincome_fam_pat_no_colum"
        Me.anoincome_fam_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn6
        '
        Me.IdDataGridViewTextBoxColumn6.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn6.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn6.Name = "IdDataGridViewTextBoxColumn6"
        Me.IdDataGridViewTextBoxColumn6.Visible = False
        '
        'anoincome_family_no_colum
        '
        Me.anoincome_family_no_colum.DataPropertyName = "family_no"
        Me.anoincome_family_no_colum.HeaderText = "family_no"
        Me.anoincome_family_no_colum.Name = "anoincome_family_no_colum"
        Me.anoincome_family_no_colum.Visible = False
        '
        'AnoimcomenoDataGridViewTextBoxColumn
        '
        Me.AnoimcomenoDataGridViewTextBoxColumn.DataPropertyName = "ano_imcome_no"
        Me.AnoimcomenoDataGridViewTextBoxColumn.HeaderText = "ano_imcome_no"
        Me.AnoimcomenoDataGridViewTextBoxColumn.Name = "AnoimcomenoDataGridViewTextBoxColumn"
        Me.AnoimcomenoDataGridViewTextBoxColumn.Visible = False
        '
        'ano_income_all_panel
        '
        Me.ano_income_all_panel.Controls.Add(Me.ano_income_allyear_label)
        Me.ano_income_all_panel.Controls.Add(Me.ano_income_allyear)
        Me.ano_income_all_panel.Controls.Add(Me.ano_income_allyear_unit_label)
        Me.ano_income_all_panel.Controls.Add(Me.ano_income_yearall_label)
        Me.ano_income_all_panel.Controls.Add(Me.ano_income_yearall)
        Me.ano_income_all_panel.Controls.Add(Me.ano_income_yearall_unit_label)
        Me.ano_income_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.ano_income_all_panel.Name = "ano_income_all_panel"
        Me.ano_income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.ano_income_all_panel.TabIndex = 2
        '
        'ano_income_allyear_label
        '
        Me.ano_income_allyear_label.AutoSize = True
        Me.ano_income_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.ano_income_allyear_label.Name = "ano_income_allyear_label"
        Me.ano_income_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.ano_income_allyear_label.TabIndex = 0
        Me.ano_income_allyear_label.Text = "合計金額"
        '
        'ano_income_allyear
        '
        Me.ano_income_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "ano_inc_all", True))
        Me.ano_income_allyear.Location = New System.Drawing.Point(55, 3)
        Me.ano_income_allyear.Name = "ano_income_allyear"
        Me.ano_income_allyear.ReadOnly = True
        Me.ano_income_allyear.Size = New System.Drawing.Size(90, 19)
        Me.ano_income_allyear.TabIndex = 1
        '
        'ano_income_allyear_unit_label
        '
        Me.ano_income_allyear_unit_label.AutoSize = True
        Me.ano_income_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.ano_income_allyear_unit_label.Name = "ano_income_allyear_unit_label"
        Me.ano_income_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.ano_income_allyear_unit_label.TabIndex = 2
        Me.ano_income_allyear_unit_label.Text = "万円"
        '
        'ano_income_yearall_label
        '
        Me.ano_income_yearall_label.AutoSize = True
        Me.ano_income_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.ano_income_yearall_label.Name = "ano_income_yearall_label"
        Me.ano_income_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.ano_income_yearall_label.TabIndex = 3
        Me.ano_income_yearall_label.Text = "年間合計"
        '
        'ano_income_yearall
        '
        Me.ano_income_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "ano_inc_yearall", True))
        Me.ano_income_yearall.Location = New System.Drawing.Point(235, 3)
        Me.ano_income_yearall.Name = "ano_income_yearall"
        Me.ano_income_yearall.ReadOnly = True
        Me.ano_income_yearall.Size = New System.Drawing.Size(90, 19)
        Me.ano_income_yearall.TabIndex = 4
        '
        'ano_income_yearall_unit_label
        '
        Me.ano_income_yearall_unit_label.AutoSize = True
        Me.ano_income_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.ano_income_yearall_unit_label.Name = "ano_income_yearall_unit_label"
        Me.ano_income_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.ano_income_yearall_unit_label.TabIndex = 5
        Me.ano_income_yearall_unit_label.Text = "万円"
        '
        'ano_income_end_panel
        '
        Me.ano_income_end_panel.Location = New System.Drawing.Point(3, 1140)
        Me.ano_income_end_panel.Name = "ano_income_end_panel"
        Me.ano_income_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.ano_income_end_panel.TabIndex = 7
        '
        'soc_ins_panel
        '
        Me.soc_ins_panel.Controls.Add(Me.soc_ins_group)
        Me.soc_ins_panel.Location = New System.Drawing.Point(3, 1146)
        Me.soc_ins_panel.Name = "soc_ins_panel"
        Me.soc_ins_panel.Size = New System.Drawing.Size(969, 221)
        Me.soc_ins_panel.TabIndex = 8
        '
        'soc_ins_group
        '
        Me.soc_ins_group.Controls.Add(Me.soc_ins_chk)
        Me.soc_ins_group.Controls.Add(Me.soc_ins_datalist)
        Me.soc_ins_group.Controls.Add(Me.soc_ins_all_panel)
        Me.soc_ins_group.Location = New System.Drawing.Point(3, 3)
        Me.soc_ins_group.Name = "soc_ins_group"
        Me.soc_ins_group.Size = New System.Drawing.Size(963, 211)
        Me.soc_ins_group.TabIndex = 0
        Me.soc_ins_group.TabStop = False
        Me.soc_ins_group.Text = " 社会保険 "
        '
        'soc_ins_chk
        '
        Me.soc_ins_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "soc_ins_chk", True))
        Me.soc_ins_chk.AutoSize = True
        Me.soc_ins_chk.Location = New System.Drawing.Point(6, 20)
        Me.soc_ins_chk.Name = "soc_ins_chk"
        Me.soc_ins_chk.Size = New System.Drawing.Size(65, 16)
        Me.soc_ins_chk.TabIndex = 0
        Me.soc_ins_chk.Text = "該当なし"
        Me.soc_ins_chk.UseVisualStyleBackColor = True
        '
        'soc_ins_datalist
        '
        Me.soc_ins_datalist.AllowUserToResizeRows = False
        Me.soc_ins_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.soc_ins_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.socins_fsno_colum, Me.socins_socinsval_colum, Me.socins_growthrate_colum, Me.socins_startage_colum, Me.socins_endage_colum, Me.socins_family_no_colum, Me.socins_fami_pat_no_colum, Me.IdDataGridViewTextBoxColumn24, Me.SocinsnoDataGridViewTextBoxColumn})
        Me.soc_ins_datalist.DataSource = Me.SocinstblBindingSource
        Me.soc_ins_datalist.Location = New System.Drawing.Point(6, 38)
        Me.soc_ins_datalist.Name = "soc_ins_datalist"
        Me.soc_ins_datalist.RowTemplate.Height = 21
        Me.soc_ins_datalist.Size = New System.Drawing.Size(951, 130)
        Me.soc_ins_datalist.TabIndex = 1
        '
        'socins_fsno_colum
        '
        Me.socins_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.socins_fsno_colum.DataPropertyName = "soc_ins_fs_no"
        Me.socins_fsno_colum.DisplayMember = "fam_name"
        Me.socins_fsno_colum.HeaderText = "対象者"
        Me.socins_fsno_colum.Name = "socins_fsno_colum"
        Me.socins_fsno_colum.ValueMember = "fam_name"
        Me.socins_fsno_colum.Width = 90
        '
        'socins_socinsval_colum
        '
        Me.socins_socinsval_colum.DataPropertyName = "soc_ins_val"
        Me.socins_socinsval_colum.HeaderText = "社会保険料"
        Me.socins_socinsval_colum.Name = "socins_socinsval_colum"
        Me.socins_socinsval_colum.Width = 78
        '
        'socins_growthrate_colum
        '
        Me.socins_growthrate_colum.DataPropertyName = "growth_rate"
        Me.socins_growthrate_colum.HeaderText = "上昇率"
        Me.socins_growthrate_colum.Name = "socins_growthrate_colum"
        Me.socins_growthrate_colum.Width = 60
        '
        'socins_startage_colum
        '
        Me.socins_startage_colum.DataPropertyName = "start_age"
        Me.socins_startage_colum.HeaderText = "開始年齢"
        Me.socins_startage_colum.Name = "socins_startage_colum"
        Me.socins_startage_colum.Width = 66
        '
        'socins_endage_colum
        '
        Me.socins_endage_colum.DataPropertyName = "end_age"
        Me.socins_endage_colum.HeaderText = "終了年齢"
        Me.socins_endage_colum.Name = "socins_endage_colum"
        Me.socins_endage_colum.Width = 66
        '
        'socins_family_no_colum
        '
        Me.socins_family_no_colum.DataPropertyName = "family_no"
        Me.socins_family_no_colum.HeaderText = "family_no"
        Me.socins_family_no_colum.Name = "socins_family_no_colum"
        Me.socins_family_no_colum.Visible = False
        '
        'socins_fami_pat_no_colum
        '
        Me.socins_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.socins_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.socins_fami_pat_no_colum.Name = "socins_fami_pat_no_colum"
        Me.socins_fami_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn24
        '
        Me.IdDataGridViewTextBoxColumn24.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn24.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn24.Name = "IdDataGridViewTextBoxColumn24"
        Me.IdDataGridViewTextBoxColumn24.Visible = False
        '
        'SocinsnoDataGridViewTextBoxColumn
        '
        Me.SocinsnoDataGridViewTextBoxColumn.DataPropertyName = "soc_ins_no"
        Me.SocinsnoDataGridViewTextBoxColumn.HeaderText = "soc_ins_no"
        Me.SocinsnoDataGridViewTextBoxColumn.Name = "SocinsnoDataGridViewTextBoxColumn"
        Me.SocinsnoDataGridViewTextBoxColumn.Visible = False
        '
        'soc_ins_all_panel
        '
        Me.soc_ins_all_panel.Controls.Add(Me.soc_ins_allyear_label)
        Me.soc_ins_all_panel.Controls.Add(Me.soc_ins_allyear)
        Me.soc_ins_all_panel.Controls.Add(Me.soc_ins_allyear_unit_label)
        Me.soc_ins_all_panel.Controls.Add(Me.soc_ins_yearall_label)
        Me.soc_ins_all_panel.Controls.Add(Me.soc_ins_yearall)
        Me.soc_ins_all_panel.Controls.Add(Me.soc_ins_yearall_unit_label)
        Me.soc_ins_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.soc_ins_all_panel.Name = "soc_ins_all_panel"
        Me.soc_ins_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.soc_ins_all_panel.TabIndex = 2
        '
        'soc_ins_allyear_label
        '
        Me.soc_ins_allyear_label.AutoSize = True
        Me.soc_ins_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.soc_ins_allyear_label.Name = "soc_ins_allyear_label"
        Me.soc_ins_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.soc_ins_allyear_label.TabIndex = 0
        Me.soc_ins_allyear_label.Text = "合計金額"
        '
        'soc_ins_allyear
        '
        Me.soc_ins_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "soc_ins_all", True))
        Me.soc_ins_allyear.Location = New System.Drawing.Point(55, 3)
        Me.soc_ins_allyear.Name = "soc_ins_allyear"
        Me.soc_ins_allyear.ReadOnly = True
        Me.soc_ins_allyear.Size = New System.Drawing.Size(90, 19)
        Me.soc_ins_allyear.TabIndex = 1
        '
        'soc_ins_allyear_unit_label
        '
        Me.soc_ins_allyear_unit_label.AutoSize = True
        Me.soc_ins_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.soc_ins_allyear_unit_label.Name = "soc_ins_allyear_unit_label"
        Me.soc_ins_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.soc_ins_allyear_unit_label.TabIndex = 2
        Me.soc_ins_allyear_unit_label.Text = "万円"
        '
        'soc_ins_yearall_label
        '
        Me.soc_ins_yearall_label.AutoSize = True
        Me.soc_ins_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.soc_ins_yearall_label.Name = "soc_ins_yearall_label"
        Me.soc_ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.soc_ins_yearall_label.TabIndex = 3
        Me.soc_ins_yearall_label.Text = "年間合計"
        '
        'soc_ins_yearall
        '
        Me.soc_ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "soc_ins_yearall", True))
        Me.soc_ins_yearall.Location = New System.Drawing.Point(235, 3)
        Me.soc_ins_yearall.Name = "soc_ins_yearall"
        Me.soc_ins_yearall.ReadOnly = True
        Me.soc_ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.soc_ins_yearall.TabIndex = 4
        '
        'soc_ins_yearall_unit_label
        '
        Me.soc_ins_yearall_unit_label.AutoSize = True
        Me.soc_ins_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.soc_ins_yearall_unit_label.Name = "soc_ins_yearall_unit_label"
        Me.soc_ins_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.soc_ins_yearall_unit_label.TabIndex = 5
        Me.soc_ins_yearall_unit_label.Text = "万円"
        '
        'tax_panel
        '
        Me.tax_panel.Controls.Add(Me.tax_group)
        Me.tax_panel.Location = New System.Drawing.Point(3, 1371)
        Me.tax_panel.Name = "tax_panel"
        Me.tax_panel.Size = New System.Drawing.Size(969, 221)
        Me.tax_panel.TabIndex = 9
        '
        'tax_group
        '
        Me.tax_group.Controls.Add(Me.tax_chk)
        Me.tax_group.Controls.Add(Me.tax_datalist)
        Me.tax_group.Controls.Add(Me.tax_all_panel)
        Me.tax_group.Location = New System.Drawing.Point(3, 3)
        Me.tax_group.Name = "tax_group"
        Me.tax_group.Size = New System.Drawing.Size(963, 211)
        Me.tax_group.TabIndex = 0
        Me.tax_group.TabStop = False
        Me.tax_group.Text = " 税金 "
        '
        'tax_chk
        '
        Me.tax_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "tax_chk", True))
        Me.tax_chk.AutoSize = True
        Me.tax_chk.Location = New System.Drawing.Point(6, 20)
        Me.tax_chk.Name = "tax_chk"
        Me.tax_chk.Size = New System.Drawing.Size(65, 16)
        Me.tax_chk.TabIndex = 0
        Me.tax_chk.Text = "該当なし"
        Me.tax_chk.UseVisualStyleBackColor = True
        '
        'tax_datalist
        '
        Me.tax_datalist.AllowUserToResizeRows = False
        Me.tax_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tax_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tax_fsno_colum, Me.tax_taxval_colum, Me.tax_growthrate_colum, Me.tax_startage_colum, Me.tax_endage_colum, Me.tax_family_no_colum, Me.tax_fami_pat_no_colum, Me.IdDataGridViewTextBoxColumn42, Me.TaxnoDataGridViewTextBoxColumn})
        Me.tax_datalist.DataSource = Me.TaxtblBindingSource
        Me.tax_datalist.Location = New System.Drawing.Point(6, 38)
        Me.tax_datalist.Name = "tax_datalist"
        Me.tax_datalist.RowTemplate.Height = 21
        Me.tax_datalist.Size = New System.Drawing.Size(951, 130)
        Me.tax_datalist.TabIndex = 1
        '
        'tax_fsno_colum
        '
        Me.tax_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.tax_fsno_colum.DataPropertyName = "tax_fs_no"
        Me.tax_fsno_colum.DisplayMember = "fam_name"
        Me.tax_fsno_colum.HeaderText = "対象者"
        Me.tax_fsno_colum.Name = "tax_fsno_colum"
        Me.tax_fsno_colum.ValueMember = "fam_name"
        Me.tax_fsno_colum.Width = 90
        '
        'tax_taxval_colum
        '
        Me.tax_taxval_colum.DataPropertyName = "tax_val"
        Me.tax_taxval_colum.HeaderText = "税金"
        Me.tax_taxval_colum.Name = "tax_taxval_colum"
        Me.tax_taxval_colum.Width = 60
        '
        'tax_growthrate_colum
        '
        Me.tax_growthrate_colum.DataPropertyName = "growth_rate"
        Me.tax_growthrate_colum.HeaderText = "上昇率"
        Me.tax_growthrate_colum.Name = "tax_growthrate_colum"
        Me.tax_growthrate_colum.Width = 60
        '
        'tax_startage_colum
        '
        Me.tax_startage_colum.DataPropertyName = "start_age"
        Me.tax_startage_colum.HeaderText = "開始年齢"
        Me.tax_startage_colum.Name = "tax_startage_colum"
        Me.tax_startage_colum.Width = 66
        '
        'tax_endage_colum
        '
        Me.tax_endage_colum.DataPropertyName = "end_age"
        Me.tax_endage_colum.HeaderText = "終了年齢"
        Me.tax_endage_colum.Name = "tax_endage_colum"
        Me.tax_endage_colum.Width = 66
        '
        'tax_family_no_colum
        '
        Me.tax_family_no_colum.DataPropertyName = "family_no"
        Me.tax_family_no_colum.HeaderText = "family_no"
        Me.tax_family_no_colum.Name = "tax_family_no_colum"
        Me.tax_family_no_colum.Visible = False
        '
        'tax_fami_pat_no_colum
        '
        Me.tax_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.tax_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.tax_fami_pat_no_colum.Name = "tax_fami_pat_no_colum"
        Me.tax_fami_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn42
        '
        Me.IdDataGridViewTextBoxColumn42.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn42.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn42.Name = "IdDataGridViewTextBoxColumn42"
        Me.IdDataGridViewTextBoxColumn42.Visible = False
        '
        'TaxnoDataGridViewTextBoxColumn
        '
        Me.TaxnoDataGridViewTextBoxColumn.DataPropertyName = "tax_no"
        Me.TaxnoDataGridViewTextBoxColumn.HeaderText = "tax_no"
        Me.TaxnoDataGridViewTextBoxColumn.Name = "TaxnoDataGridViewTextBoxColumn"
        Me.TaxnoDataGridViewTextBoxColumn.Visible = False
        '
        'tax_all_panel
        '
        Me.tax_all_panel.Controls.Add(Me.tax_allyear_label)
        Me.tax_all_panel.Controls.Add(Me.tax_allyear)
        Me.tax_all_panel.Controls.Add(Me.tax_allyear_unit_label)
        Me.tax_all_panel.Controls.Add(Me.tax_yearall_label)
        Me.tax_all_panel.Controls.Add(Me.tax_yearall)
        Me.tax_all_panel.Controls.Add(Me.tax_yearall_unit_label)
        Me.tax_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.tax_all_panel.Name = "tax_all_panel"
        Me.tax_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.tax_all_panel.TabIndex = 2
        '
        'tax_allyear_label
        '
        Me.tax_allyear_label.AutoSize = True
        Me.tax_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.tax_allyear_label.Name = "tax_allyear_label"
        Me.tax_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.tax_allyear_label.TabIndex = 0
        Me.tax_allyear_label.Text = "合計金額"
        '
        'tax_allyear
        '
        Me.tax_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "tax_all", True))
        Me.tax_allyear.Location = New System.Drawing.Point(55, 3)
        Me.tax_allyear.Name = "tax_allyear"
        Me.tax_allyear.ReadOnly = True
        Me.tax_allyear.Size = New System.Drawing.Size(90, 19)
        Me.tax_allyear.TabIndex = 1
        '
        'tax_allyear_unit_label
        '
        Me.tax_allyear_unit_label.AutoSize = True
        Me.tax_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.tax_allyear_unit_label.Name = "tax_allyear_unit_label"
        Me.tax_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.tax_allyear_unit_label.TabIndex = 2
        Me.tax_allyear_unit_label.Text = "万円"
        '
        'tax_yearall_label
        '
        Me.tax_yearall_label.AutoSize = True
        Me.tax_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.tax_yearall_label.Name = "tax_yearall_label"
        Me.tax_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.tax_yearall_label.TabIndex = 3
        Me.tax_yearall_label.Text = "年間合計"
        '
        'tax_yearall
        '
        Me.tax_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "tax_yearall", True))
        Me.tax_yearall.Location = New System.Drawing.Point(235, 3)
        Me.tax_yearall.Name = "tax_yearall"
        Me.tax_yearall.ReadOnly = True
        Me.tax_yearall.Size = New System.Drawing.Size(90, 19)
        Me.tax_yearall.TabIndex = 4
        '
        'tax_yearall_unit_label
        '
        Me.tax_yearall_unit_label.AutoSize = True
        Me.tax_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.tax_yearall_unit_label.Name = "tax_yearall_unit_label"
        Me.tax_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.tax_yearall_unit_label.TabIndex = 5
        Me.tax_yearall_unit_label.Text = "万円"
        '
        'tax_end_panel
        '
        Me.tax_end_panel.Location = New System.Drawing.Point(3, 1596)
        Me.tax_end_panel.Name = "tax_end_panel"
        Me.tax_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.tax_end_panel.TabIndex = 10
        '
        'income_all_panel
        '
        Me.income_all_panel.Controls.Add(Me.income_tab_allyear_label)
        Me.income_all_panel.Controls.Add(Me.income_tab_allyear)
        Me.income_all_panel.Controls.Add(Me.income_tab_allyear_unit_label)
        Me.income_all_panel.Controls.Add(Me.income_tab_yearall_label)
        Me.income_all_panel.Controls.Add(Me.income_tab_yearall)
        Me.income_all_panel.Controls.Add(Me.income_tab_yearall_unit_label)
        Me.income_all_panel.Location = New System.Drawing.Point(3, 1602)
        Me.income_all_panel.Name = "income_all_panel"
        Me.income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.income_all_panel.TabIndex = 11
        '
        'income_tab_allyear_label
        '
        Me.income_tab_allyear_label.AutoSize = True
        Me.income_tab_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.income_tab_allyear_label.Name = "income_tab_allyear_label"
        Me.income_tab_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.income_tab_allyear_label.TabIndex = 0
        Me.income_tab_allyear_label.Text = "合計金額"
        '
        'income_tab_allyear
        '
        Me.income_tab_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "disp_inc_all", True))
        Me.income_tab_allyear.Location = New System.Drawing.Point(55, 3)
        Me.income_tab_allyear.Name = "income_tab_allyear"
        Me.income_tab_allyear.ReadOnly = True
        Me.income_tab_allyear.Size = New System.Drawing.Size(90, 19)
        Me.income_tab_allyear.TabIndex = 1
        '
        'income_tab_allyear_unit_label
        '
        Me.income_tab_allyear_unit_label.AutoSize = True
        Me.income_tab_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.income_tab_allyear_unit_label.Name = "income_tab_allyear_unit_label"
        Me.income_tab_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.income_tab_allyear_unit_label.TabIndex = 2
        Me.income_tab_allyear_unit_label.Text = "万円"
        '
        'income_tab_yearall_label
        '
        Me.income_tab_yearall_label.AutoSize = True
        Me.income_tab_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.income_tab_yearall_label.Name = "income_tab_yearall_label"
        Me.income_tab_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.income_tab_yearall_label.TabIndex = 3
        Me.income_tab_yearall_label.Text = "年間合計"
        '
        'income_tab_yearall
        '
        Me.income_tab_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "disp_inc_yearall", True))
        Me.income_tab_yearall.Location = New System.Drawing.Point(235, 3)
        Me.income_tab_yearall.Name = "income_tab_yearall"
        Me.income_tab_yearall.ReadOnly = True
        Me.income_tab_yearall.Size = New System.Drawing.Size(90, 19)
        Me.income_tab_yearall.TabIndex = 4
        '
        'income_tab_yearall_unit_label
        '
        Me.income_tab_yearall_unit_label.AutoSize = True
        Me.income_tab_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.income_tab_yearall_unit_label.Name = "income_tab_yearall_unit_label"
        Me.income_tab_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.income_tab_yearall_unit_label.TabIndex = 5
        Me.income_tab_yearall_unit_label.Text = "万円"
        '
        'pay_tab
        '
        Me.pay_tab.Controls.Add(Me.pay_tab_panel)
        Me.pay_tab.Location = New System.Drawing.Point(4, 22)
        Me.pay_tab.Name = "pay_tab"
        Me.pay_tab.Size = New System.Drawing.Size(1000, 474)
        Me.pay_tab.TabIndex = 2
        Me.pay_tab.Text = "支出"
        Me.pay_tab.UseVisualStyleBackColor = True
        '
        'pay_tab_panel
        '
        Me.pay_tab_panel.Controls.Add(Me.payment_panel)
        Me.pay_tab_panel.Controls.Add(Me.payment_end_panel)
        Me.pay_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pay_tab_panel.AutoScroll = True
        Me.pay_tab_panel.Name = "pay_tab_panel"
        Me.pay_tab_panel.TabIndex = 0
        '
        'payment_panel
        '
        Me.payment_panel.Controls.Add(Me.payment_group)
        Me.payment_panel.Location = New System.Drawing.Point(3, 3)
        Me.payment_panel.Name = "payment_panel"
        Me.payment_panel.Size = New System.Drawing.Size(969, 275)
        Me.payment_panel.TabIndex = 0
        '
        'payment_group
        '
        Me.payment_group.Controls.Add(Me.payment_chk)
        Me.payment_group.Controls.Add(Me.pay_text)
        Me.payment_group.Controls.Add(Me.payment_datalist)
        Me.payment_group.Controls.Add(Me.payment_group_panel)
        Me.payment_group.Controls.Add(Me.payment_all_panel)
        Me.payment_group.Location = New System.Drawing.Point(3, 3)
        Me.payment_group.Name = "payment_group"
        Me.payment_group.Size = New System.Drawing.Size(963, 265)
        Me.payment_group.TabIndex = 0
        Me.payment_group.TabStop = False
        Me.payment_group.Text = " 支出 "
        '
        'payment_chk
        '
        Me.payment_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "payment_chk", True))
        Me.payment_chk.AutoSize = True
        Me.payment_chk.Location = New System.Drawing.Point(6, 20)
        Me.payment_chk.Name = "payment_chk"
        Me.payment_chk.Size = New System.Drawing.Size(65, 16)
        Me.payment_chk.TabIndex = 0
        Me.payment_chk.Text = "該当なし"
        Me.payment_chk.UseVisualStyleBackColor = True
        '
        'pay_text
        '
        Me.pay_text.AutoSize = True
        Me.pay_text.Location = New System.Drawing.Point(77, 22)
        Me.pay_text.Name = "pay_text"
        Me.pay_text.Size = New System.Drawing.Size(266, 12)
        Me.pay_text.TabIndex = 1
        Me.pay_text.Text = "支出の金額は「万円」で入力してください。"
        '
        'payment_datalist
        '
        Me.payment_datalist.AllowUserToResizeRows = False
        Me.payment_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.payment_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.payment_name_colum, Me.payment_value_colum})
        Me.payment_datalist.Location = New System.Drawing.Point(0, 0)
        Me.payment_datalist.Name = "payment_datalist"
        Me.payment_datalist.RowTemplate.Height = 21
        Me.payment_datalist.Size = New System.Drawing.Size(1, 1)
        Me.payment_datalist.TabIndex = 2
        Me.payment_datalist.Visible = False
        '
        'payment_name_colum
        '
        Me.payment_name_colum.HeaderText = "payment_name_colum"
        Me.payment_name_colum.Name = "payment_name_colum"
        Me.payment_name_colum.Width = 110
        '
        'payment_value_colum
        '
        Me.payment_value_colum.HeaderText = "payment_value_colum"
        Me.payment_value_colum.Name = "payment_value_colum"
        Me.payment_value_colum.Width = 110
        '
        'payment_group_panel
        '
        Me.payment_group_panel.Controls.Add(Me.payment_colum_panel)
        Me.payment_group_panel.Controls.Add(Me.Food_budget_title_pabel)
        Me.payment_group_panel.Controls.Add(Me.Unexplained_cost_title_panel)
        Me.payment_group_panel.Controls.Add(Me.Utilities_cost_title_label)
        Me.payment_group_panel.Controls.Add(Me.Medical_cost_title_panel)
        Me.payment_group_panel.Controls.Add(Me.Line_news_cost_title_panel)
        Me.payment_group_panel.Controls.Add(Me.Conv_goods_cost_title_panel)
        Me.payment_group_panel.Controls.Add(Me.unexplained_cost_panel)
        Me.payment_group_panel.Controls.Add(Me.utilities_cost_panel)
        Me.payment_group_panel.Controls.Add(Me.Medical_cost_panel)
        Me.payment_group_panel.Controls.Add(Me.Line_news_cost_panel)
        Me.payment_group_panel.Controls.Add(Me.Conv_goods_cost_panel)
        Me.payment_group_panel.Controls.Add(Me.Food_budget_panel)
        Me.payment_group_panel.Controls.Add(Me.payment_value_panel)
        Me.payment_group_panel.Location = New System.Drawing.Point(6, 38)
        Me.payment_group_panel.Name = "payment_group_panel"
        Me.payment_group_panel.Size = New System.Drawing.Size(951, 184)
        Me.payment_group_panel.TabIndex = 3
        '
        'payment_colum_panel
        '
        Me.payment_colum_panel.Controls.Add(Me.payment_colum_label)
        Me.payment_colum_panel.Location = New System.Drawing.Point(0, 0)
        Me.payment_colum_panel.Name = "payment_colum_panel"
        Me.payment_colum_panel.Size = New System.Drawing.Size(160, 20)
        Me.payment_colum_panel.TabIndex = 0
        '
        'payment_colum_label
        '
        Me.payment_colum_label.AutoSize = True
        Me.payment_colum_label.Location = New System.Drawing.Point(4, 4)
        Me.payment_colum_label.Name = "payment_colum_label"
        Me.payment_colum_label.Size = New System.Drawing.Size(60, 12)
        Me.payment_colum_label.TabIndex = 0
        Me.payment_colum_label.Text = "項目"
        '
        'Food_budget_title_pabel
        '
        Me.Food_budget_title_pabel.Controls.Add(Me.Food_budget_label)
        Me.Food_budget_title_pabel.Location = New System.Drawing.Point(0, 24)
        Me.Food_budget_title_pabel.Name = "Food_budget_title_pabel"
        Me.Food_budget_title_pabel.Size = New System.Drawing.Size(160, 24)
        Me.Food_budget_title_pabel.TabIndex = 1
        '
        'Food_budget_label
        '
        Me.Food_budget_label.AutoSize = True
        Me.Food_budget_label.Location = New System.Drawing.Point(6, 6)
        Me.Food_budget_label.Name = "Food_budget_label"
        Me.Food_budget_label.Size = New System.Drawing.Size(100, 12)
        Me.Food_budget_label.TabIndex = 0
        Me.Food_budget_label.Text = "食費"
        '
        'Unexplained_cost_title_panel
        '
        Me.Unexplained_cost_title_panel.Controls.Add(Me.Unexplained_cost_label)
        Me.Unexplained_cost_title_panel.Location = New System.Drawing.Point(0, 154)
        Me.Unexplained_cost_title_panel.Name = "Unexplained_cost_title_panel"
        Me.Unexplained_cost_title_panel.Size = New System.Drawing.Size(160, 24)
        Me.Unexplained_cost_title_panel.TabIndex = 2
        '
        'Unexplained_cost_label
        '
        Me.Unexplained_cost_label.AutoSize = True
        Me.Unexplained_cost_label.Location = New System.Drawing.Point(6, 6)
        Me.Unexplained_cost_label.Name = "Unexplained_cost_label"
        Me.Unexplained_cost_label.Size = New System.Drawing.Size(100, 12)
        Me.Unexplained_cost_label.TabIndex = 0
        Me.Unexplained_cost_label.Text = "使途不明金"
        '
        'Utilities_cost_title_label
        '
        Me.Utilities_cost_title_label.Controls.Add(Me.Utilities_cost_label)
        Me.Utilities_cost_title_label.Location = New System.Drawing.Point(0, 50)
        Me.Utilities_cost_title_label.Name = "Utilities_cost_title_label"
        Me.Utilities_cost_title_label.Size = New System.Drawing.Size(160, 24)
        Me.Utilities_cost_title_label.TabIndex = 3
        '
        'Utilities_cost_label
        '
        Me.Utilities_cost_label.AutoSize = True
        Me.Utilities_cost_label.Location = New System.Drawing.Point(6, 6)
        Me.Utilities_cost_label.Name = "Utilities_cost_label"
        Me.Utilities_cost_label.Size = New System.Drawing.Size(100, 12)
        Me.Utilities_cost_label.TabIndex = 0
        Me.Utilities_cost_label.Text = "水道光熱費"
        '
        'Medical_cost_title_panel
        '
        Me.Medical_cost_title_panel.Controls.Add(Me.Medical_cost_label)
        Me.Medical_cost_title_panel.Location = New System.Drawing.Point(0, 128)
        Me.Medical_cost_title_panel.Name = "Medical_cost_title_panel"
        Me.Medical_cost_title_panel.Size = New System.Drawing.Size(160, 24)
        Me.Medical_cost_title_panel.TabIndex = 4
        '
        'Medical_cost_label
        '
        Me.Medical_cost_label.AutoSize = True
        Me.Medical_cost_label.Location = New System.Drawing.Point(6, 6)
        Me.Medical_cost_label.Name = "Medical_cost_label"
        Me.Medical_cost_label.Size = New System.Drawing.Size(100, 12)
        Me.Medical_cost_label.TabIndex = 0
        Me.Medical_cost_label.Text = "医療費"
        '
        'Line_news_cost_title_panel
        '
        Me.Line_news_cost_title_panel.Controls.Add(Me.Line_news_cost_label)
        Me.Line_news_cost_title_panel.Location = New System.Drawing.Point(0, 76)
        Me.Line_news_cost_title_panel.Name = "Line_news_cost_title_panel"
        Me.Line_news_cost_title_panel.Size = New System.Drawing.Size(160, 24)
        Me.Line_news_cost_title_panel.TabIndex = 5
        '
        'Line_news_cost_label
        '
        Me.Line_news_cost_label.AutoSize = True
        Me.Line_news_cost_label.Location = New System.Drawing.Point(6, 6)
        Me.Line_news_cost_label.Name = "Line_news_cost_label"
        Me.Line_news_cost_label.Size = New System.Drawing.Size(100, 12)
        Me.Line_news_cost_label.TabIndex = 0
        Me.Line_news_cost_label.Text = "通信費"
        '
        'Conv_goods_cost_title_panel
        '
        Me.Conv_goods_cost_title_panel.Controls.Add(Me.Conv_goods_cost_label)
        Me.Conv_goods_cost_title_panel.Location = New System.Drawing.Point(0, 102)
        Me.Conv_goods_cost_title_panel.Name = "Conv_goods_cost_title_panel"
        Me.Conv_goods_cost_title_panel.Size = New System.Drawing.Size(160, 24)
        Me.Conv_goods_cost_title_panel.TabIndex = 6
        '
        'Conv_goods_cost_label
        '
        Me.Conv_goods_cost_label.AutoSize = True
        Me.Conv_goods_cost_label.Location = New System.Drawing.Point(6, 6)
        Me.Conv_goods_cost_label.Name = "Conv_goods_cost_label"
        Me.Conv_goods_cost_label.Size = New System.Drawing.Size(100, 12)
        Me.Conv_goods_cost_label.TabIndex = 0
        Me.Conv_goods_cost_label.Text = "日用品費"
        '
        'unexplained_cost_panel
        '
        Me.unexplained_cost_panel.Controls.Add(Me.Unexplained_costTextBox)
        Me.unexplained_cost_panel.Controls.Add(Me.Unexplained_cost_yen_label)
        Me.unexplained_cost_panel.Location = New System.Drawing.Point(164, 154)
        Me.unexplained_cost_panel.Name = "unexplained_cost_panel"
        Me.unexplained_cost_panel.Size = New System.Drawing.Size(170, 24)
        Me.unexplained_cost_panel.TabIndex = 7
        '
        'Unexplained_costTextBox
        '
        Me.Unexplained_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymenttblBindingSource, "unexplained_cost", True))
        Me.Unexplained_costTextBox.Location = New System.Drawing.Point(3, 2)
        Me.Unexplained_costTextBox.Name = "Unexplained_costTextBox"
        Me.Unexplained_costTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Unexplained_costTextBox.TabIndex = 0
        '
        'Unexplained_cost_yen_label
        '
        Me.Unexplained_cost_yen_label.AutoSize = True
        Me.Unexplained_cost_yen_label.Location = New System.Drawing.Point(108, 6)
        Me.Unexplained_cost_yen_label.Name = "Unexplained_cost_yen_label"
        Me.Unexplained_cost_yen_label.Size = New System.Drawing.Size(40, 12)
        Me.Unexplained_cost_yen_label.TabIndex = 1
        Me.Unexplained_cost_yen_label.Text = "万円"
        '
        'utilities_cost_panel
        '
        Me.utilities_cost_panel.Controls.Add(Me.Utilities_costTextBox)
        Me.utilities_cost_panel.Controls.Add(Me.Utilities_cost_yen_label)
        Me.utilities_cost_panel.Location = New System.Drawing.Point(164, 50)
        Me.utilities_cost_panel.Name = "utilities_cost_panel"
        Me.utilities_cost_panel.Size = New System.Drawing.Size(170, 24)
        Me.utilities_cost_panel.TabIndex = 8
        '
        'Utilities_costTextBox
        '
        Me.Utilities_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymenttblBindingSource, "utilities_cost", True))
        Me.Utilities_costTextBox.Location = New System.Drawing.Point(3, 2)
        Me.Utilities_costTextBox.Name = "Utilities_costTextBox"
        Me.Utilities_costTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Utilities_costTextBox.TabIndex = 0
        '
        'Utilities_cost_yen_label
        '
        Me.Utilities_cost_yen_label.AutoSize = True
        Me.Utilities_cost_yen_label.Location = New System.Drawing.Point(108, 6)
        Me.Utilities_cost_yen_label.Name = "Utilities_cost_yen_label"
        Me.Utilities_cost_yen_label.Size = New System.Drawing.Size(40, 12)
        Me.Utilities_cost_yen_label.TabIndex = 1
        Me.Utilities_cost_yen_label.Text = "万円"
        '
        'Medical_cost_panel
        '
        Me.Medical_cost_panel.Controls.Add(Me.Medical_costTextBox)
        Me.Medical_cost_panel.Controls.Add(Me.Medical_cost_title_yen_label)
        Me.Medical_cost_panel.Location = New System.Drawing.Point(164, 128)
        Me.Medical_cost_panel.Name = "Medical_cost_panel"
        Me.Medical_cost_panel.Size = New System.Drawing.Size(170, 24)
        Me.Medical_cost_panel.TabIndex = 9
        '
        'Medical_costTextBox
        '
        Me.Medical_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymenttblBindingSource, "medical_cost", True))
        Me.Medical_costTextBox.Location = New System.Drawing.Point(3, 2)
        Me.Medical_costTextBox.Name = "Medical_costTextBox"
        Me.Medical_costTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Medical_costTextBox.TabIndex = 0
        '
        'Medical_cost_title_yen_label
        '
        Me.Medical_cost_title_yen_label.AutoSize = True
        Me.Medical_cost_title_yen_label.Location = New System.Drawing.Point(108, 6)
        Me.Medical_cost_title_yen_label.Name = "Medical_cost_title_yen_label"
        Me.Medical_cost_title_yen_label.Size = New System.Drawing.Size(40, 12)
        Me.Medical_cost_title_yen_label.TabIndex = 1
        Me.Medical_cost_title_yen_label.Text = "万円"
        '
        'Line_news_cost_panel
        '
        Me.Line_news_cost_panel.Controls.Add(Me.Line_news_costTextBox)
        Me.Line_news_cost_panel.Controls.Add(Me.Line_news_cost_yen_label)
        Me.Line_news_cost_panel.Location = New System.Drawing.Point(164, 76)
        Me.Line_news_cost_panel.Name = "Line_news_cost_panel"
        Me.Line_news_cost_panel.Size = New System.Drawing.Size(170, 24)
        Me.Line_news_cost_panel.TabIndex = 10
        '
        'Line_news_costTextBox
        '
        Me.Line_news_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymenttblBindingSource, "line_news_cost", True))
        Me.Line_news_costTextBox.Location = New System.Drawing.Point(3, 2)
        Me.Line_news_costTextBox.Name = "Line_news_costTextBox"
        Me.Line_news_costTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Line_news_costTextBox.TabIndex = 0
        '
        'Line_news_cost_yen_label
        '
        Me.Line_news_cost_yen_label.AutoSize = True
        Me.Line_news_cost_yen_label.Location = New System.Drawing.Point(108, 6)
        Me.Line_news_cost_yen_label.Name = "Line_news_cost_yen_label"
        Me.Line_news_cost_yen_label.Size = New System.Drawing.Size(40, 12)
        Me.Line_news_cost_yen_label.TabIndex = 1
        Me.Line_news_cost_yen_label.Text = "万円"
        '
        'Conv_goods_cost_panel
        '
        Me.Conv_goods_cost_panel.Controls.Add(Me.Conv_goods_costTextBox)
        Me.Conv_goods_cost_panel.Controls.Add(Me.Conv_goods_cost_yen_label)
        Me.Conv_goods_cost_panel.Location = New System.Drawing.Point(164, 102)
        Me.Conv_goods_cost_panel.Name = "Conv_goods_cost_panel"
        Me.Conv_goods_cost_panel.Size = New System.Drawing.Size(170, 24)
        Me.Conv_goods_cost_panel.TabIndex = 11
        '
        'Conv_goods_costTextBox
        '
        Me.Conv_goods_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymenttblBindingSource, "conv_goods_cost", True))
        Me.Conv_goods_costTextBox.Location = New System.Drawing.Point(3, 2)
        Me.Conv_goods_costTextBox.Name = "Conv_goods_costTextBox"
        Me.Conv_goods_costTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Conv_goods_costTextBox.TabIndex = 0
        '
        'Conv_goods_cost_yen_label
        '
        Me.Conv_goods_cost_yen_label.AutoSize = True
        Me.Conv_goods_cost_yen_label.Location = New System.Drawing.Point(108, 6)
        Me.Conv_goods_cost_yen_label.Name = "Conv_goods_cost_yen_label"
        Me.Conv_goods_cost_yen_label.Size = New System.Drawing.Size(40, 12)
        Me.Conv_goods_cost_yen_label.TabIndex = 1
        Me.Conv_goods_cost_yen_label.Text = "万円"
        '
        'Food_budget_panel
        '
        Me.Food_budget_panel.Controls.Add(Me.Food_budgetTextBox)
        Me.Food_budget_panel.Controls.Add(Me.Food_budget_yen_label)
        Me.Food_budget_panel.Location = New System.Drawing.Point(164, 24)
        Me.Food_budget_panel.Name = "Food_budget_panel"
        Me.Food_budget_panel.Size = New System.Drawing.Size(170, 24)
        Me.Food_budget_panel.TabIndex = 12
        '
        'Food_budgetTextBox
        '
        Me.Food_budgetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymenttblBindingSource, "food_budget", True))
        Me.Food_budgetTextBox.Location = New System.Drawing.Point(3, 2)
        Me.Food_budgetTextBox.Name = "Food_budgetTextBox"
        Me.Food_budgetTextBox.Size = New System.Drawing.Size(100, 19)
        Me.Food_budgetTextBox.TabIndex = 0
        '
        'Food_budget_yen_label
        '
        Me.Food_budget_yen_label.AutoSize = True
        Me.Food_budget_yen_label.Location = New System.Drawing.Point(108, 6)
        Me.Food_budget_yen_label.Name = "Food_budget_yen_label"
        Me.Food_budget_yen_label.Size = New System.Drawing.Size(40, 12)
        Me.Food_budget_yen_label.TabIndex = 1
        Me.Food_budget_yen_label.Text = "万円"
        '
        'payment_value_panel
        '
        Me.payment_value_panel.Controls.Add(Me.payment_value_label)
        Me.payment_value_panel.Location = New System.Drawing.Point(164, 0)
        Me.payment_value_panel.Name = "payment_value_panel"
        Me.payment_value_panel.Size = New System.Drawing.Size(170, 20)
        Me.payment_value_panel.TabIndex = 13
        '
        'payment_value_label
        '
        Me.payment_value_label.AutoSize = True
        Me.payment_value_label.Location = New System.Drawing.Point(4, 4)
        Me.payment_value_label.Name = "payment_value_label"
        Me.payment_value_label.Size = New System.Drawing.Size(60, 12)
        Me.payment_value_label.TabIndex = 0
        Me.payment_value_label.Text = "金額"
        '
        'payment_all_panel
        '
        Me.payment_all_panel.Controls.Add(Me.payment_allyear_label)
        Me.payment_all_panel.Controls.Add(Me.payment_allyear)
        Me.payment_all_panel.Controls.Add(Me.payment_allyear_unit_label)
        Me.payment_all_panel.Controls.Add(Me.payment_yearall_label)
        Me.payment_all_panel.Controls.Add(Me.payment_year_all)
        Me.payment_all_panel.Controls.Add(Me.payment_yearall_unit_label)
        Me.payment_all_panel.Location = New System.Drawing.Point(6, 226)
        Me.payment_all_panel.Name = "payment_all_panel"
        Me.payment_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.payment_all_panel.TabIndex = 4
        '
        'payment_allyear_label
        '
        Me.payment_allyear_label.AutoSize = True
        Me.payment_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.payment_allyear_label.Name = "payment_allyear_label"
        Me.payment_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.payment_allyear_label.TabIndex = 0
        Me.payment_allyear_label.Text = "年間合計"
        '
        'payment_allyear
        '
        Me.payment_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "payment_all", True))
        Me.payment_allyear.Location = New System.Drawing.Point(55, 3)
        Me.payment_allyear.Name = "payment_allyear"
        Me.payment_allyear.ReadOnly = True
        Me.payment_allyear.Size = New System.Drawing.Size(90, 19)
        Me.payment_allyear.TabIndex = 1
        '
        'payment_allyear_unit_label
        '
        Me.payment_allyear_unit_label.AutoSize = True
        Me.payment_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.payment_allyear_unit_label.Name = "payment_allyear_unit_label"
        Me.payment_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.payment_allyear_unit_label.TabIndex = 2
        Me.payment_allyear_unit_label.Text = "万円"
        '
        'payment_yearall_label
        '
        Me.payment_yearall_label.AutoSize = True
        Me.payment_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.payment_yearall_label.Name = "payment_yearall_label"
        Me.payment_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.payment_yearall_label.TabIndex = 3
        Me.payment_yearall_label.Text = "合計金額"
        '
        'payment_year_all
        '
        Me.payment_year_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "payment_alls", True))
        Me.payment_year_all.Location = New System.Drawing.Point(235, 3)
        Me.payment_year_all.Name = "payment_year_all"
        Me.payment_year_all.ReadOnly = True
        Me.payment_year_all.Size = New System.Drawing.Size(90, 19)
        Me.payment_year_all.TabIndex = 4
        '
        'payment_yearall_unit_label
        '
        Me.payment_yearall_unit_label.AutoSize = True
        Me.payment_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.payment_yearall_unit_label.Name = "payment_yearall_unit_label"
        Me.payment_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.payment_yearall_unit_label.TabIndex = 5
        Me.payment_yearall_unit_label.Text = "万円"
        '
        'payment_end_panel
        '
        Me.payment_end_panel.Location = New System.Drawing.Point(3, 282)
        Me.payment_end_panel.Name = "payment_end_panel"
        Me.payment_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.payment_end_panel.TabIndex = 1
        '
        'future_lifeeve_tab
        '
        Me.future_lifeeve_tab.Controls.Add(Me.future_lifeeve_tab_panel)
        Me.future_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.future_lifeeve_tab.Name = "future_lifeeve_tab"
        Me.future_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.future_lifeeve_tab.TabIndex = 3
        Me.future_lifeeve_tab.Text = "今後のライフイベント"
        Me.future_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'future_lifeeve_tab_panel
        '
        Me.future_lifeeve_tab_panel.Controls.Add(Me.house_panel)
        Me.future_lifeeve_tab_panel.Controls.Add(Me.durable_goods_panel)
        Me.future_lifeeve_tab_panel.Controls.Add(Me.leisure_panel)
        Me.future_lifeeve_tab_panel.Controls.Add(Me.second_life_panel)
        Me.future_lifeeve_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.future_lifeeve_tab_panel.AutoScroll = True
        Me.future_lifeeve_tab_panel.Name = "future_lifeeve_tab_panel"
        Me.future_lifeeve_tab_panel.TabIndex = 0
        '
        'house_panel
        '
        Me.house_panel.Controls.Add(Me.house_group)
        Me.house_panel.Location = New System.Drawing.Point(3, 3)
        Me.house_panel.Name = "house_panel"
        Me.house_panel.Size = New System.Drawing.Size(969, 231)
        Me.house_panel.TabIndex = 0
        '
        'house_group
        '
        Me.house_group.Controls.Add(Me.house_chk)
        Me.house_group.Controls.Add(Me.house_all_panels)
        Me.house_group.Controls.Add(Me.house_now_panel)
        Me.house_group.Controls.Add(Me.house_datalist)
        Me.house_group.Controls.Add(Me.house_all_panel)
        Me.house_group.Location = New System.Drawing.Point(3, 3)
        Me.house_group.Name = "house_group"
        Me.house_group.Size = New System.Drawing.Size(963, 221)
        Me.house_group.TabIndex = 0
        Me.house_group.TabStop = False
        Me.house_group.Text = " 住宅 "
        '
        'house_chk
        '
        Me.house_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "house_chk", True))
        Me.house_chk.AutoSize = True
        Me.house_chk.Location = New System.Drawing.Point(6, 20)
        Me.house_chk.Name = "house_chk"
        Me.house_chk.Size = New System.Drawing.Size(65, 16)
        Me.house_chk.TabIndex = 0
        Me.house_chk.Text = "該当なし"
        Me.house_chk.UseVisualStyleBackColor = True
        '
        'house_all_panels
        '
        Me.house_all_panels.Location = New System.Drawing.Point(77, 18)
        Me.house_all_panels.Name = "house_all_panels"
        Me.house_all_panels.Size = New System.Drawing.Size(24, 8)
        Me.house_all_panels.TabIndex = 1
        '
        'house_now_panel
        '
        Me.house_now_panel.Controls.Add(Me.house_now_label)
        Me.house_now_panel.Location = New System.Drawing.Point(107, 18)
        Me.house_now_panel.Name = "house_now_panel"
        Me.house_now_panel.Size = New System.Drawing.Size(82, 26)
        Me.house_now_panel.TabIndex = 2
        '
        'house_now_label
        '
        Me.house_now_label.AutoSize = True
        Me.house_now_label.Location = New System.Drawing.Point(3, 7)
        Me.house_now_label.Name = "house_now_label"
        Me.house_now_label.Size = New System.Drawing.Size(74, 12)
        Me.house_now_label.TabIndex = 0
        Me.house_now_label.Text = "現在の住まい"
        '
        'house_datalist
        '
        Me.house_datalist.AllowUserToResizeRows = False
        Me.house_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.house_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.house_hctypemno_colum, Me.house_houseval_colum, Me.house_houseallval_colum, Me.house_realestateno_colum, Me.house_hhitemmno_colum, Me.house_scheyear_colum, Me.house_scheloc_colum, Me.house_buildtypemno1_colum, Me.house_buildtypemno2_colum, Me.house_scheval_colum, Me.house_downpayment_colum, Me.house_houserepmno_colum, Me.house_payyear_colum, Me.house_interestrate_colum, Me.house_whoaid_colum, Me.house_aidval_colum, Me.house_propertytax_colum, Me.house_parkingfees_colum, Me.house_commonexpenses_colum, Me.house_insurance_colum, Me.houyc_all_value_colum, Me.IdDataGridViewTextBoxColumn15, Me.house_family_no_colum, Me.house_fami_pat_no_colum, Me.HousenoDataGridViewTextBoxColumn, Me.AllvalDataGridViewTextBoxColumn})
        Me.house_datalist.DataSource = Me.HousetblBindingSource
        Me.house_datalist.Location = New System.Drawing.Point(6, 48)
        Me.house_datalist.Name = "house_datalist"
        Me.house_datalist.RowTemplate.Height = 21
        Me.house_datalist.Size = New System.Drawing.Size(951, 130)
        Me.house_datalist.TabIndex = 3
        '
        'house_hctypemno_colum
        '
        Me.house_hctypemno_colum.DataSource = Me.HctypemstBindingSource
        Me.house_hctypemno_colum.DataPropertyName = "hc_type_mno"
        Me.house_hctypemno_colum.DisplayMember = "hc_type"
        Me.house_hctypemno_colum.HeaderText = "住居形態"
        Me.house_hctypemno_colum.Name = "house_hctypemno_colum"
        Me.house_hctypemno_colum.ValueMember = "hc_type"
        Me.house_hctypemno_colum.Width = 66
        '
        'house_houseval_colum
        '
        Me.house_houseval_colum.DataPropertyName = "house_val"
        Me.house_houseval_colum.HeaderText = "住宅費"
        Me.house_houseval_colum.Name = "house_houseval_colum"
        Me.house_houseval_colum.Width = 60
        '
        'house_houseallval_colum
        '
        Me.house_houseallval_colum.DataPropertyName = "house_all_val"
        Me.house_houseallval_colum.HeaderText = "住宅費合計"
        Me.house_houseallval_colum.Name = "house_houseallval_colum"
        Me.house_houseallval_colum.Width = 78
        '
        'house_realestateno_colum
        '
        Me.house_realestateno_colum.DataPropertyName = "real_estate_no"
        Me.house_realestateno_colum.HeaderText = "不動産"
        Me.house_realestateno_colum.Name = "house_realestateno_colum"
        Me.house_realestateno_colum.Width = 60
        '
        'house_hhitemmno_colum
        '
        Me.house_hhitemmno_colum.DataSource = Me.HhitemmstBindingSource
        Me.house_hhitemmno_colum.DataPropertyName = "hh_item_mno"
        Me.house_hhitemmno_colum.DisplayMember = "hh_item"
        Me.house_hhitemmno_colum.HeaderText = "項目"
        Me.house_hhitemmno_colum.Name = "house_hhitemmno_colum"
        Me.house_hhitemmno_colum.ValueMember = "hh_item"
        Me.house_hhitemmno_colum.Width = 60
        '
        'house_scheyear_colum
        '
        Me.house_scheyear_colum.DataPropertyName = "sche_year"
        Me.house_scheyear_colum.HeaderText = "予定年"
        Me.house_scheyear_colum.Name = "house_scheyear_colum"
        Me.house_scheyear_colum.Width = 60
        '
        'house_scheloc_colum
        '
        Me.house_scheloc_colum.DataPropertyName = "sche_loc"
        Me.house_scheloc_colum.HeaderText = "予定地"
        Me.house_scheloc_colum.Name = "house_scheloc_colum"
        Me.house_scheloc_colum.Width = 60
        '
        'house_buildtypemno1_colum
        '
        Me.house_buildtypemno1_colum.DataSource = Me.Buildtypemst1BindingSource
        Me.house_buildtypemno1_colum.DataPropertyName = "build_type_mno1"
        Me.house_buildtypemno1_colum.DisplayMember = "build_type_name1"
        Me.house_buildtypemno1_colum.HeaderText = "建物種類１"
        Me.house_buildtypemno1_colum.Name = "house_buildtypemno1_colum"
        Me.house_buildtypemno1_colum.ValueMember = "build_type_name1"
        Me.house_buildtypemno1_colum.Width = 78
        '
        'house_buildtypemno2_colum
        '
        Me.house_buildtypemno2_colum.DataSource = Me.Buildtypemst2BindingSource
        Me.house_buildtypemno2_colum.DataPropertyName = "build_type_mno2"
        Me.house_buildtypemno2_colum.DisplayMember = "build_type_name2"
        Me.house_buildtypemno2_colum.HeaderText = "建物種類２"
        Me.house_buildtypemno2_colum.Name = "house_buildtypemno2_colum"
        Me.house_buildtypemno2_colum.ValueMember = "build_type_name2"
        Me.house_buildtypemno2_colum.Width = 78
        '
        'house_scheval_colum
        '
        Me.house_scheval_colum.DataPropertyName = "sche_val"
        Me.house_scheval_colum.HeaderText = "予定価格"
        Me.house_scheval_colum.Name = "house_scheval_colum"
        Me.house_scheval_colum.Width = 66
        '
        'house_downpayment_colum
        '
        Me.house_downpayment_colum.DataPropertyName = "down_payment"
        Me.house_downpayment_colum.HeaderText = "頭金"
        Me.house_downpayment_colum.Name = "house_downpayment_colum"
        Me.house_downpayment_colum.Width = 60
        '
        'house_houserepmno_colum
        '
        Me.house_houserepmno_colum.DataSource = Me.HouserepmstBindingSource
        Me.house_houserepmno_colum.DataPropertyName = "house_rep_mno"
        Me.house_houserepmno_colum.DisplayMember = "house_rep_name"
        Me.house_houserepmno_colum.HeaderText = "返済方法"
        Me.house_houserepmno_colum.Name = "house_houserepmno_colum"
        Me.house_houserepmno_colum.ValueMember = "house_rep_name"
        Me.house_houserepmno_colum.Width = 66
        '
        'house_payyear_colum
        '
        Me.house_payyear_colum.DataPropertyName = "pay_year"
        Me.house_payyear_colum.HeaderText = "返済年数"
        Me.house_payyear_colum.Name = "house_payyear_colum"
        Me.house_payyear_colum.Width = 66
        '
        'house_interestrate_colum
        '
        Me.house_interestrate_colum.DataPropertyName = "interest_rate"
        Me.house_interestrate_colum.HeaderText = "金利"
        Me.house_interestrate_colum.Name = "house_interestrate_colum"
        Me.house_interestrate_colum.Width = 60
        '
        'house_whoaid_colum
        '
        Me.house_whoaid_colum.DataPropertyName = "who_aid"
        Me.house_whoaid_colum.HeaderText = "援助者"
        Me.house_whoaid_colum.Name = "house_whoaid_colum"
        Me.house_whoaid_colum.Width = 60
        '
        'house_aidval_colum
        '
        Me.house_aidval_colum.DataPropertyName = "aid_val"
        Me.house_aidval_colum.HeaderText = "援助額"
        Me.house_aidval_colum.Name = "house_aidval_colum"
        Me.house_aidval_colum.Width = 60
        '
        'house_propertytax_colum
        '
        Me.house_propertytax_colum.DataPropertyName = "property_tax"
        Me.house_propertytax_colum.HeaderText = "固定資産税"
        Me.house_propertytax_colum.Name = "house_propertytax_colum"
        Me.house_propertytax_colum.Width = 78
        '
        'house_parkingfees_colum
        '
        Me.house_parkingfees_colum.DataPropertyName = "parking_fees"
        Me.house_parkingfees_colum.HeaderText = "駐車場代"
        Me.house_parkingfees_colum.Name = "house_parkingfees_colum"
        Me.house_parkingfees_colum.Width = 66
        '
        'house_commonexpenses_colum
        '
        Me.house_commonexpenses_colum.DataPropertyName = "common_expenses"
        Me.house_commonexpenses_colum.HeaderText = "管理費"
        Me.house_commonexpenses_colum.Name = "house_commonexpenses_colum"
        Me.house_commonexpenses_colum.Width = 60
        '
        'house_insurance_colum
        '
        Me.house_insurance_colum.DataPropertyName = "insurance"
        Me.house_insurance_colum.HeaderText = "保険料"
        Me.house_insurance_colum.Name = "house_insurance_colum"
        Me.house_insurance_colum.Width = 60
        '
        'houyc_all_value_colum
        '
        Me.houyc_all_value_colum.DataPropertyName = "all_expenses"
        Me.houyc_all_value_colum.HeaderText = "総額"
        Me.houyc_all_value_colum.Name = "houyc_all_value_colum"
        Me.houyc_all_value_colum.Width = 60
        '
        'IdDataGridViewTextBoxColumn15
        '
        Me.IdDataGridViewTextBoxColumn15.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn15.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn15.Name = "IdDataGridViewTextBoxColumn15"
        Me.IdDataGridViewTextBoxColumn15.Visible = False
        '
        'house_family_no_colum
        '
        Me.house_family_no_colum.DataPropertyName = "family_no"
        Me.house_family_no_colum.HeaderText = "family_no"
        Me.house_family_no_colum.Name = "house_family_no_colum"
        Me.house_family_no_colum.Visible = False
        '
        'house_fami_pat_no_colum
        '
        Me.house_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.house_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.house_fami_pat_no_colum.Name = "house_fami_pat_no_colum"
        Me.house_fami_pat_no_colum.Visible = False
        '
        'HousenoDataGridViewTextBoxColumn
        '
        Me.HousenoDataGridViewTextBoxColumn.DataPropertyName = "house_no"
        Me.HousenoDataGridViewTextBoxColumn.HeaderText = "house_no"
        Me.HousenoDataGridViewTextBoxColumn.Name = "HousenoDataGridViewTextBoxColumn"
        Me.HousenoDataGridViewTextBoxColumn.Visible = False
        '
        'AllvalDataGridViewTextBoxColumn
        '
        Me.AllvalDataGridViewTextBoxColumn.DataPropertyName = "all_val"
        Me.AllvalDataGridViewTextBoxColumn.HeaderText = "総額"
        Me.AllvalDataGridViewTextBoxColumn.Name = "AllvalDataGridViewTextBoxColumn"
        Me.AllvalDataGridViewTextBoxColumn.Visible = False
        '
        'house_all_panel
        '
        Me.house_all_panel.Controls.Add(Me.house_all_label)
        Me.house_all_panel.Controls.Add(Me.house_all)
        Me.house_all_panel.Controls.Add(Me.house_all_yen_label)
        Me.house_all_panel.Location = New System.Drawing.Point(6, 182)
        Me.house_all_panel.Name = "house_all_panel"
        Me.house_all_panel.Size = New System.Drawing.Size(186, 29)
        Me.house_all_panel.TabIndex = 4
        '
        'house_all_label
        '
        Me.house_all_label.AutoSize = True
        Me.house_all_label.Location = New System.Drawing.Point(3, 7)
        Me.house_all_label.Name = "house_all_label"
        Me.house_all_label.Size = New System.Drawing.Size(50, 12)
        Me.house_all_label.TabIndex = 0
        Me.house_all_label.Text = "住宅合計"
        '
        'house_all
        '
        Me.house_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "housing_all", True))
        Me.house_all.Location = New System.Drawing.Point(55, 3)
        Me.house_all.Name = "house_all"
        Me.house_all.ReadOnly = True
        Me.house_all.Size = New System.Drawing.Size(90, 19)
        Me.house_all.TabIndex = 1
        '
        'house_all_yen_label
        '
        Me.house_all_yen_label.AutoSize = True
        Me.house_all_yen_label.Location = New System.Drawing.Point(151, 7)
        Me.house_all_yen_label.Name = "house_all_yen_label"
        Me.house_all_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.house_all_yen_label.TabIndex = 2
        Me.house_all_yen_label.Text = "万円"
        '
        'durable_goods_panel
        '
        Me.durable_goods_panel.Controls.Add(Me.durable_goods_group)
        Me.durable_goods_panel.Location = New System.Drawing.Point(3, 238)
        Me.durable_goods_panel.Name = "durable_goods_panel"
        Me.durable_goods_panel.Size = New System.Drawing.Size(969, 221)
        Me.durable_goods_panel.TabIndex = 1
        '
        'durable_goods_group
        '
        Me.durable_goods_group.Controls.Add(Me.durable_goods_chk)
        Me.durable_goods_group.Controls.Add(Me.durable_goods_datalist)
        Me.durable_goods_group.Controls.Add(Me.durable_goods_all_panel)
        Me.durable_goods_group.Location = New System.Drawing.Point(3, 3)
        Me.durable_goods_group.Name = "durable_goods_group"
        Me.durable_goods_group.Size = New System.Drawing.Size(963, 211)
        Me.durable_goods_group.TabIndex = 0
        Me.durable_goods_group.TabStop = False
        Me.durable_goods_group.Text = " 耐久消費財 "
        '
        'durable_goods_chk
        '
        Me.durable_goods_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "durable_goods_chk", True))
        Me.durable_goods_chk.AutoSize = True
        Me.durable_goods_chk.Location = New System.Drawing.Point(6, 20)
        Me.durable_goods_chk.Name = "durable_goods_chk"
        Me.durable_goods_chk.Size = New System.Drawing.Size(65, 16)
        Me.durable_goods_chk.TabIndex = 0
        Me.durable_goods_chk.Text = "該当なし"
        Me.durable_goods_chk.UseVisualStyleBackColor = True
        '
        'durable_goods_datalist
        '
        Me.durable_goods_datalist.AllowUserToResizeRows = False
        Me.durable_goods_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.durable_goods_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.durablegoods_mno_colum, Me.durablegoods_buyschetime_colum, Me.durablegoods_buybudget_colum, Me.durablegoods_constiming_colum, Me.durablegoods_consendage_colum, Me.durablegoods_allvalue_colum, Me.IdDataGridViewTextBoxColumn14, Me.durablegoods_family_no_colum, Me.durablegoods_fami_pat_no_colum, Me.DurablegoodsnoDataGridViewTextBoxColumn})
        Me.durable_goods_datalist.DataSource = Me.DurablegoodstblBindingSource
        Me.durable_goods_datalist.Location = New System.Drawing.Point(6, 38)
        Me.durable_goods_datalist.Name = "durable_goods_datalist"
        Me.durable_goods_datalist.RowTemplate.Height = 21
        Me.durable_goods_datalist.Size = New System.Drawing.Size(951, 130)
        Me.durable_goods_datalist.TabIndex = 1
        '
        'durablegoods_mno_colum
        '
        Me.durablegoods_mno_colum.DataPropertyName = "durable_goods_name"
        Me.durablegoods_mno_colum.HeaderText = "項目"
        Me.durablegoods_mno_colum.Name = "durablegoods_mno_colum"
        Me.durablegoods_mno_colum.Width = 60
        '
        'durablegoods_buyschetime_colum
        '
        Me.durablegoods_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.durablegoods_buyschetime_colum.HeaderText = "購入予定年次"
        Me.durablegoods_buyschetime_colum.Name = "durablegoods_buyschetime_colum"
        Me.durablegoods_buyschetime_colum.Width = 90
        '
        'durablegoods_buybudget_colum
        '
        Me.durablegoods_buybudget_colum.DataPropertyName = "buy_budget"
        Me.durablegoods_buybudget_colum.HeaderText = "予算額"
        Me.durablegoods_buybudget_colum.Name = "durablegoods_buybudget_colum"
        Me.durablegoods_buybudget_colum.Width = 60
        '
        'durablegoods_constiming_colum
        '
        Me.durablegoods_constiming_colum.DataPropertyName = "cons_timing"
        Me.durablegoods_constiming_colum.HeaderText = "購入時期"
        Me.durablegoods_constiming_colum.Name = "durablegoods_constiming_colum"
        Me.durablegoods_constiming_colum.Width = 66
        '
        'durablegoods_consendage_colum
        '
        Me.durablegoods_consendage_colum.DataPropertyName = "cons_endage"
        Me.durablegoods_consendage_colum.HeaderText = "継続終了年齢"
        Me.durablegoods_consendage_colum.Name = "durablegoods_consendage_colum"
        Me.durablegoods_consendage_colum.Width = 90
        '
        'durablegoods_allvalue_colum
        '
        Me.durablegoods_allvalue_colum.DataPropertyName = "buy_val"
        Me.durablegoods_allvalue_colum.HeaderText = "購入予算計"
        Me.durablegoods_allvalue_colum.Name = "durablegoods_allvalue_colum"
        Me.durablegoods_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn14
        '
        Me.IdDataGridViewTextBoxColumn14.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn14.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn14.Name = "IdDataGridViewTextBoxColumn14"
        Me.IdDataGridViewTextBoxColumn14.Visible = False
        '
        'durablegoods_family_no_colum
        '
        Me.durablegoods_family_no_colum.DataPropertyName = "family_no"
        Me.durablegoods_family_no_colum.HeaderText = "family_no"
        Me.durablegoods_family_no_colum.Name = "durablegoods_family_no_colum"
        Me.durablegoods_family_no_colum.Visible = False
        '
        'durablegoods_fami_pat_no_colum
        '
        Me.durablegoods_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.durablegoods_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.durablegoods_fami_pat_no_colum.Name = "durablegoods_fami_pat_no_colum"
        Me.durablegoods_fami_pat_no_colum.Visible = False
        '
        'DurablegoodsnoDataGridViewTextBoxColumn
        '
        Me.DurablegoodsnoDataGridViewTextBoxColumn.DataPropertyName = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn.HeaderText = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn.Name = "DurablegoodsnoDataGridViewTextBoxColumn"
        Me.DurablegoodsnoDataGridViewTextBoxColumn.Visible = False
        '
        'durable_goods_all_panel
        '
        Me.durable_goods_all_panel.Controls.Add(Me.durable_goods_all_label)
        Me.durable_goods_all_panel.Controls.Add(Me.durable_goods_all)
        Me.durable_goods_all_panel.Controls.Add(Me.durable_goods_all_yen_label)
        Me.durable_goods_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.durable_goods_all_panel.Name = "durable_goods_all_panel"
        Me.durable_goods_all_panel.Size = New System.Drawing.Size(222, 29)
        Me.durable_goods_all_panel.TabIndex = 2
        '
        'durable_goods_all_label
        '
        Me.durable_goods_all_label.AutoSize = True
        Me.durable_goods_all_label.Location = New System.Drawing.Point(3, 7)
        Me.durable_goods_all_label.Name = "durable_goods_all_label"
        Me.durable_goods_all_label.Size = New System.Drawing.Size(86, 12)
        Me.durable_goods_all_label.TabIndex = 0
        Me.durable_goods_all_label.Text = "耐久消費財合計"
        '
        'durable_goods_all
        '
        Me.durable_goods_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "durable_goods_all", True))
        Me.durable_goods_all.Location = New System.Drawing.Point(91, 3)
        Me.durable_goods_all.Name = "durable_goods_all"
        Me.durable_goods_all.ReadOnly = True
        Me.durable_goods_all.Size = New System.Drawing.Size(90, 19)
        Me.durable_goods_all.TabIndex = 1
        '
        'durable_goods_all_yen_label
        '
        Me.durable_goods_all_yen_label.AutoSize = True
        Me.durable_goods_all_yen_label.Location = New System.Drawing.Point(187, 7)
        Me.durable_goods_all_yen_label.Name = "durable_goods_all_yen_label"
        Me.durable_goods_all_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.durable_goods_all_yen_label.TabIndex = 2
        Me.durable_goods_all_yen_label.Text = "万円"
        '
        'leisure_panel
        '
        Me.leisure_panel.Controls.Add(Me.leisure_group)
        Me.leisure_panel.Location = New System.Drawing.Point(3, 463)
        Me.leisure_panel.Name = "leisure_panel"
        Me.leisure_panel.Size = New System.Drawing.Size(969, 221)
        Me.leisure_panel.TabIndex = 2
        '
        'leisure_group
        '
        Me.leisure_group.Controls.Add(Me.leisure_chk)
        Me.leisure_group.Controls.Add(Me.leisure_datalist)
        Me.leisure_group.Controls.Add(Me.leisure_all_panel)
        Me.leisure_group.Location = New System.Drawing.Point(3, 3)
        Me.leisure_group.Name = "leisure_group"
        Me.leisure_group.Size = New System.Drawing.Size(963, 211)
        Me.leisure_group.TabIndex = 0
        Me.leisure_group.TabStop = False
        Me.leisure_group.Text = " レジャー資金 "
        '
        'leisure_chk
        '
        Me.leisure_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "leisure_chk", True))
        Me.leisure_chk.AutoSize = True
        Me.leisure_chk.Location = New System.Drawing.Point(6, 20)
        Me.leisure_chk.Name = "leisure_chk"
        Me.leisure_chk.Size = New System.Drawing.Size(65, 16)
        Me.leisure_chk.TabIndex = 0
        Me.leisure_chk.Text = "該当なし"
        Me.leisure_chk.UseVisualStyleBackColor = True
        '
        'leisure_datalist
        '
        Me.leisure_datalist.AllowUserToResizeRows = False
        Me.leisure_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.leisure_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.leisure_name_colum, Me.leisure_buyschetime_colum, Me.leisure_buybudget_colum, Me.leisure_constiming_colum, Me.leisure_consendage_colum, Me.leisure_allvalue_colum, Me.IdDataGridViewTextBoxColumn13, Me.leisure_family_no_colum, Me.leisure_fami_pat_no_colum, Me.LeisurenoDataGridViewTextBoxColumn})
        Me.leisure_datalist.DataSource = Me.LeisuretblBindingSource
        Me.leisure_datalist.Location = New System.Drawing.Point(6, 38)
        Me.leisure_datalist.Name = "leisure_datalist"
        Me.leisure_datalist.RowTemplate.Height = 21
        Me.leisure_datalist.Size = New System.Drawing.Size(951, 130)
        Me.leisure_datalist.TabIndex = 1
        '
        'leisure_name_colum
        '
        Me.leisure_name_colum.DataPropertyName = "leisure_name"
        Me.leisure_name_colum.HeaderText = "レジャー資金"
        Me.leisure_name_colum.Name = "leisure_name_colum"
        Me.leisure_name_colum.Width = 90
        '
        'leisure_buyschetime_colum
        '
        Me.leisure_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.leisure_buyschetime_colum.HeaderText = "購入予定年次"
        Me.leisure_buyschetime_colum.Name = "leisure_buyschetime_colum"
        Me.leisure_buyschetime_colum.Width = 90
        '
        'leisure_buybudget_colum
        '
        Me.leisure_buybudget_colum.DataPropertyName = "buy_budget"
        Me.leisure_buybudget_colum.HeaderText = "予算額"
        Me.leisure_buybudget_colum.Name = "leisure_buybudget_colum"
        Me.leisure_buybudget_colum.Width = 60
        '
        'leisure_constiming_colum
        '
        Me.leisure_constiming_colum.DataPropertyName = "cons_timing"
        Me.leisure_constiming_colum.HeaderText = "購入時期"
        Me.leisure_constiming_colum.Name = "leisure_constiming_colum"
        Me.leisure_constiming_colum.Width = 66
        '
        'leisure_consendage_colum
        '
        Me.leisure_consendage_colum.DataPropertyName = "cons_endage"
        Me.leisure_consendage_colum.HeaderText = "継続終了年齢"
        Me.leisure_consendage_colum.Name = "leisure_consendage_colum"
        Me.leisure_consendage_colum.Width = 90
        '
        'leisure_allvalue_colum
        '
        Me.leisure_allvalue_colum.DataPropertyName = "buy_val"
        Me.leisure_allvalue_colum.HeaderText = "購入予算計"
        Me.leisure_allvalue_colum.Name = "leisure_allvalue_colum"
        Me.leisure_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn13
        '
        Me.IdDataGridViewTextBoxColumn13.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn13.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn13.Name = "IdDataGridViewTextBoxColumn13"
        Me.IdDataGridViewTextBoxColumn13.Visible = False
        '
        'leisure_family_no_colum
        '
        Me.leisure_family_no_colum.DataPropertyName = "family_no"
        Me.leisure_family_no_colum.HeaderText = "family_no"
        Me.leisure_family_no_colum.Name = "leisure_family_no_colum"
        Me.leisure_family_no_colum.Visible = False
        '
        'leisure_fami_pat_no_colum
        '
        Me.leisure_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.leisure_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.leisure_fami_pat_no_colum.Name = "leisure_fami_pat_no_colum"
        Me.leisure_fami_pat_no_colum.Visible = False
        '
        'LeisurenoDataGridViewTextBoxColumn
        '
        Me.LeisurenoDataGridViewTextBoxColumn.DataPropertyName = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn.HeaderText = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn.Name = "LeisurenoDataGridViewTextBoxColumn"
        Me.LeisurenoDataGridViewTextBoxColumn.Visible = False
        '
        'leisure_all_panel
        '
        Me.leisure_all_panel.Controls.Add(Me.leisure_all_label)
        Me.leisure_all_panel.Controls.Add(Me.leisure_all)
        Me.leisure_all_panel.Controls.Add(Me.leisure_all_yen_label)
        Me.leisure_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.leisure_all_panel.Name = "leisure_all_panel"
        Me.leisure_all_panel.Size = New System.Drawing.Size(234, 29)
        Me.leisure_all_panel.TabIndex = 2
        '
        'leisure_all_label
        '
        Me.leisure_all_label.AutoSize = True
        Me.leisure_all_label.Location = New System.Drawing.Point(3, 7)
        Me.leisure_all_label.Name = "leisure_all_label"
        Me.leisure_all_label.Size = New System.Drawing.Size(98, 12)
        Me.leisure_all_label.TabIndex = 0
        Me.leisure_all_label.Text = "レジャー資金合計"
        '
        'leisure_all
        '
        Me.leisure_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "lesure_all", True))
        Me.leisure_all.Location = New System.Drawing.Point(103, 3)
        Me.leisure_all.Name = "leisure_all"
        Me.leisure_all.ReadOnly = True
        Me.leisure_all.Size = New System.Drawing.Size(90, 19)
        Me.leisure_all.TabIndex = 1
        '
        'leisure_all_yen_label
        '
        Me.leisure_all_yen_label.AutoSize = True
        Me.leisure_all_yen_label.Location = New System.Drawing.Point(199, 7)
        Me.leisure_all_yen_label.Name = "leisure_all_yen_label"
        Me.leisure_all_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.leisure_all_yen_label.TabIndex = 2
        Me.leisure_all_yen_label.Text = "万円"
        '
        'second_life_panel
        '
        Me.second_life_panel.Controls.Add(Me.second_life_group)
        Me.second_life_panel.Location = New System.Drawing.Point(3, 688)
        Me.second_life_panel.Name = "second_life_panel"
        Me.second_life_panel.Size = New System.Drawing.Size(969, 221)
        Me.second_life_panel.TabIndex = 3
        '
        'second_life_group
        '
        Me.second_life_group.Controls.Add(Me.second_life_chk)
        Me.second_life_group.Controls.Add(Me.second_life_datalist)
        Me.second_life_group.Controls.Add(Me.second_life_all_panel)
        Me.second_life_group.Location = New System.Drawing.Point(3, 3)
        Me.second_life_group.Name = "second_life_group"
        Me.second_life_group.Size = New System.Drawing.Size(963, 211)
        Me.second_life_group.TabIndex = 0
        Me.second_life_group.TabStop = False
        Me.second_life_group.Text = " セカンドライフ "
        '
        'second_life_chk
        '
        Me.second_life_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "second_life_chk", True))
        Me.second_life_chk.AutoSize = True
        Me.second_life_chk.Location = New System.Drawing.Point(6, 20)
        Me.second_life_chk.Name = "second_life_chk"
        Me.second_life_chk.Size = New System.Drawing.Size(65, 16)
        Me.second_life_chk.TabIndex = 0
        Me.second_life_chk.Text = "該当なし"
        Me.second_life_chk.UseVisualStyleBackColor = True
        '
        'second_life_datalist
        '
        Me.second_life_datalist.AllowUserToResizeRows = False
        Me.second_life_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.second_life_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.secondlife_yutoristartage_colum, Me.secondlife_addlivcost_colum, Me.IdDataGridViewTextBoxColumn12, Me.secondlife_family_no_colum, Me.secondlife_fami_pat_no_colum, Me.SecondlifenoDataGridViewTextBoxColumn})
        Me.second_life_datalist.DataSource = Me.SecondlifetblBindingSource
        Me.second_life_datalist.Location = New System.Drawing.Point(6, 38)
        Me.second_life_datalist.Name = "second_life_datalist"
        Me.second_life_datalist.RowTemplate.Height = 21
        Me.second_life_datalist.Size = New System.Drawing.Size(951, 130)
        Me.second_life_datalist.TabIndex = 1
        '
        'secondlife_yutoristartage_colum
        '
        Me.secondlife_yutoristartage_colum.DataPropertyName = "yutori_start_age"
        Me.secondlife_yutoristartage_colum.HeaderText = "ゆとり開始年齢"
        Me.secondlife_yutoristartage_colum.Name = "secondlife_yutoristartage_colum"
        Me.secondlife_yutoristartage_colum.Width = 102
        '
        'secondlife_addlivcost_colum
        '
        Me.secondlife_addlivcost_colum.DataPropertyName = "add_liv_cost"
        Me.secondlife_addlivcost_colum.HeaderText = "追加生活費"
        Me.secondlife_addlivcost_colum.Name = "secondlife_addlivcost_colum"
        Me.secondlife_addlivcost_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn12
        '
        Me.IdDataGridViewTextBoxColumn12.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn12.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn12.Name = "IdDataGridViewTextBoxColumn12"
        Me.IdDataGridViewTextBoxColumn12.Visible = False
        '
        'secondlife_family_no_colum
        '
        Me.secondlife_family_no_colum.DataPropertyName = "family_no"
        Me.secondlife_family_no_colum.HeaderText = "family_no"
        Me.secondlife_family_no_colum.Name = "secondlife_family_no_colum"
        Me.secondlife_family_no_colum.Visible = False
        '
        'secondlife_fami_pat_no_colum
        '
        Me.secondlife_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.secondlife_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.secondlife_fami_pat_no_colum.Name = "secondlife_fami_pat_no_colum"
        Me.secondlife_fami_pat_no_colum.Visible = False
        '
        'SecondlifenoDataGridViewTextBoxColumn
        '
        Me.SecondlifenoDataGridViewTextBoxColumn.DataPropertyName = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn.HeaderText = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn.Name = "SecondlifenoDataGridViewTextBoxColumn"
        Me.SecondlifenoDataGridViewTextBoxColumn.Visible = False
        '
        'second_life_all_panel
        '
        Me.second_life_all_panel.Controls.Add(Me.second_life_all_label)
        Me.second_life_all_panel.Controls.Add(Me.second_life_all)
        Me.second_life_all_panel.Controls.Add(Me.second_life_all_yen_label)
        Me.second_life_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.second_life_all_panel.Name = "second_life_all_panel"
        Me.second_life_all_panel.Size = New System.Drawing.Size(246, 29)
        Me.second_life_all_panel.TabIndex = 2
        '
        'second_life_all_label
        '
        Me.second_life_all_label.AutoSize = True
        Me.second_life_all_label.Location = New System.Drawing.Point(3, 7)
        Me.second_life_all_label.Name = "second_life_all_label"
        Me.second_life_all_label.Size = New System.Drawing.Size(110, 12)
        Me.second_life_all_label.TabIndex = 0
        Me.second_life_all_label.Text = "セカンドライフ合計"
        '
        'second_life_all
        '
        Me.second_life_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "second_life_all", True))
        Me.second_life_all.Location = New System.Drawing.Point(115, 3)
        Me.second_life_all.Name = "second_life_all"
        Me.second_life_all.ReadOnly = True
        Me.second_life_all.Size = New System.Drawing.Size(90, 19)
        Me.second_life_all.TabIndex = 1
        '
        'second_life_all_yen_label
        '
        Me.second_life_all_yen_label.AutoSize = True
        Me.second_life_all_yen_label.Location = New System.Drawing.Point(211, 7)
        Me.second_life_all_yen_label.Name = "second_life_all_yen_label"
        Me.second_life_all_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.second_life_all_yen_label.TabIndex = 2
        Me.second_life_all_yen_label.Text = "万円"
        '
        'child_lifeeve_tab
        '
        Me.child_lifeeve_tab.Controls.Add(Me.child_lifeeve_tab_panel)
        Me.child_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.child_lifeeve_tab.Name = "child_lifeeve_tab"
        Me.child_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.child_lifeeve_tab.TabIndex = 4
        Me.child_lifeeve_tab.Text = "お子様のライフイベント"
        Me.child_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'child_lifeeve_tab_panel
        '
        Me.child_lifeeve_tab_panel.Controls.Add(Me.child_mar_panel)
        Me.child_lifeeve_tab_panel.Controls.Add(Me.child_edu_panel)
        Me.child_lifeeve_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.child_lifeeve_tab_panel.AutoScroll = True
        Me.child_lifeeve_tab_panel.Name = "child_lifeeve_tab_panel"
        Me.child_lifeeve_tab_panel.TabIndex = 0
        '
        'child_edu_panel
        '
        Me.child_edu_panel.AutoSize = True
        Me.child_edu_panel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.child_edu_panel.Controls.Add(Me.child_edu_group)
        Me.child_edu_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.child_edu_panel.Location = New System.Drawing.Point(3, 3)
        Me.child_edu_panel.Name = "child_edu_panel"
        Me.child_edu_panel.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.child_edu_panel.Size = New System.Drawing.Size(969, 1111)
        Me.child_edu_panel.TabIndex = 0
        '
        'child_edu_group
        '
        Me.child_edu_group.AutoSize = True
        Me.child_edu_group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.child_edu_group.Controls.Add(Me.child_edu_chk)
        Me.child_edu_group.Controls.Add(Me.child_edu_kind_att_label)
        Me.child_edu_group.Controls.Add(Me.Label1)
        Me.child_edu_group.Controls.Add(Me.child_edu_all_panel)
        Me.child_edu_group.Controls.Add(Me.chi_edu8)
        Me.child_edu_group.Controls.Add(Me.chi_edu7)
        Me.child_edu_group.Controls.Add(Me.chi_edu6)
        Me.child_edu_group.Controls.Add(Me.chi_edu5)
        Me.child_edu_group.Controls.Add(Me.chi_edu4)
        Me.child_edu_group.Controls.Add(Me.chi_edu3)
        Me.child_edu_group.Controls.Add(Me.chi_edu2)
        Me.child_edu_group.Controls.Add(Me.chi_edu1)
        Me.child_edu_group.Dock = System.Windows.Forms.DockStyle.Top
        Me.child_edu_group.Location = New System.Drawing.Point(3, 3)
        Me.child_edu_group.Name = "child_edu_group"
        Me.child_edu_group.Padding = New System.Windows.Forms.Padding(6, 25, 6, 6)
        Me.child_edu_group.Size = New System.Drawing.Size(963, 1101)
        Me.child_edu_group.TabIndex = 0
        Me.child_edu_group.TabStop = False
        Me.child_edu_group.Text = " お子様の教育 "
        '
        'child_edu_chk
        '
        Me.child_edu_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "child_edu_chk", True))
        Me.child_edu_chk.AutoSize = True
        Me.child_edu_chk.Location = New System.Drawing.Point(6, 20)
        Me.child_edu_chk.Name = "child_edu_chk"
        Me.child_edu_chk.Size = New System.Drawing.Size(65, 16)
        Me.child_edu_chk.TabIndex = 0
        Me.child_edu_chk.Text = "該当なし"
        Me.child_edu_chk.UseVisualStyleBackColor = True
        '
        'child_edu_kind_att_label
        '
        Me.child_edu_kind_att_label.AutoSize = True
        Me.child_edu_kind_att_label.Location = New System.Drawing.Point(77, 22)
        Me.child_edu_kind_att_label.Name = "child_edu_kind_att_label"
        Me.child_edu_kind_att_label.Size = New System.Drawing.Size(290, 12)
        Me.child_edu_kind_att_label.TabIndex = 1
        Me.child_edu_kind_att_label.Text = "※幼稚園から大学までの教育費を入力してください。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 1)
        Me.Label1.TabIndex = 2
        Me.Label1.Visible = False
        '
        'chi_edu1
        '
        Me.chi_edu1.Controls.Add(Me.chi_edu_grade_label1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_year_label1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_year_text1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_status_label1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_status_combo1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_fs_age_label1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_age_label1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_fsno_label1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_fsno_text1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_school_val_panel1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_school_type_panel1)
        Me.chi_edu1.Controls.Add(Me.chi_edu_all_val_panel1)
        Me.chi_edu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu1.Location = New System.Drawing.Point(6, 38)
        Me.chi_edu1.Name = "chi_edu1"
        Me.chi_edu1.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu1.TabIndex = 3
        '
        'chi_edu_grade_label1
        '
        Me.chi_edu_grade_label1.AutoSize = True
        Me.chi_edu_grade_label1.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label1.Name = "chi_edu_grade_label1"
        Me.chi_edu_grade_label1.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label1.TabIndex = 0
        Me.chi_edu_grade_label1.Text = "年生"
        '
        'chi_edu_year_label1
        '
        Me.chi_edu_year_label1.AutoSize = True
        Me.chi_edu_year_label1.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label1.Name = "chi_edu_year_label1"
        Me.chi_edu_year_label1.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label1.TabIndex = 1
        Me.chi_edu_year_label1.Text = "学年"
        '
        'chi_edu_year_text1
        '
        Me.chi_edu_year_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text1.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text1.Name = "chi_edu_year_text1"
        Me.chi_edu_year_text1.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text1.TabIndex = 2
        '
        'chi_edu_status_label1
        '
        Me.chi_edu_status_label1.AutoSize = True
        Me.chi_edu_status_label1.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label1.Name = "chi_edu_status_label1"
        Me.chi_edu_status_label1.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label1.TabIndex = 3
        Me.chi_edu_status_label1.Text = "就学状況"
        '
        'chi_edu_status_combo1
        '
        Me.chi_edu_status_combo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo1.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo1.Name = "chi_edu_status_combo1"
        Me.chi_edu_status_combo1.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo1.TabIndex = 4
        '
        'chi_edu_fs_age_label1
        '
        Me.chi_edu_fs_age_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "age", True))
        Me.chi_edu_fs_age_label1.AutoSize = True
        Me.chi_edu_fs_age_label1.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label1.Name = "chi_edu_fs_age_label1"
        Me.chi_edu_fs_age_label1.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label1.TabIndex = 5
        '
        'chi_edu_age_label1
        '
        Me.chi_edu_age_label1.AutoSize = True
        Me.chi_edu_age_label1.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label1.Name = "chi_edu_age_label1"
        Me.chi_edu_age_label1.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label1.TabIndex = 6
        Me.chi_edu_age_label1.Text = "年齢"
        '
        'chi_edu_fsno_label1
        '
        Me.chi_edu_fsno_label1.AutoSize = True
        Me.chi_edu_fsno_label1.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label1.Name = "chi_edu_fsno_label1"
        Me.chi_edu_fsno_label1.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label1.TabIndex = 7
        Me.chi_edu_fsno_label1.Text = "お子様"
        '
        'chi_edu_fsno_text1
        '
        Me.chi_edu_fsno_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text1.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text1.Name = "chi_edu_fsno_text1"
        Me.chi_edu_fsno_text1.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text1.TabIndex = 8
        '
        'chi_edu_school_val_panel1
        '
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_colleges_val_label1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_college_val_det_btn1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_college_val_label1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_high_val_det_btn1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_high_val_label1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_mid_val_det_btn1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_mid_val_label1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_ele_val_det_btn1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_ele_val_label1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_kind_val_det_btn1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_kind_val_label1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_school_val_label1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_kind_school_val1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_mid_school_val1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_ele_school_val1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_college_school_val1)
        Me.chi_edu_school_val_panel1.Controls.Add(Me.chi_edu_high_school_val1)
        Me.chi_edu_school_val_panel1.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel1.Name = "chi_edu_school_val_panel1"
        Me.chi_edu_school_val_panel1.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel1.TabIndex = 9
        '
        'chi_edu_colleges_val_label1
        '
        Me.chi_edu_colleges_val_label1.AutoSize = True
        Me.chi_edu_colleges_val_label1.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label1.Name = "chi_edu_colleges_val_label1"
        Me.chi_edu_colleges_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label1.TabIndex = 0
        Me.chi_edu_colleges_val_label1.Text = "大学等"
        '
        'chi_edu_college_val_det_btn1
        '
        Me.chi_edu_college_val_det_btn1.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn1.Name = "chi_edu_college_val_det_btn1"
        Me.chi_edu_college_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn1.TabIndex = 1
        Me.chi_edu_college_val_det_btn1.Text = "詳細"
        Me.chi_edu_college_val_det_btn1.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label1
        '
        Me.chi_edu_college_val_label1.AutoSize = True
        Me.chi_edu_college_val_label1.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label1.Name = "chi_edu_college_val_label1"
        Me.chi_edu_college_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label1.TabIndex = 2
        Me.chi_edu_college_val_label1.Text = "大学"
        '
        'chi_edu_high_val_det_btn1
        '
        Me.chi_edu_high_val_det_btn1.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn1.Name = "chi_edu_high_val_det_btn1"
        Me.chi_edu_high_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn1.TabIndex = 3
        Me.chi_edu_high_val_det_btn1.Text = "詳細"
        Me.chi_edu_high_val_det_btn1.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label1
        '
        Me.chi_edu_high_val_label1.AutoSize = True
        Me.chi_edu_high_val_label1.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label1.Name = "chi_edu_high_val_label1"
        Me.chi_edu_high_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label1.TabIndex = 4
        Me.chi_edu_high_val_label1.Text = "高校"
        '
        'chi_edu_mid_val_det_btn1
        '
        Me.chi_edu_mid_val_det_btn1.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn1.Name = "chi_edu_mid_val_det_btn1"
        Me.chi_edu_mid_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn1.TabIndex = 5
        Me.chi_edu_mid_val_det_btn1.Text = "詳細"
        Me.chi_edu_mid_val_det_btn1.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label1
        '
        Me.chi_edu_mid_val_label1.AutoSize = True
        Me.chi_edu_mid_val_label1.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label1.Name = "chi_edu_mid_val_label1"
        Me.chi_edu_mid_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label1.TabIndex = 6
        Me.chi_edu_mid_val_label1.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn1
        '
        Me.chi_edu_ele_val_det_btn1.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn1.Name = "chi_edu_ele_val_det_btn1"
        Me.chi_edu_ele_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn1.TabIndex = 7
        Me.chi_edu_ele_val_det_btn1.Text = "詳細"
        Me.chi_edu_ele_val_det_btn1.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label1
        '
        Me.chi_edu_ele_val_label1.AutoSize = True
        Me.chi_edu_ele_val_label1.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label1.Name = "chi_edu_ele_val_label1"
        Me.chi_edu_ele_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label1.TabIndex = 8
        Me.chi_edu_ele_val_label1.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn1
        '
        Me.chi_edu_kind_val_det_btn1.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn1.Name = "chi_edu_kind_val_det_btn1"
        Me.chi_edu_kind_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn1.TabIndex = 9
        Me.chi_edu_kind_val_det_btn1.Text = "詳細"
        Me.chi_edu_kind_val_det_btn1.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label1
        '
        Me.chi_edu_kind_val_label1.AutoSize = True
        Me.chi_edu_kind_val_label1.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label1.Name = "chi_edu_kind_val_label1"
        Me.chi_edu_kind_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label1.TabIndex = 10
        Me.chi_edu_kind_val_label1.Text = "幼稚園"
        '
        'chi_edu_school_val_label1
        '
        Me.chi_edu_school_val_label1.AutoSize = True
        Me.chi_edu_school_val_label1.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label1.Name = "chi_edu_school_val_label1"
        Me.chi_edu_school_val_label1.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label1.TabIndex = 11
        Me.chi_edu_school_val_label1.Text = "教育費"
        '
        'chi_edu_kind_school_val1
        '
        Me.chi_edu_kind_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val1.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val1.Name = "chi_edu_kind_school_val1"
        Me.chi_edu_kind_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val1.TabIndex = 12
        '
        'chi_edu_mid_school_val1
        '
        Me.chi_edu_mid_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val1.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val1.Name = "chi_edu_mid_school_val1"
        Me.chi_edu_mid_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val1.TabIndex = 13
        '
        'chi_edu_ele_school_val1
        '
        Me.chi_edu_ele_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val1.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val1.Name = "chi_edu_ele_school_val1"
        Me.chi_edu_ele_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val1.TabIndex = 14
        '
        'chi_edu_college_school_val1
        '
        Me.chi_edu_college_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val1.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val1.Name = "chi_edu_college_school_val1"
        Me.chi_edu_college_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val1.TabIndex = 15
        '
        'chi_edu_high_school_val1
        '
        Me.chi_edu_high_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val1.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val1.Name = "chi_edu_high_school_val1"
        Me.chi_edu_high_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val1.TabIndex = 16
        '
        'chi_edu_school_type_panel1
        '
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_area_mno1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_area_label1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_study_mno1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_colleges_label1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_college_mno1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_high_school_mno1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_mid_school_mno1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_ele_school_mno1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_kind_school_mno1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_school_type_label1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_college_label1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_high_school_label1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_mid_school_label1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_ele_school_label1)
        Me.chi_edu_school_type_panel1.Controls.Add(Me.chi_edu_kind_school_label1)
        Me.chi_edu_school_type_panel1.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel1.Name = "chi_edu_school_type_panel1"
        Me.chi_edu_school_type_panel1.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel1.TabIndex = 10
        '
        'chi_edu_area_mno1
        '
        Me.chi_edu_area_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl1BindingSource, "area_mno", True))
        Me.chi_edu_area_mno1.DataSource = Me.AreamstBindingSource
        Me.chi_edu_area_mno1.DisplayMember = "area_name"
        Me.chi_edu_area_mno1.FormattingEnabled = True
        Me.chi_edu_area_mno1.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno1.Name = "chi_edu_area_mno1"
        Me.chi_edu_area_mno1.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno1.TabIndex = 0
        Me.chi_edu_area_mno1.ValueMember = "area_name"
        '
        'chi_edu_area_label1
        '
        Me.chi_edu_area_label1.AutoSize = True
        Me.chi_edu_area_label1.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label1.Name = "chi_edu_area_label1"
        Me.chi_edu_area_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label1.TabIndex = 1
        Me.chi_edu_area_label1.Text = "住まい"
        '
        'chi_edu_study_mno1
        '
        Me.chi_edu_study_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl1BindingSource, "study_mno", True))
        Me.chi_edu_study_mno1.DataSource = Me.StudymstBindingSource
        Me.chi_edu_study_mno1.DisplayMember = "study_name"
        Me.chi_edu_study_mno1.FormattingEnabled = True
        Me.chi_edu_study_mno1.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno1.Name = "chi_edu_study_mno1"
        Me.chi_edu_study_mno1.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno1.TabIndex = 2
        Me.chi_edu_study_mno1.ValueMember = "study_name"
        '
        'chi_edu_colleges_label1
        '
        Me.chi_edu_colleges_label1.AutoSize = True
        Me.chi_edu_colleges_label1.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label1.Name = "chi_edu_colleges_label1"
        Me.chi_edu_colleges_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label1.TabIndex = 3
        Me.chi_edu_colleges_label1.Text = "学部"
        '
        'chi_edu_college_mno1
        '
        Me.chi_edu_college_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl1BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno1.DataSource = Me.CollengemstBindingSource
        Me.chi_edu_college_mno1.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno1.FormattingEnabled = True
        Me.chi_edu_college_mno1.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno1.Name = "chi_edu_college_mno1"
        Me.chi_edu_college_mno1.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno1.TabIndex = 4
        Me.chi_edu_college_mno1.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno1
        '
        Me.chi_edu_high_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl1BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno1.DataSource = Me.SchoolmstBindingSource
        Me.chi_edu_high_school_mno1.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno1.FormattingEnabled = True
        Me.chi_edu_high_school_mno1.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno1.Name = "chi_edu_high_school_mno1"
        Me.chi_edu_high_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno1.TabIndex = 5
        Me.chi_edu_high_school_mno1.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno1
        '
        Me.chi_edu_mid_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl1BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno1.DataSource = Me.Schoolmst1BindingSource
        Me.chi_edu_mid_school_mno1.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno1.FormattingEnabled = True
        Me.chi_edu_mid_school_mno1.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno1.Name = "chi_edu_mid_school_mno1"
        Me.chi_edu_mid_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno1.TabIndex = 6
        Me.chi_edu_mid_school_mno1.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno1
        '
        Me.chi_edu_ele_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl1BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno1.DataSource = Me.Schoolmst2BindingSource
        Me.chi_edu_ele_school_mno1.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno1.FormattingEnabled = True
        Me.chi_edu_ele_school_mno1.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno1.Name = "chi_edu_ele_school_mno1"
        Me.chi_edu_ele_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno1.TabIndex = 7
        Me.chi_edu_ele_school_mno1.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno1
        '
        Me.chi_edu_kind_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl1BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno1.DataSource = Me.Schoolmst3BindingSource
        Me.chi_edu_kind_school_mno1.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno1.FormattingEnabled = True
        Me.chi_edu_kind_school_mno1.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno1.Name = "chi_edu_kind_school_mno1"
        Me.chi_edu_kind_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno1.TabIndex = 8
        Me.chi_edu_kind_school_mno1.ValueMember = "school_name"
        '
        'chi_edu_school_type_label1
        '
        Me.chi_edu_school_type_label1.AutoSize = True
        Me.chi_edu_school_type_label1.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label1.Name = "chi_edu_school_type_label1"
        Me.chi_edu_school_type_label1.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label1.TabIndex = 9
        Me.chi_edu_school_type_label1.Text = "学校種別"
        '
        'chi_edu_college_label1
        '
        Me.chi_edu_college_label1.AutoSize = True
        Me.chi_edu_college_label1.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label1.Name = "chi_edu_college_label1"
        Me.chi_edu_college_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label1.TabIndex = 10
        Me.chi_edu_college_label1.Text = "大学"
        '
        'chi_edu_high_school_label1
        '
        Me.chi_edu_high_school_label1.AutoSize = True
        Me.chi_edu_high_school_label1.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label1.Name = "chi_edu_high_school_label1"
        Me.chi_edu_high_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label1.TabIndex = 11
        Me.chi_edu_high_school_label1.Text = "高校"
        '
        'chi_edu_mid_school_label1
        '
        Me.chi_edu_mid_school_label1.AutoSize = True
        Me.chi_edu_mid_school_label1.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label1.Name = "chi_edu_mid_school_label1"
        Me.chi_edu_mid_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label1.TabIndex = 12
        Me.chi_edu_mid_school_label1.Text = "中学校"
        '
        'chi_edu_ele_school_label1
        '
        Me.chi_edu_ele_school_label1.AutoSize = True
        Me.chi_edu_ele_school_label1.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label1.Name = "chi_edu_ele_school_label1"
        Me.chi_edu_ele_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label1.TabIndex = 13
        Me.chi_edu_ele_school_label1.Text = "小学校"
        '
        'chi_edu_kind_school_label1
        '
        Me.chi_edu_kind_school_label1.AutoSize = True
        Me.chi_edu_kind_school_label1.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label1.Name = "chi_edu_kind_school_label1"
        Me.chi_edu_kind_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label1.TabIndex = 14
        Me.chi_edu_kind_school_label1.Text = "幼稚園"
        '
        'chi_edu_all_val_panel1
        '
        Me.chi_edu_all_val_panel1.Controls.Add(Me.chi_edu_all_vals_label1)
        Me.chi_edu_all_val_panel1.Controls.Add(Me.chi_edu_all_val_label1)
        Me.chi_edu_all_val_panel1.Controls.Add(Me.chi_edu_all_upval_label1)
        Me.chi_edu_all_val_panel1.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel1.Name = "chi_edu_all_val_panel1"
        Me.chi_edu_all_val_panel1.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel1.TabIndex = 11
        '
        'chi_edu_all_vals_label1
        '
        Me.chi_edu_all_vals_label1.AutoSize = True
        Me.chi_edu_all_vals_label1.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label1.Name = "chi_edu_all_vals_label1"
        Me.chi_edu_all_vals_label1.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label1.TabIndex = 0
        Me.chi_edu_all_vals_label1.Text = "合計金額"
        '
        'chi_edu_all_val_label1
        '
        Me.chi_edu_all_val_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "all_val", True))
        Me.chi_edu_all_val_label1.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label1.Name = "chi_edu_all_val_label1"
        Me.chi_edu_all_val_label1.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label1.TabIndex = 1
        '
        'chi_edu_all_upval_label1
        '
        Me.chi_edu_all_upval_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl1BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label1.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label1.Name = "chi_edu_all_upval_label1"
        Me.chi_edu_all_upval_label1.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label1.TabIndex = 2
        '
        'chi_edu2
        '
        Me.chi_edu2.Controls.Add(Me.chi_edu_grade_label2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_year_label2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_year_text2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_status_label2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_status_combo2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_fs_age_label2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_age_label2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_fsno_label2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_fsno_text2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_school_type_panel2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_school_val_panel2)
        Me.chi_edu2.Controls.Add(Me.chi_edu_all_val_panel2)
        Me.chi_edu2.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu2.Location = New System.Drawing.Point(6, 166)
        Me.chi_edu2.Name = "chi_edu2"
        Me.chi_edu2.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu2.TabIndex = 4
        '
        'chi_edu_grade_label2
        '
        Me.chi_edu_grade_label2.AutoSize = True
        Me.chi_edu_grade_label2.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label2.Name = "chi_edu_grade_label2"
        Me.chi_edu_grade_label2.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label2.TabIndex = 0
        Me.chi_edu_grade_label2.Text = "年生"
        '
        'chi_edu_year_label2
        '
        Me.chi_edu_year_label2.AutoSize = True
        Me.chi_edu_year_label2.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label2.Name = "chi_edu_year_label2"
        Me.chi_edu_year_label2.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label2.TabIndex = 1
        Me.chi_edu_year_label2.Text = "学年"
        '
        'chi_edu_year_text2
        '
        Me.chi_edu_year_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text2.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text2.Name = "chi_edu_year_text2"
        Me.chi_edu_year_text2.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text2.TabIndex = 2
        '
        'chi_edu_status_label2
        '
        Me.chi_edu_status_label2.AutoSize = True
        Me.chi_edu_status_label2.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label2.Name = "chi_edu_status_label2"
        Me.chi_edu_status_label2.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label2.TabIndex = 3
        Me.chi_edu_status_label2.Text = "就学状況"
        '
        'chi_edu_status_combo2
        '
        Me.chi_edu_status_combo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo2.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo2.Name = "chi_edu_status_combo2"
        Me.chi_edu_status_combo2.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo2.TabIndex = 4
        '
        'chi_edu_fs_age_label2
        '
        Me.chi_edu_fs_age_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "age", True))
        Me.chi_edu_fs_age_label2.AutoSize = True
        Me.chi_edu_fs_age_label2.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label2.Name = "chi_edu_fs_age_label2"
        Me.chi_edu_fs_age_label2.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label2.TabIndex = 5
        '
        'chi_edu_age_label2
        '
        Me.chi_edu_age_label2.AutoSize = True
        Me.chi_edu_age_label2.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label2.Name = "chi_edu_age_label2"
        Me.chi_edu_age_label2.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label2.TabIndex = 6
        Me.chi_edu_age_label2.Text = "年齢"
        '
        'chi_edu_fsno_label2
        '
        Me.chi_edu_fsno_label2.AutoSize = True
        Me.chi_edu_fsno_label2.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label2.Name = "chi_edu_fsno_label2"
        Me.chi_edu_fsno_label2.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label2.TabIndex = 7
        Me.chi_edu_fsno_label2.Text = "お子様"
        '
        'chi_edu_fsno_text2
        '
        Me.chi_edu_fsno_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text2.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text2.Name = "chi_edu_fsno_text2"
        Me.chi_edu_fsno_text2.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text2.TabIndex = 8
        '
        'chi_edu_school_type_panel2
        '
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_area_mno2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_area_label2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_study_mno2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_colleges_label2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_college_mno2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_high_school_mno2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_mid_school_mno2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_ele_school_mno2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_kind_school_mno2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_school_type_label2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_college_label2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_high_school_label2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_mid_school_label2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_ele_school_label2)
        Me.chi_edu_school_type_panel2.Controls.Add(Me.chi_edu_kind_school_label2)
        Me.chi_edu_school_type_panel2.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel2.Name = "chi_edu_school_type_panel2"
        Me.chi_edu_school_type_panel2.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel2.TabIndex = 9
        '
        'chi_edu_area_mno2
        '
        Me.chi_edu_area_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl2BindingSource, "area_mno", True))
        Me.chi_edu_area_mno2.DataSource = Me.Areamst1BindingSource
        Me.chi_edu_area_mno2.DisplayMember = "area_name"
        Me.chi_edu_area_mno2.FormattingEnabled = True
        Me.chi_edu_area_mno2.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno2.Name = "chi_edu_area_mno2"
        Me.chi_edu_area_mno2.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno2.TabIndex = 0
        Me.chi_edu_area_mno2.ValueMember = "area_name"
        '
        'chi_edu_area_label2
        '
        Me.chi_edu_area_label2.AutoSize = True
        Me.chi_edu_area_label2.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label2.Name = "chi_edu_area_label2"
        Me.chi_edu_area_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label2.TabIndex = 1
        Me.chi_edu_area_label2.Text = "住まい"
        '
        'chi_edu_study_mno2
        '
        Me.chi_edu_study_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl2BindingSource, "study_mno", True))
        Me.chi_edu_study_mno2.DataSource = Me.Studymst1BindingSource
        Me.chi_edu_study_mno2.DisplayMember = "study_name"
        Me.chi_edu_study_mno2.FormattingEnabled = True
        Me.chi_edu_study_mno2.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno2.Name = "chi_edu_study_mno2"
        Me.chi_edu_study_mno2.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno2.TabIndex = 2
        Me.chi_edu_study_mno2.ValueMember = "study_name"
        '
        'chi_edu_colleges_label2
        '
        Me.chi_edu_colleges_label2.AutoSize = True
        Me.chi_edu_colleges_label2.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label2.Name = "chi_edu_colleges_label2"
        Me.chi_edu_colleges_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label2.TabIndex = 3
        Me.chi_edu_colleges_label2.Text = "学部"
        '
        'chi_edu_college_mno2
        '
        Me.chi_edu_college_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl2BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno2.DataSource = Me.Collengemst1BindingSource
        Me.chi_edu_college_mno2.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno2.FormattingEnabled = True
        Me.chi_edu_college_mno2.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno2.Name = "chi_edu_college_mno2"
        Me.chi_edu_college_mno2.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno2.TabIndex = 4
        Me.chi_edu_college_mno2.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno2
        '
        Me.chi_edu_high_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl2BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno2.DataSource = Me.Schoolmst1BindingSource1
        Me.chi_edu_high_school_mno2.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno2.FormattingEnabled = True
        Me.chi_edu_high_school_mno2.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno2.Name = "chi_edu_high_school_mno2"
        Me.chi_edu_high_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno2.TabIndex = 5
        Me.chi_edu_high_school_mno2.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno2
        '
        Me.chi_edu_mid_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl2BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno2.DataSource = Me.Schoolmst11BindingSource
        Me.chi_edu_mid_school_mno2.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno2.FormattingEnabled = True
        Me.chi_edu_mid_school_mno2.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno2.Name = "chi_edu_mid_school_mno2"
        Me.chi_edu_mid_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno2.TabIndex = 6
        Me.chi_edu_mid_school_mno2.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno2
        '
        Me.chi_edu_ele_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl2BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno2.DataSource = Me.Schoolmst21BindingSource
        Me.chi_edu_ele_school_mno2.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno2.FormattingEnabled = True
        Me.chi_edu_ele_school_mno2.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno2.Name = "chi_edu_ele_school_mno2"
        Me.chi_edu_ele_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno2.TabIndex = 7
        Me.chi_edu_ele_school_mno2.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno2
        '
        Me.chi_edu_kind_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl2BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno2.DataSource = Me.Schoolmst31BindingSource
        Me.chi_edu_kind_school_mno2.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno2.FormattingEnabled = True
        Me.chi_edu_kind_school_mno2.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno2.Name = "chi_edu_kind_school_mno2"
        Me.chi_edu_kind_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno2.TabIndex = 8
        Me.chi_edu_kind_school_mno2.ValueMember = "school_name"
        '
        'chi_edu_school_type_label2
        '
        Me.chi_edu_school_type_label2.AutoSize = True
        Me.chi_edu_school_type_label2.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label2.Name = "chi_edu_school_type_label2"
        Me.chi_edu_school_type_label2.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label2.TabIndex = 9
        Me.chi_edu_school_type_label2.Text = "学校種別"
        '
        'chi_edu_college_label2
        '
        Me.chi_edu_college_label2.AutoSize = True
        Me.chi_edu_college_label2.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label2.Name = "chi_edu_college_label2"
        Me.chi_edu_college_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label2.TabIndex = 10
        Me.chi_edu_college_label2.Text = "大学"
        '
        'chi_edu_high_school_label2
        '
        Me.chi_edu_high_school_label2.AutoSize = True
        Me.chi_edu_high_school_label2.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label2.Name = "chi_edu_high_school_label2"
        Me.chi_edu_high_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label2.TabIndex = 11
        Me.chi_edu_high_school_label2.Text = "高校"
        '
        'chi_edu_mid_school_label2
        '
        Me.chi_edu_mid_school_label2.AutoSize = True
        Me.chi_edu_mid_school_label2.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label2.Name = "chi_edu_mid_school_label2"
        Me.chi_edu_mid_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label2.TabIndex = 12
        Me.chi_edu_mid_school_label2.Text = "中学校"
        '
        'chi_edu_ele_school_label2
        '
        Me.chi_edu_ele_school_label2.AutoSize = True
        Me.chi_edu_ele_school_label2.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label2.Name = "chi_edu_ele_school_label2"
        Me.chi_edu_ele_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label2.TabIndex = 13
        Me.chi_edu_ele_school_label2.Text = "小学校"
        '
        'chi_edu_kind_school_label2
        '
        Me.chi_edu_kind_school_label2.AutoSize = True
        Me.chi_edu_kind_school_label2.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label2.Name = "chi_edu_kind_school_label2"
        Me.chi_edu_kind_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label2.TabIndex = 14
        Me.chi_edu_kind_school_label2.Text = "幼稚園"
        '
        'chi_edu_school_val_panel2
        '
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_mid_val_det_btn2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_mid_val_label2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_ele_val_det_btn2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_ele_val_label2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_kind_val_det_btn2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_kind_val_label2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_school_val_label2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_ele_school_val2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_high_school_val2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_college_school_val2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_kind_school_val2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_colleges_val_label2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_college_val_det_btn2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_college_val_label2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_high_val_det_btn2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_high_val_label2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_mid_school_val2)
        Me.chi_edu_school_val_panel2.Controls.Add(Me.chi_edu_school_test_val_btn2)
        Me.chi_edu_school_val_panel2.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel2.Name = "chi_edu_school_val_panel2"
        Me.chi_edu_school_val_panel2.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel2.TabIndex = 10
        '
        'chi_edu_mid_val_det_btn2
        '
        Me.chi_edu_mid_val_det_btn2.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn2.Name = "chi_edu_mid_val_det_btn2"
        Me.chi_edu_mid_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn2.TabIndex = 0
        Me.chi_edu_mid_val_det_btn2.Text = "詳細"
        Me.chi_edu_mid_val_det_btn2.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label2
        '
        Me.chi_edu_mid_val_label2.AutoSize = True
        Me.chi_edu_mid_val_label2.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label2.Name = "chi_edu_mid_val_label2"
        Me.chi_edu_mid_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label2.TabIndex = 1
        Me.chi_edu_mid_val_label2.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn2
        '
        Me.chi_edu_ele_val_det_btn2.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn2.Name = "chi_edu_ele_val_det_btn2"
        Me.chi_edu_ele_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn2.TabIndex = 2
        Me.chi_edu_ele_val_det_btn2.Text = "詳細"
        Me.chi_edu_ele_val_det_btn2.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label2
        '
        Me.chi_edu_ele_val_label2.AutoSize = True
        Me.chi_edu_ele_val_label2.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label2.Name = "chi_edu_ele_val_label2"
        Me.chi_edu_ele_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label2.TabIndex = 3
        Me.chi_edu_ele_val_label2.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn2
        '
        Me.chi_edu_kind_val_det_btn2.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn2.Name = "chi_edu_kind_val_det_btn2"
        Me.chi_edu_kind_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn2.TabIndex = 4
        Me.chi_edu_kind_val_det_btn2.Text = "詳細"
        Me.chi_edu_kind_val_det_btn2.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label2
        '
        Me.chi_edu_kind_val_label2.AutoSize = True
        Me.chi_edu_kind_val_label2.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label2.Name = "chi_edu_kind_val_label2"
        Me.chi_edu_kind_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label2.TabIndex = 5
        Me.chi_edu_kind_val_label2.Text = "幼稚園"
        '
        'chi_edu_school_val_label2
        '
        Me.chi_edu_school_val_label2.AutoSize = True
        Me.chi_edu_school_val_label2.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label2.Name = "chi_edu_school_val_label2"
        Me.chi_edu_school_val_label2.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label2.TabIndex = 6
        Me.chi_edu_school_val_label2.Text = "教育費"
        '
        'chi_edu_ele_school_val2
        '
        Me.chi_edu_ele_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val2.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val2.Name = "chi_edu_ele_school_val2"
        Me.chi_edu_ele_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val2.TabIndex = 7
        '
        'chi_edu_high_school_val2
        '
        Me.chi_edu_high_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val2.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val2.Name = "chi_edu_high_school_val2"
        Me.chi_edu_high_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val2.TabIndex = 8
        '
        'chi_edu_college_school_val2
        '
        Me.chi_edu_college_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val2.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val2.Name = "chi_edu_college_school_val2"
        Me.chi_edu_college_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val2.TabIndex = 9
        '
        'chi_edu_kind_school_val2
        '
        Me.chi_edu_kind_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val2.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val2.Name = "chi_edu_kind_school_val2"
        Me.chi_edu_kind_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val2.TabIndex = 10
        '
        'chi_edu_colleges_val_label2
        '
        Me.chi_edu_colleges_val_label2.AutoSize = True
        Me.chi_edu_colleges_val_label2.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label2.Name = "chi_edu_colleges_val_label2"
        Me.chi_edu_colleges_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label2.TabIndex = 11
        Me.chi_edu_colleges_val_label2.Text = "大学等"
        '
        'chi_edu_college_val_det_btn2
        '
        Me.chi_edu_college_val_det_btn2.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn2.Name = "chi_edu_college_val_det_btn2"
        Me.chi_edu_college_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn2.TabIndex = 12
        Me.chi_edu_college_val_det_btn2.Text = "詳細"
        Me.chi_edu_college_val_det_btn2.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label2
        '
        Me.chi_edu_college_val_label2.AutoSize = True
        Me.chi_edu_college_val_label2.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label2.Name = "chi_edu_college_val_label2"
        Me.chi_edu_college_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label2.TabIndex = 13
        Me.chi_edu_college_val_label2.Text = "大学"
        '
        'chi_edu_high_val_det_btn2
        '
        Me.chi_edu_high_val_det_btn2.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn2.Name = "chi_edu_high_val_det_btn2"
        Me.chi_edu_high_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn2.TabIndex = 14
        Me.chi_edu_high_val_det_btn2.Text = "詳細"
        Me.chi_edu_high_val_det_btn2.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label2
        '
        Me.chi_edu_high_val_label2.AutoSize = True
        Me.chi_edu_high_val_label2.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label2.Name = "chi_edu_high_val_label2"
        Me.chi_edu_high_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label2.TabIndex = 15
        Me.chi_edu_high_val_label2.Text = "高校"
        '
        'chi_edu_mid_school_val2
        '
        Me.chi_edu_mid_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val2.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val2.Name = "chi_edu_mid_school_val2"
        Me.chi_edu_mid_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val2.TabIndex = 16
        '
        'chi_edu_school_test_val_btn2
        '
        Me.chi_edu_school_test_val_btn2.Location = New System.Drawing.Point(620, 17)
        Me.chi_edu_school_test_val_btn2.Name = "chi_edu_school_test_val_btn2"
        Me.chi_edu_school_test_val_btn2.Size = New System.Drawing.Size(100, 23)
        Me.chi_edu_school_test_val_btn2.TabIndex = 17
        Me.chi_edu_school_test_val_btn2.Text = "教育費参考資料"
        Me.chi_edu_school_test_val_btn2.UseVisualStyleBackColor = True
        '
        'chi_edu_all_val_panel2
        '
        Me.chi_edu_all_val_panel2.Controls.Add(Me.chi_edu_all_vals_label2)
        Me.chi_edu_all_val_panel2.Controls.Add(Me.chi_edu_all_val_label2)
        Me.chi_edu_all_val_panel2.Controls.Add(Me.chi_edu_all_upval_label2)
        Me.chi_edu_all_val_panel2.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel2.Name = "chi_edu_all_val_panel2"
        Me.chi_edu_all_val_panel2.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel2.TabIndex = 11
        '
        'chi_edu_all_vals_label2
        '
        Me.chi_edu_all_vals_label2.AutoSize = True
        Me.chi_edu_all_vals_label2.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label2.Name = "chi_edu_all_vals_label2"
        Me.chi_edu_all_vals_label2.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label2.TabIndex = 0
        Me.chi_edu_all_vals_label2.Text = "合計金額"
        '
        'chi_edu_all_val_label2
        '
        Me.chi_edu_all_val_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "all_val", True))
        Me.chi_edu_all_val_label2.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label2.Name = "chi_edu_all_val_label2"
        Me.chi_edu_all_val_label2.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label2.TabIndex = 1
        '
        'chi_edu_all_upval_label2
        '
        Me.chi_edu_all_upval_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl2BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label2.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label2.Name = "chi_edu_all_upval_label2"
        Me.chi_edu_all_upval_label2.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label2.TabIndex = 2
        '
        'chi_edu3
        '
        Me.chi_edu3.Controls.Add(Me.chi_edu_grade_label3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_year_label3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_year_text3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_status_label3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_status_combo3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_fs_age_label3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_age_label3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_fsno_label3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_fsno_text3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_school_val_panel3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_school_type_panel3)
        Me.chi_edu3.Controls.Add(Me.chi_edu_all_val_panel3)
        Me.chi_edu3.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu3.Location = New System.Drawing.Point(6, 294)
        Me.chi_edu3.Name = "chi_edu3"
        Me.chi_edu3.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu3.TabIndex = 5
        '
        'chi_edu_grade_label3
        '
        Me.chi_edu_grade_label3.AutoSize = True
        Me.chi_edu_grade_label3.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label3.Name = "chi_edu_grade_label3"
        Me.chi_edu_grade_label3.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label3.TabIndex = 0
        Me.chi_edu_grade_label3.Text = "年生"
        '
        'chi_edu_year_label3
        '
        Me.chi_edu_year_label3.AutoSize = True
        Me.chi_edu_year_label3.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label3.Name = "chi_edu_year_label3"
        Me.chi_edu_year_label3.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label3.TabIndex = 1
        Me.chi_edu_year_label3.Text = "学年"
        '
        'chi_edu_year_text3
        '
        Me.chi_edu_year_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text3.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text3.Name = "chi_edu_year_text3"
        Me.chi_edu_year_text3.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text3.TabIndex = 2
        '
        'chi_edu_status_label3
        '
        Me.chi_edu_status_label3.AutoSize = True
        Me.chi_edu_status_label3.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label3.Name = "chi_edu_status_label3"
        Me.chi_edu_status_label3.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label3.TabIndex = 3
        Me.chi_edu_status_label3.Text = "就学状況"
        '
        'chi_edu_status_combo3
        '
        Me.chi_edu_status_combo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo3.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo3.Name = "chi_edu_status_combo3"
        Me.chi_edu_status_combo3.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo3.TabIndex = 4
        '
        'chi_edu_fs_age_label3
        '
        Me.chi_edu_fs_age_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "age", True))
        Me.chi_edu_fs_age_label3.AutoSize = True
        Me.chi_edu_fs_age_label3.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label3.Name = "chi_edu_fs_age_label3"
        Me.chi_edu_fs_age_label3.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label3.TabIndex = 5
        '
        'chi_edu_age_label3
        '
        Me.chi_edu_age_label3.AutoSize = True
        Me.chi_edu_age_label3.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label3.Name = "chi_edu_age_label3"
        Me.chi_edu_age_label3.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label3.TabIndex = 6
        Me.chi_edu_age_label3.Text = "年齢"
        '
        'chi_edu_fsno_label3
        '
        Me.chi_edu_fsno_label3.AutoSize = True
        Me.chi_edu_fsno_label3.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label3.Name = "chi_edu_fsno_label3"
        Me.chi_edu_fsno_label3.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label3.TabIndex = 7
        Me.chi_edu_fsno_label3.Text = "お子様"
        '
        'chi_edu_fsno_text3
        '
        Me.chi_edu_fsno_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text3.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text3.Name = "chi_edu_fsno_text3"
        Me.chi_edu_fsno_text3.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text3.TabIndex = 8
        '
        'chi_edu_school_val_panel3
        '
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_kind_school_val3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_colleges_val_label3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_college_val_det_btn3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_college_val_label3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_high_val_det_btn3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_high_val_label3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_mid_val_det_btn3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_mid_val_label3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_ele_val_det_btn3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_ele_val_label3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_kind_val_det_btn3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_kind_val_label3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_school_val_label3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_high_school_val3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_college_school_val3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_ele_school_val3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_mid_school_val3)
        Me.chi_edu_school_val_panel3.Controls.Add(Me.chi_edu_school_test_val_btn3)
        Me.chi_edu_school_val_panel3.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel3.Name = "chi_edu_school_val_panel3"
        Me.chi_edu_school_val_panel3.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel3.TabIndex = 9
        '
        'chi_edu_kind_school_val3
        '
        Me.chi_edu_kind_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val3.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val3.Name = "chi_edu_kind_school_val3"
        Me.chi_edu_kind_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val3.TabIndex = 0
        '
        'chi_edu_colleges_val_label3
        '
        Me.chi_edu_colleges_val_label3.AutoSize = True
        Me.chi_edu_colleges_val_label3.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label3.Name = "chi_edu_colleges_val_label3"
        Me.chi_edu_colleges_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label3.TabIndex = 1
        Me.chi_edu_colleges_val_label3.Text = "大学等"
        '
        'chi_edu_college_val_det_btn3
        '
        Me.chi_edu_college_val_det_btn3.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn3.Name = "chi_edu_college_val_det_btn3"
        Me.chi_edu_college_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn3.TabIndex = 2
        Me.chi_edu_college_val_det_btn3.Text = "詳細"
        Me.chi_edu_college_val_det_btn3.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label3
        '
        Me.chi_edu_college_val_label3.AutoSize = True
        Me.chi_edu_college_val_label3.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label3.Name = "chi_edu_college_val_label3"
        Me.chi_edu_college_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label3.TabIndex = 3
        Me.chi_edu_college_val_label3.Text = "大学"
        '
        'chi_edu_high_val_det_btn3
        '
        Me.chi_edu_high_val_det_btn3.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn3.Name = "chi_edu_high_val_det_btn3"
        Me.chi_edu_high_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn3.TabIndex = 4
        Me.chi_edu_high_val_det_btn3.Text = "詳細"
        Me.chi_edu_high_val_det_btn3.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label3
        '
        Me.chi_edu_high_val_label3.AutoSize = True
        Me.chi_edu_high_val_label3.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label3.Name = "chi_edu_high_val_label3"
        Me.chi_edu_high_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label3.TabIndex = 5
        Me.chi_edu_high_val_label3.Text = "高校"
        '
        'chi_edu_mid_val_det_btn3
        '
        Me.chi_edu_mid_val_det_btn3.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn3.Name = "chi_edu_mid_val_det_btn3"
        Me.chi_edu_mid_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn3.TabIndex = 6
        Me.chi_edu_mid_val_det_btn3.Text = "詳細"
        Me.chi_edu_mid_val_det_btn3.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label3
        '
        Me.chi_edu_mid_val_label3.AutoSize = True
        Me.chi_edu_mid_val_label3.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label3.Name = "chi_edu_mid_val_label3"
        Me.chi_edu_mid_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label3.TabIndex = 7
        Me.chi_edu_mid_val_label3.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn3
        '
        Me.chi_edu_ele_val_det_btn3.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn3.Name = "chi_edu_ele_val_det_btn3"
        Me.chi_edu_ele_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn3.TabIndex = 8
        Me.chi_edu_ele_val_det_btn3.Text = "詳細"
        Me.chi_edu_ele_val_det_btn3.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label3
        '
        Me.chi_edu_ele_val_label3.AutoSize = True
        Me.chi_edu_ele_val_label3.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label3.Name = "chi_edu_ele_val_label3"
        Me.chi_edu_ele_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label3.TabIndex = 9
        Me.chi_edu_ele_val_label3.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn3
        '
        Me.chi_edu_kind_val_det_btn3.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn3.Name = "chi_edu_kind_val_det_btn3"
        Me.chi_edu_kind_val_det_btn3.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn3.TabIndex = 10
        Me.chi_edu_kind_val_det_btn3.Text = "詳細"
        Me.chi_edu_kind_val_det_btn3.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label3
        '
        Me.chi_edu_kind_val_label3.AutoSize = True
        Me.chi_edu_kind_val_label3.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label3.Name = "chi_edu_kind_val_label3"
        Me.chi_edu_kind_val_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label3.TabIndex = 11
        Me.chi_edu_kind_val_label3.Text = "幼稚園"
        '
        'chi_edu_school_val_label3
        '
        Me.chi_edu_school_val_label3.AutoSize = True
        Me.chi_edu_school_val_label3.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label3.Name = "chi_edu_school_val_label3"
        Me.chi_edu_school_val_label3.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label3.TabIndex = 12
        Me.chi_edu_school_val_label3.Text = "教育費"
        '
        'chi_edu_high_school_val3
        '
        Me.chi_edu_high_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val3.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val3.Name = "chi_edu_high_school_val3"
        Me.chi_edu_high_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val3.TabIndex = 13
        '
        'chi_edu_college_school_val3
        '
        Me.chi_edu_college_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val3.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val3.Name = "chi_edu_college_school_val3"
        Me.chi_edu_college_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val3.TabIndex = 14
        '
        'chi_edu_ele_school_val3
        '
        Me.chi_edu_ele_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val3.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val3.Name = "chi_edu_ele_school_val3"
        Me.chi_edu_ele_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val3.TabIndex = 15
        '
        'chi_edu_mid_school_val3
        '
        Me.chi_edu_mid_school_val3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val3.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val3.Name = "chi_edu_mid_school_val3"
        Me.chi_edu_mid_school_val3.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val3.TabIndex = 16
        '
        'chi_edu_school_test_val_btn3
        '
        Me.chi_edu_school_test_val_btn3.Location = New System.Drawing.Point(620, 17)
        Me.chi_edu_school_test_val_btn3.Name = "chi_edu_school_test_val_btn3"
        Me.chi_edu_school_test_val_btn3.Size = New System.Drawing.Size(100, 23)
        Me.chi_edu_school_test_val_btn3.TabIndex = 17
        Me.chi_edu_school_test_val_btn3.Text = "教育費参考資料"
        Me.chi_edu_school_test_val_btn3.UseVisualStyleBackColor = True
        '
        'chi_edu_school_type_panel3
        '
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_area_mno3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_area_label3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_study_mno3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_colleges_label3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_college_mno3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_high_school_mno3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_mid_school_mno3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_ele_school_mno3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_kind_school_mno3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_school_type_label3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_college_label3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_high_school_label3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_mid_school_label3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_ele_school_label3)
        Me.chi_edu_school_type_panel3.Controls.Add(Me.chi_edu_kind_school_label3)
        Me.chi_edu_school_type_panel3.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel3.Name = "chi_edu_school_type_panel3"
        Me.chi_edu_school_type_panel3.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel3.TabIndex = 10
        '
        'chi_edu_area_mno3
        '
        Me.chi_edu_area_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl3BindingSource, "area_mno", True))
        Me.chi_edu_area_mno3.DataSource = Me.Areamst2BindingSource
        Me.chi_edu_area_mno3.DisplayMember = "area_name"
        Me.chi_edu_area_mno3.FormattingEnabled = True
        Me.chi_edu_area_mno3.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno3.Name = "chi_edu_area_mno3"
        Me.chi_edu_area_mno3.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno3.TabIndex = 0
        Me.chi_edu_area_mno3.ValueMember = "area_name"
        '
        'chi_edu_area_label3
        '
        Me.chi_edu_area_label3.AutoSize = True
        Me.chi_edu_area_label3.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label3.Name = "chi_edu_area_label3"
        Me.chi_edu_area_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label3.TabIndex = 1
        Me.chi_edu_area_label3.Text = "住まい"
        '
        'chi_edu_study_mno3
        '
        Me.chi_edu_study_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl3BindingSource, "study_mno", True))
        Me.chi_edu_study_mno3.DataSource = Me.Studymst2BindingSource
        Me.chi_edu_study_mno3.DisplayMember = "study_name"
        Me.chi_edu_study_mno3.FormattingEnabled = True
        Me.chi_edu_study_mno3.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno3.Name = "chi_edu_study_mno3"
        Me.chi_edu_study_mno3.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno3.TabIndex = 2
        Me.chi_edu_study_mno3.ValueMember = "study_name"
        '
        'chi_edu_colleges_label3
        '
        Me.chi_edu_colleges_label3.AutoSize = True
        Me.chi_edu_colleges_label3.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label3.Name = "chi_edu_colleges_label3"
        Me.chi_edu_colleges_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label3.TabIndex = 3
        Me.chi_edu_colleges_label3.Text = "学部"
        '
        'chi_edu_college_mno3
        '
        Me.chi_edu_college_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl3BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno3.DataSource = Me.Collengemst2BindingSource
        Me.chi_edu_college_mno3.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno3.FormattingEnabled = True
        Me.chi_edu_college_mno3.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno3.Name = "chi_edu_college_mno3"
        Me.chi_edu_college_mno3.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno3.TabIndex = 4
        Me.chi_edu_college_mno3.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno3
        '
        Me.chi_edu_high_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl3BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno3.DataSource = Me.Schoolmst2BindingSource1
        Me.chi_edu_high_school_mno3.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno3.FormattingEnabled = True
        Me.chi_edu_high_school_mno3.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno3.Name = "chi_edu_high_school_mno3"
        Me.chi_edu_high_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno3.TabIndex = 5
        Me.chi_edu_high_school_mno3.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno3
        '
        Me.chi_edu_mid_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl3BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno3.DataSource = Me.Schoolmst12BindingSource
        Me.chi_edu_mid_school_mno3.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno3.FormattingEnabled = True
        Me.chi_edu_mid_school_mno3.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno3.Name = "chi_edu_mid_school_mno3"
        Me.chi_edu_mid_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno3.TabIndex = 6
        Me.chi_edu_mid_school_mno3.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno3
        '
        Me.chi_edu_ele_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl3BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno3.DataSource = Me.Schoolmst22BindingSource
        Me.chi_edu_ele_school_mno3.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno3.FormattingEnabled = True
        Me.chi_edu_ele_school_mno3.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno3.Name = "chi_edu_ele_school_mno3"
        Me.chi_edu_ele_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno3.TabIndex = 7
        Me.chi_edu_ele_school_mno3.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno3
        '
        Me.chi_edu_kind_school_mno3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl3BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno3.DataSource = Me.Schoolmst32BindingSource
        Me.chi_edu_kind_school_mno3.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno3.FormattingEnabled = True
        Me.chi_edu_kind_school_mno3.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno3.Name = "chi_edu_kind_school_mno3"
        Me.chi_edu_kind_school_mno3.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno3.TabIndex = 8
        Me.chi_edu_kind_school_mno3.ValueMember = "school_name"
        '
        'chi_edu_school_type_label3
        '
        Me.chi_edu_school_type_label3.AutoSize = True
        Me.chi_edu_school_type_label3.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label3.Name = "chi_edu_school_type_label3"
        Me.chi_edu_school_type_label3.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label3.TabIndex = 9
        Me.chi_edu_school_type_label3.Text = "学校種別"
        '
        'chi_edu_college_label3
        '
        Me.chi_edu_college_label3.AutoSize = True
        Me.chi_edu_college_label3.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label3.Name = "chi_edu_college_label3"
        Me.chi_edu_college_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label3.TabIndex = 10
        Me.chi_edu_college_label3.Text = "大学"
        '
        'chi_edu_high_school_label3
        '
        Me.chi_edu_high_school_label3.AutoSize = True
        Me.chi_edu_high_school_label3.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label3.Name = "chi_edu_high_school_label3"
        Me.chi_edu_high_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label3.TabIndex = 11
        Me.chi_edu_high_school_label3.Text = "高校"
        '
        'chi_edu_mid_school_label3
        '
        Me.chi_edu_mid_school_label3.AutoSize = True
        Me.chi_edu_mid_school_label3.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label3.Name = "chi_edu_mid_school_label3"
        Me.chi_edu_mid_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label3.TabIndex = 12
        Me.chi_edu_mid_school_label3.Text = "中学校"
        '
        'chi_edu_ele_school_label3
        '
        Me.chi_edu_ele_school_label3.AutoSize = True
        Me.chi_edu_ele_school_label3.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label3.Name = "chi_edu_ele_school_label3"
        Me.chi_edu_ele_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label3.TabIndex = 13
        Me.chi_edu_ele_school_label3.Text = "小学校"
        '
        'chi_edu_kind_school_label3
        '
        Me.chi_edu_kind_school_label3.AutoSize = True
        Me.chi_edu_kind_school_label3.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label3.Name = "chi_edu_kind_school_label3"
        Me.chi_edu_kind_school_label3.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label3.TabIndex = 14
        Me.chi_edu_kind_school_label3.Text = "幼稚園"
        '
        'chi_edu_all_val_panel3
        '
        Me.chi_edu_all_val_panel3.Controls.Add(Me.chi_edu_all_vals_label3)
        Me.chi_edu_all_val_panel3.Controls.Add(Me.chi_edu_all_val_label3)
        Me.chi_edu_all_val_panel3.Controls.Add(Me.chi_edu_all_upval_label3)
        Me.chi_edu_all_val_panel3.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel3.Name = "chi_edu_all_val_panel3"
        Me.chi_edu_all_val_panel3.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel3.TabIndex = 11
        '
        'chi_edu_all_vals_label3
        '
        Me.chi_edu_all_vals_label3.AutoSize = True
        Me.chi_edu_all_vals_label3.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label3.Name = "chi_edu_all_vals_label3"
        Me.chi_edu_all_vals_label3.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label3.TabIndex = 0
        Me.chi_edu_all_vals_label3.Text = "合計金額"
        '
        'chi_edu_all_val_label3
        '
        Me.chi_edu_all_val_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "all_val", True))
        Me.chi_edu_all_val_label3.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label3.Name = "chi_edu_all_val_label3"
        Me.chi_edu_all_val_label3.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label3.TabIndex = 1
        '
        'chi_edu_all_upval_label3
        '
        Me.chi_edu_all_upval_label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl3BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label3.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label3.Name = "chi_edu_all_upval_label3"
        Me.chi_edu_all_upval_label3.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label3.TabIndex = 2
        '
        'chi_edu4
        '
        Me.chi_edu4.Controls.Add(Me.chi_edu_grade_label4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_year_label4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_year_text4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_status_label4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_status_combo4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_fs_age_label4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_age_label4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_fsno_label4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_fsno_text4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_school_val_panel4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_school_type_panel4)
        Me.chi_edu4.Controls.Add(Me.chi_edu_all_val_panel4)
        Me.chi_edu4.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu4.Location = New System.Drawing.Point(6, 422)
        Me.chi_edu4.Name = "chi_edu4"
        Me.chi_edu4.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu4.TabIndex = 6
        '
        'chi_edu_grade_label4
        '
        Me.chi_edu_grade_label4.AutoSize = True
        Me.chi_edu_grade_label4.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label4.Name = "chi_edu_grade_label4"
        Me.chi_edu_grade_label4.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label4.TabIndex = 0
        Me.chi_edu_grade_label4.Text = "年生"
        '
        'chi_edu_year_label4
        '
        Me.chi_edu_year_label4.AutoSize = True
        Me.chi_edu_year_label4.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label4.Name = "chi_edu_year_label4"
        Me.chi_edu_year_label4.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label4.TabIndex = 1
        Me.chi_edu_year_label4.Text = "学年"
        '
        'chi_edu_year_text4
        '
        Me.chi_edu_year_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text4.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text4.Name = "chi_edu_year_text4"
        Me.chi_edu_year_text4.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text4.TabIndex = 2
        '
        'chi_edu_status_label4
        '
        Me.chi_edu_status_label4.AutoSize = True
        Me.chi_edu_status_label4.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label4.Name = "chi_edu_status_label4"
        Me.chi_edu_status_label4.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label4.TabIndex = 3
        Me.chi_edu_status_label4.Text = "就学状況"
        '
        'chi_edu_status_combo4
        '
        Me.chi_edu_status_combo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo4.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo4.Name = "chi_edu_status_combo4"
        Me.chi_edu_status_combo4.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo4.TabIndex = 4
        '
        'chi_edu_fs_age_label4
        '
        Me.chi_edu_fs_age_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "age", True))
        Me.chi_edu_fs_age_label4.AutoSize = True
        Me.chi_edu_fs_age_label4.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label4.Name = "chi_edu_fs_age_label4"
        Me.chi_edu_fs_age_label4.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label4.TabIndex = 5
        '
        'chi_edu_age_label4
        '
        Me.chi_edu_age_label4.AutoSize = True
        Me.chi_edu_age_label4.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label4.Name = "chi_edu_age_label4"
        Me.chi_edu_age_label4.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label4.TabIndex = 6
        Me.chi_edu_age_label4.Text = "年齢"
        '
        'chi_edu_fsno_label4
        '
        Me.chi_edu_fsno_label4.AutoSize = True
        Me.chi_edu_fsno_label4.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label4.Name = "chi_edu_fsno_label4"
        Me.chi_edu_fsno_label4.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label4.TabIndex = 7
        Me.chi_edu_fsno_label4.Text = "お子様"
        '
        'chi_edu_fsno_text4
        '
        Me.chi_edu_fsno_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text4.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text4.Name = "chi_edu_fsno_text4"
        Me.chi_edu_fsno_text4.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text4.TabIndex = 8
        '
        'chi_edu_school_val_panel4
        '
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_high_school_val4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_college_school_val4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_kind_school_val4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_colleges_val_label4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_college_val_det_btn4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_college_val_label4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_high_val_det_btn4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_high_val_label4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_mid_val_det_btn4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_mid_val_label4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_ele_val_det_btn4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_ele_val_label4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_kind_val_det_btn4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_kind_val_label4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_school_val_label4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_ele_school_val4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_mid_school_val4)
        Me.chi_edu_school_val_panel4.Controls.Add(Me.chi_edu_school_test_val_btn4)
        Me.chi_edu_school_val_panel4.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel4.Name = "chi_edu_school_val_panel4"
        Me.chi_edu_school_val_panel4.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel4.TabIndex = 9
        '
        'chi_edu_high_school_val4
        '
        Me.chi_edu_high_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val4.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val4.Name = "chi_edu_high_school_val4"
        Me.chi_edu_high_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val4.TabIndex = 0
        '
        'chi_edu_college_school_val4
        '
        Me.chi_edu_college_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val4.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val4.Name = "chi_edu_college_school_val4"
        Me.chi_edu_college_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val4.TabIndex = 1
        '
        'chi_edu_kind_school_val4
        '
        Me.chi_edu_kind_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val4.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val4.Name = "chi_edu_kind_school_val4"
        Me.chi_edu_kind_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val4.TabIndex = 2
        '
        'chi_edu_colleges_val_label4
        '
        Me.chi_edu_colleges_val_label4.AutoSize = True
        Me.chi_edu_colleges_val_label4.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label4.Name = "chi_edu_colleges_val_label4"
        Me.chi_edu_colleges_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label4.TabIndex = 3
        Me.chi_edu_colleges_val_label4.Text = "大学等"
        '
        'chi_edu_college_val_det_btn4
        '
        Me.chi_edu_college_val_det_btn4.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn4.Name = "chi_edu_college_val_det_btn4"
        Me.chi_edu_college_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn4.TabIndex = 4
        Me.chi_edu_college_val_det_btn4.Text = "詳細"
        Me.chi_edu_college_val_det_btn4.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label4
        '
        Me.chi_edu_college_val_label4.AutoSize = True
        Me.chi_edu_college_val_label4.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label4.Name = "chi_edu_college_val_label4"
        Me.chi_edu_college_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label4.TabIndex = 5
        Me.chi_edu_college_val_label4.Text = "大学"
        '
        'chi_edu_high_val_det_btn4
        '
        Me.chi_edu_high_val_det_btn4.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn4.Name = "chi_edu_high_val_det_btn4"
        Me.chi_edu_high_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn4.TabIndex = 6
        Me.chi_edu_high_val_det_btn4.Text = "詳細"
        Me.chi_edu_high_val_det_btn4.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label4
        '
        Me.chi_edu_high_val_label4.AutoSize = True
        Me.chi_edu_high_val_label4.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label4.Name = "chi_edu_high_val_label4"
        Me.chi_edu_high_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label4.TabIndex = 7
        Me.chi_edu_high_val_label4.Text = "高校"
        '
        'chi_edu_mid_val_det_btn4
        '
        Me.chi_edu_mid_val_det_btn4.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn4.Name = "chi_edu_mid_val_det_btn4"
        Me.chi_edu_mid_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn4.TabIndex = 8
        Me.chi_edu_mid_val_det_btn4.Text = "詳細"
        Me.chi_edu_mid_val_det_btn4.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label4
        '
        Me.chi_edu_mid_val_label4.AutoSize = True
        Me.chi_edu_mid_val_label4.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label4.Name = "chi_edu_mid_val_label4"
        Me.chi_edu_mid_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label4.TabIndex = 9
        Me.chi_edu_mid_val_label4.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn4
        '
        Me.chi_edu_ele_val_det_btn4.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn4.Name = "chi_edu_ele_val_det_btn4"
        Me.chi_edu_ele_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn4.TabIndex = 10
        Me.chi_edu_ele_val_det_btn4.Text = "詳細"
        Me.chi_edu_ele_val_det_btn4.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label4
        '
        Me.chi_edu_ele_val_label4.AutoSize = True
        Me.chi_edu_ele_val_label4.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label4.Name = "chi_edu_ele_val_label4"
        Me.chi_edu_ele_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label4.TabIndex = 11
        Me.chi_edu_ele_val_label4.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn4
        '
        Me.chi_edu_kind_val_det_btn4.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn4.Name = "chi_edu_kind_val_det_btn4"
        Me.chi_edu_kind_val_det_btn4.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn4.TabIndex = 12
        Me.chi_edu_kind_val_det_btn4.Text = "詳細"
        Me.chi_edu_kind_val_det_btn4.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label4
        '
        Me.chi_edu_kind_val_label4.AutoSize = True
        Me.chi_edu_kind_val_label4.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label4.Name = "chi_edu_kind_val_label4"
        Me.chi_edu_kind_val_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label4.TabIndex = 13
        Me.chi_edu_kind_val_label4.Text = "幼稚園"
        '
        'chi_edu_school_val_label4
        '
        Me.chi_edu_school_val_label4.AutoSize = True
        Me.chi_edu_school_val_label4.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label4.Name = "chi_edu_school_val_label4"
        Me.chi_edu_school_val_label4.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label4.TabIndex = 14
        Me.chi_edu_school_val_label4.Text = "教育費"
        '
        'chi_edu_ele_school_val4
        '
        Me.chi_edu_ele_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val4.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val4.Name = "chi_edu_ele_school_val4"
        Me.chi_edu_ele_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val4.TabIndex = 15
        '
        'chi_edu_mid_school_val4
        '
        Me.chi_edu_mid_school_val4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val4.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val4.Name = "chi_edu_mid_school_val4"
        Me.chi_edu_mid_school_val4.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val4.TabIndex = 16
        '
        'chi_edu_school_test_val_btn4
        '
        Me.chi_edu_school_test_val_btn4.Location = New System.Drawing.Point(620, 17)
        Me.chi_edu_school_test_val_btn4.Name = "chi_edu_school_test_val_btn4"
        Me.chi_edu_school_test_val_btn4.Size = New System.Drawing.Size(100, 23)
        Me.chi_edu_school_test_val_btn4.TabIndex = 17
        Me.chi_edu_school_test_val_btn4.Text = "教育費参考資料"
        Me.chi_edu_school_test_val_btn4.UseVisualStyleBackColor = True
        '
        'chi_edu_school_type_panel4
        '
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_area_mno4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_area_label4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_study_mno4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_colleges_label4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_college_mno4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_high_school_mno4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_mid_school_mno4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_ele_school_mno4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_kind_school_mno4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_school_type_label4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_college_label4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_high_school_label4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_mid_school_label4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_ele_school_label4)
        Me.chi_edu_school_type_panel4.Controls.Add(Me.chi_edu_kind_school_label4)
        Me.chi_edu_school_type_panel4.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel4.Name = "chi_edu_school_type_panel4"
        Me.chi_edu_school_type_panel4.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel4.TabIndex = 10
        '
        'chi_edu_area_mno4
        '
        Me.chi_edu_area_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl4BindingSource, "area_mno", True))
        Me.chi_edu_area_mno4.DataSource = Me.Areamst3BindingSource
        Me.chi_edu_area_mno4.DisplayMember = "area_name"
        Me.chi_edu_area_mno4.FormattingEnabled = True
        Me.chi_edu_area_mno4.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno4.Name = "chi_edu_area_mno4"
        Me.chi_edu_area_mno4.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno4.TabIndex = 0
        Me.chi_edu_area_mno4.ValueMember = "area_name"
        '
        'chi_edu_area_label4
        '
        Me.chi_edu_area_label4.AutoSize = True
        Me.chi_edu_area_label4.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label4.Name = "chi_edu_area_label4"
        Me.chi_edu_area_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label4.TabIndex = 1
        Me.chi_edu_area_label4.Text = "住まい"
        '
        'chi_edu_study_mno4
        '
        Me.chi_edu_study_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl4BindingSource, "study_mno", True))
        Me.chi_edu_study_mno4.DataSource = Me.Studymst3BindingSource
        Me.chi_edu_study_mno4.DisplayMember = "study_name"
        Me.chi_edu_study_mno4.FormattingEnabled = True
        Me.chi_edu_study_mno4.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno4.Name = "chi_edu_study_mno4"
        Me.chi_edu_study_mno4.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno4.TabIndex = 2
        Me.chi_edu_study_mno4.ValueMember = "study_name"
        '
        'chi_edu_colleges_label4
        '
        Me.chi_edu_colleges_label4.AutoSize = True
        Me.chi_edu_colleges_label4.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label4.Name = "chi_edu_colleges_label4"
        Me.chi_edu_colleges_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label4.TabIndex = 3
        Me.chi_edu_colleges_label4.Text = "学部"
        '
        'chi_edu_college_mno4
        '
        Me.chi_edu_college_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl4BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno4.DataSource = Me.Collengemst3BindingSource
        Me.chi_edu_college_mno4.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno4.FormattingEnabled = True
        Me.chi_edu_college_mno4.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno4.Name = "chi_edu_college_mno4"
        Me.chi_edu_college_mno4.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno4.TabIndex = 4
        Me.chi_edu_college_mno4.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno4
        '
        Me.chi_edu_high_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl4BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno4.DataSource = Me.Schoolmst3BindingSource1
        Me.chi_edu_high_school_mno4.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno4.FormattingEnabled = True
        Me.chi_edu_high_school_mno4.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno4.Name = "chi_edu_high_school_mno4"
        Me.chi_edu_high_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno4.TabIndex = 5
        Me.chi_edu_high_school_mno4.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno4
        '
        Me.chi_edu_mid_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl4BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno4.DataSource = Me.Schoolmst13BindingSource
        Me.chi_edu_mid_school_mno4.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno4.FormattingEnabled = True
        Me.chi_edu_mid_school_mno4.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno4.Name = "chi_edu_mid_school_mno4"
        Me.chi_edu_mid_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno4.TabIndex = 6
        Me.chi_edu_mid_school_mno4.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno4
        '
        Me.chi_edu_ele_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl4BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno4.DataSource = Me.Schoolmst23BindingSource
        Me.chi_edu_ele_school_mno4.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno4.FormattingEnabled = True
        Me.chi_edu_ele_school_mno4.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno4.Name = "chi_edu_ele_school_mno4"
        Me.chi_edu_ele_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno4.TabIndex = 7
        Me.chi_edu_ele_school_mno4.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno4
        '
        Me.chi_edu_kind_school_mno4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl4BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno4.DataSource = Me.Schoolmst33BindingSource
        Me.chi_edu_kind_school_mno4.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno4.FormattingEnabled = True
        Me.chi_edu_kind_school_mno4.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno4.Name = "chi_edu_kind_school_mno4"
        Me.chi_edu_kind_school_mno4.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno4.TabIndex = 8
        Me.chi_edu_kind_school_mno4.ValueMember = "school_name"
        '
        'chi_edu_school_type_label4
        '
        Me.chi_edu_school_type_label4.AutoSize = True
        Me.chi_edu_school_type_label4.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label4.Name = "chi_edu_school_type_label4"
        Me.chi_edu_school_type_label4.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label4.TabIndex = 9
        Me.chi_edu_school_type_label4.Text = "学校種別"
        '
        'chi_edu_college_label4
        '
        Me.chi_edu_college_label4.AutoSize = True
        Me.chi_edu_college_label4.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label4.Name = "chi_edu_college_label4"
        Me.chi_edu_college_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label4.TabIndex = 10
        Me.chi_edu_college_label4.Text = "大学"
        '
        'chi_edu_high_school_label4
        '
        Me.chi_edu_high_school_label4.AutoSize = True
        Me.chi_edu_high_school_label4.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label4.Name = "chi_edu_high_school_label4"
        Me.chi_edu_high_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label4.TabIndex = 11
        Me.chi_edu_high_school_label4.Text = "高校"
        '
        'chi_edu_mid_school_label4
        '
        Me.chi_edu_mid_school_label4.AutoSize = True
        Me.chi_edu_mid_school_label4.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label4.Name = "chi_edu_mid_school_label4"
        Me.chi_edu_mid_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label4.TabIndex = 12
        Me.chi_edu_mid_school_label4.Text = "中学校"
        '
        'chi_edu_ele_school_label4
        '
        Me.chi_edu_ele_school_label4.AutoSize = True
        Me.chi_edu_ele_school_label4.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label4.Name = "chi_edu_ele_school_label4"
        Me.chi_edu_ele_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label4.TabIndex = 13
        Me.chi_edu_ele_school_label4.Text = "小学校"
        '
        'chi_edu_kind_school_label4
        '
        Me.chi_edu_kind_school_label4.AutoSize = True
        Me.chi_edu_kind_school_label4.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label4.Name = "chi_edu_kind_school_label4"
        Me.chi_edu_kind_school_label4.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label4.TabIndex = 14
        Me.chi_edu_kind_school_label4.Text = "幼稚園"
        '
        'chi_edu_all_val_panel4
        '
        Me.chi_edu_all_val_panel4.Controls.Add(Me.chi_edu_all_vals_label4)
        Me.chi_edu_all_val_panel4.Controls.Add(Me.chi_edu_all_val_label4)
        Me.chi_edu_all_val_panel4.Controls.Add(Me.chi_edu_all_upval_label4)
        Me.chi_edu_all_val_panel4.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel4.Name = "chi_edu_all_val_panel4"
        Me.chi_edu_all_val_panel4.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel4.TabIndex = 11
        '
        'chi_edu_all_vals_label4
        '
        Me.chi_edu_all_vals_label4.AutoSize = True
        Me.chi_edu_all_vals_label4.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label4.Name = "chi_edu_all_vals_label4"
        Me.chi_edu_all_vals_label4.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label4.TabIndex = 0
        Me.chi_edu_all_vals_label4.Text = "合計金額"
        '
        'chi_edu_all_val_label4
        '
        Me.chi_edu_all_val_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "all_val", True))
        Me.chi_edu_all_val_label4.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label4.Name = "chi_edu_all_val_label4"
        Me.chi_edu_all_val_label4.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label4.TabIndex = 1
        '
        'chi_edu_all_upval_label4
        '
        Me.chi_edu_all_upval_label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl4BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label4.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label4.Name = "chi_edu_all_upval_label4"
        Me.chi_edu_all_upval_label4.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label4.TabIndex = 2
        '
        'chi_edu5
        '
        Me.chi_edu5.Controls.Add(Me.chi_edu_grade_label5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_year_label5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_year_text5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_status_label5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_status_combo5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_fs_age_label5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_age_label5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_fsno_label5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_fsno_text5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_school_val_panel5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_school_type_panel5)
        Me.chi_edu5.Controls.Add(Me.chi_edu_all_val_panel5)
        Me.chi_edu5.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu5.Location = New System.Drawing.Point(6, 550)
        Me.chi_edu5.Name = "chi_edu5"
        Me.chi_edu5.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu5.TabIndex = 7
        '
        'chi_edu_grade_label5
        '
        Me.chi_edu_grade_label5.AutoSize = True
        Me.chi_edu_grade_label5.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label5.Name = "chi_edu_grade_label5"
        Me.chi_edu_grade_label5.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label5.TabIndex = 0
        Me.chi_edu_grade_label5.Text = "年生"
        '
        'chi_edu_year_label5
        '
        Me.chi_edu_year_label5.AutoSize = True
        Me.chi_edu_year_label5.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label5.Name = "chi_edu_year_label5"
        Me.chi_edu_year_label5.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label5.TabIndex = 1
        Me.chi_edu_year_label5.Text = "学年"
        '
        'chi_edu_year_text5
        '
        Me.chi_edu_year_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text5.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text5.Name = "chi_edu_year_text5"
        Me.chi_edu_year_text5.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text5.TabIndex = 2
        '
        'chi_edu_status_label5
        '
        Me.chi_edu_status_label5.AutoSize = True
        Me.chi_edu_status_label5.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label5.Name = "chi_edu_status_label5"
        Me.chi_edu_status_label5.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label5.TabIndex = 3
        Me.chi_edu_status_label5.Text = "就学状況"
        '
        'chi_edu_status_combo5
        '
        Me.chi_edu_status_combo5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo5.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo5.Name = "chi_edu_status_combo5"
        Me.chi_edu_status_combo5.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo5.TabIndex = 4
        '
        'chi_edu_fs_age_label5
        '
        Me.chi_edu_fs_age_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "age", True))
        Me.chi_edu_fs_age_label5.AutoSize = True
        Me.chi_edu_fs_age_label5.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label5.Name = "chi_edu_fs_age_label5"
        Me.chi_edu_fs_age_label5.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label5.TabIndex = 5
        '
        'chi_edu_age_label5
        '
        Me.chi_edu_age_label5.AutoSize = True
        Me.chi_edu_age_label5.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label5.Name = "chi_edu_age_label5"
        Me.chi_edu_age_label5.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label5.TabIndex = 6
        Me.chi_edu_age_label5.Text = "年齢"
        '
        'chi_edu_fsno_label5
        '
        Me.chi_edu_fsno_label5.AutoSize = True
        Me.chi_edu_fsno_label5.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label5.Name = "chi_edu_fsno_label5"
        Me.chi_edu_fsno_label5.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label5.TabIndex = 7
        Me.chi_edu_fsno_label5.Text = "お子様"
        '
        'chi_edu_fsno_text5
        '
        Me.chi_edu_fsno_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text5.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text5.Name = "chi_edu_fsno_text5"
        Me.chi_edu_fsno_text5.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text5.TabIndex = 8
        '
        'chi_edu_school_val_panel5
        '
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_mid_school_val5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_high_school_val5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_college_school_val5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_kind_school_val5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_colleges_val_label5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_college_val_det_btn5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_college_val_label5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_high_val_det_btn5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_high_val_label5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_mid_val_det_btn5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_mid_val_label5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_ele_val_det_btn5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_ele_val_label5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_kind_val_det_btn5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_kind_val_label5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_school_val_label5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_ele_school_val5)
        Me.chi_edu_school_val_panel5.Controls.Add(Me.chi_edu_school_test_val_btn5)
        Me.chi_edu_school_val_panel5.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel5.Name = "chi_edu_school_val_panel5"
        Me.chi_edu_school_val_panel5.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel5.TabIndex = 9
        '
        'chi_edu_mid_school_val5
        '
        Me.chi_edu_mid_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val5.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val5.Name = "chi_edu_mid_school_val5"
        Me.chi_edu_mid_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val5.TabIndex = 0
        '
        'chi_edu_high_school_val5
        '
        Me.chi_edu_high_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val5.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val5.Name = "chi_edu_high_school_val5"
        Me.chi_edu_high_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val5.TabIndex = 1
        '
        'chi_edu_college_school_val5
        '
        Me.chi_edu_college_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val5.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val5.Name = "chi_edu_college_school_val5"
        Me.chi_edu_college_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val5.TabIndex = 2
        '
        'chi_edu_kind_school_val5
        '
        Me.chi_edu_kind_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val5.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val5.Name = "chi_edu_kind_school_val5"
        Me.chi_edu_kind_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val5.TabIndex = 3
        '
        'chi_edu_colleges_val_label5
        '
        Me.chi_edu_colleges_val_label5.AutoSize = True
        Me.chi_edu_colleges_val_label5.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label5.Name = "chi_edu_colleges_val_label5"
        Me.chi_edu_colleges_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label5.TabIndex = 4
        Me.chi_edu_colleges_val_label5.Text = "大学等"
        '
        'chi_edu_college_val_det_btn5
        '
        Me.chi_edu_college_val_det_btn5.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn5.Name = "chi_edu_college_val_det_btn5"
        Me.chi_edu_college_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn5.TabIndex = 5
        Me.chi_edu_college_val_det_btn5.Text = "詳細"
        Me.chi_edu_college_val_det_btn5.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label5
        '
        Me.chi_edu_college_val_label5.AutoSize = True
        Me.chi_edu_college_val_label5.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label5.Name = "chi_edu_college_val_label5"
        Me.chi_edu_college_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label5.TabIndex = 6
        Me.chi_edu_college_val_label5.Text = "大学"
        '
        'chi_edu_high_val_det_btn5
        '
        Me.chi_edu_high_val_det_btn5.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn5.Name = "chi_edu_high_val_det_btn5"
        Me.chi_edu_high_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn5.TabIndex = 7
        Me.chi_edu_high_val_det_btn5.Text = "詳細"
        Me.chi_edu_high_val_det_btn5.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label5
        '
        Me.chi_edu_high_val_label5.AutoSize = True
        Me.chi_edu_high_val_label5.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label5.Name = "chi_edu_high_val_label5"
        Me.chi_edu_high_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label5.TabIndex = 8
        Me.chi_edu_high_val_label5.Text = "高校"
        '
        'chi_edu_mid_val_det_btn5
        '
        Me.chi_edu_mid_val_det_btn5.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn5.Name = "chi_edu_mid_val_det_btn5"
        Me.chi_edu_mid_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn5.TabIndex = 9
        Me.chi_edu_mid_val_det_btn5.Text = "詳細"
        Me.chi_edu_mid_val_det_btn5.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label5
        '
        Me.chi_edu_mid_val_label5.AutoSize = True
        Me.chi_edu_mid_val_label5.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label5.Name = "chi_edu_mid_val_label5"
        Me.chi_edu_mid_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label5.TabIndex = 10
        Me.chi_edu_mid_val_label5.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn5
        '
        Me.chi_edu_ele_val_det_btn5.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn5.Name = "chi_edu_ele_val_det_btn5"
        Me.chi_edu_ele_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn5.TabIndex = 11
        Me.chi_edu_ele_val_det_btn5.Text = "詳細"
        Me.chi_edu_ele_val_det_btn5.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label5
        '
        Me.chi_edu_ele_val_label5.AutoSize = True
        Me.chi_edu_ele_val_label5.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label5.Name = "chi_edu_ele_val_label5"
        Me.chi_edu_ele_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label5.TabIndex = 12
        Me.chi_edu_ele_val_label5.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn5
        '
        Me.chi_edu_kind_val_det_btn5.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn5.Name = "chi_edu_kind_val_det_btn5"
        Me.chi_edu_kind_val_det_btn5.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn5.TabIndex = 13
        Me.chi_edu_kind_val_det_btn5.Text = "詳細"
        Me.chi_edu_kind_val_det_btn5.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label5
        '
        Me.chi_edu_kind_val_label5.AutoSize = True
        Me.chi_edu_kind_val_label5.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label5.Name = "chi_edu_kind_val_label5"
        Me.chi_edu_kind_val_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label5.TabIndex = 14
        Me.chi_edu_kind_val_label5.Text = "幼稚園"
        '
        'chi_edu_school_val_label5
        '
        Me.chi_edu_school_val_label5.AutoSize = True
        Me.chi_edu_school_val_label5.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label5.Name = "chi_edu_school_val_label5"
        Me.chi_edu_school_val_label5.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label5.TabIndex = 15
        Me.chi_edu_school_val_label5.Text = "教育費"
        '
        'chi_edu_ele_school_val5
        '
        Me.chi_edu_ele_school_val5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val5.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val5.Name = "chi_edu_ele_school_val5"
        Me.chi_edu_ele_school_val5.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val5.TabIndex = 16
        '
        'chi_edu_school_test_val_btn5
        '
        Me.chi_edu_school_test_val_btn5.Location = New System.Drawing.Point(620, 17)
        Me.chi_edu_school_test_val_btn5.Name = "chi_edu_school_test_val_btn5"
        Me.chi_edu_school_test_val_btn5.Size = New System.Drawing.Size(100, 23)
        Me.chi_edu_school_test_val_btn5.TabIndex = 17
        Me.chi_edu_school_test_val_btn5.Text = "教育費参考資料"
        Me.chi_edu_school_test_val_btn5.UseVisualStyleBackColor = True
        '
        'chi_edu_school_type_panel5
        '
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_area_mno5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_area_label5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_study_mno5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_colleges_label5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_college_mno5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_high_school_mno5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_mid_school_mno5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_ele_school_mno5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_kind_school_mno5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_school_type_label5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_college_label5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_high_school_label5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_mid_school_label5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_ele_school_label5)
        Me.chi_edu_school_type_panel5.Controls.Add(Me.chi_edu_kind_school_label5)
        Me.chi_edu_school_type_panel5.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel5.Name = "chi_edu_school_type_panel5"
        Me.chi_edu_school_type_panel5.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel5.TabIndex = 10
        '
        'chi_edu_area_mno5
        '
        Me.chi_edu_area_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl5BindingSource, "area_mno", True))
        Me.chi_edu_area_mno5.DataSource = Me.Areamst4BindingSource
        Me.chi_edu_area_mno5.DisplayMember = "area_name"
        Me.chi_edu_area_mno5.FormattingEnabled = True
        Me.chi_edu_area_mno5.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno5.Name = "chi_edu_area_mno5"
        Me.chi_edu_area_mno5.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno5.TabIndex = 0
        Me.chi_edu_area_mno5.ValueMember = "area_name"
        '
        'chi_edu_area_label5
        '
        Me.chi_edu_area_label5.AutoSize = True
        Me.chi_edu_area_label5.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label5.Name = "chi_edu_area_label5"
        Me.chi_edu_area_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label5.TabIndex = 1
        Me.chi_edu_area_label5.Text = "住まい"
        '
        'chi_edu_study_mno5
        '
        Me.chi_edu_study_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl5BindingSource, "study_mno", True))
        Me.chi_edu_study_mno5.DataSource = Me.Studymst4BindingSource
        Me.chi_edu_study_mno5.DisplayMember = "study_name"
        Me.chi_edu_study_mno5.FormattingEnabled = True
        Me.chi_edu_study_mno5.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno5.Name = "chi_edu_study_mno5"
        Me.chi_edu_study_mno5.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno5.TabIndex = 2
        Me.chi_edu_study_mno5.ValueMember = "study_name"
        '
        'chi_edu_colleges_label5
        '
        Me.chi_edu_colleges_label5.AutoSize = True
        Me.chi_edu_colleges_label5.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label5.Name = "chi_edu_colleges_label5"
        Me.chi_edu_colleges_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label5.TabIndex = 3
        Me.chi_edu_colleges_label5.Text = "学部"
        '
        'chi_edu_college_mno5
        '
        Me.chi_edu_college_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl5BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno5.DataSource = Me.Collengemst4BindingSource
        Me.chi_edu_college_mno5.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno5.FormattingEnabled = True
        Me.chi_edu_college_mno5.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno5.Name = "chi_edu_college_mno5"
        Me.chi_edu_college_mno5.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno5.TabIndex = 4
        Me.chi_edu_college_mno5.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno5
        '
        Me.chi_edu_high_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl5BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno5.DataSource = Me.Schoolmst4BindingSource
        Me.chi_edu_high_school_mno5.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno5.FormattingEnabled = True
        Me.chi_edu_high_school_mno5.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno5.Name = "chi_edu_high_school_mno5"
        Me.chi_edu_high_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno5.TabIndex = 5
        Me.chi_edu_high_school_mno5.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno5
        '
        Me.chi_edu_mid_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl5BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno5.DataSource = Me.Schoolmst14BindingSource
        Me.chi_edu_mid_school_mno5.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno5.FormattingEnabled = True
        Me.chi_edu_mid_school_mno5.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno5.Name = "chi_edu_mid_school_mno5"
        Me.chi_edu_mid_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno5.TabIndex = 6
        Me.chi_edu_mid_school_mno5.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno5
        '
        Me.chi_edu_ele_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl5BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno5.DataSource = Me.Schoolmst24BindingSource
        Me.chi_edu_ele_school_mno5.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno5.FormattingEnabled = True
        Me.chi_edu_ele_school_mno5.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno5.Name = "chi_edu_ele_school_mno5"
        Me.chi_edu_ele_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno5.TabIndex = 7
        Me.chi_edu_ele_school_mno5.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno5
        '
        Me.chi_edu_kind_school_mno5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl5BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno5.DataSource = Me.Schoolmst34BindingSource
        Me.chi_edu_kind_school_mno5.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno5.FormattingEnabled = True
        Me.chi_edu_kind_school_mno5.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno5.Name = "chi_edu_kind_school_mno5"
        Me.chi_edu_kind_school_mno5.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno5.TabIndex = 8
        Me.chi_edu_kind_school_mno5.ValueMember = "school_name"
        '
        'chi_edu_school_type_label5
        '
        Me.chi_edu_school_type_label5.AutoSize = True
        Me.chi_edu_school_type_label5.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label5.Name = "chi_edu_school_type_label5"
        Me.chi_edu_school_type_label5.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label5.TabIndex = 9
        Me.chi_edu_school_type_label5.Text = "学校種別"
        '
        'chi_edu_college_label5
        '
        Me.chi_edu_college_label5.AutoSize = True
        Me.chi_edu_college_label5.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label5.Name = "chi_edu_college_label5"
        Me.chi_edu_college_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label5.TabIndex = 10
        Me.chi_edu_college_label5.Text = "大学"
        '
        'chi_edu_high_school_label5
        '
        Me.chi_edu_high_school_label5.AutoSize = True
        Me.chi_edu_high_school_label5.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label5.Name = "chi_edu_high_school_label5"
        Me.chi_edu_high_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label5.TabIndex = 11
        Me.chi_edu_high_school_label5.Text = "高校"
        '
        'chi_edu_mid_school_label5
        '
        Me.chi_edu_mid_school_label5.AutoSize = True
        Me.chi_edu_mid_school_label5.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label5.Name = "chi_edu_mid_school_label5"
        Me.chi_edu_mid_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label5.TabIndex = 12
        Me.chi_edu_mid_school_label5.Text = "中学校"
        '
        'chi_edu_ele_school_label5
        '
        Me.chi_edu_ele_school_label5.AutoSize = True
        Me.chi_edu_ele_school_label5.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label5.Name = "chi_edu_ele_school_label5"
        Me.chi_edu_ele_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label5.TabIndex = 13
        Me.chi_edu_ele_school_label5.Text = "小学校"
        '
        'chi_edu_kind_school_label5
        '
        Me.chi_edu_kind_school_label5.AutoSize = True
        Me.chi_edu_kind_school_label5.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label5.Name = "chi_edu_kind_school_label5"
        Me.chi_edu_kind_school_label5.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label5.TabIndex = 14
        Me.chi_edu_kind_school_label5.Text = "幼稚園"
        '
        'chi_edu_all_val_panel5
        '
        Me.chi_edu_all_val_panel5.Controls.Add(Me.chi_edu_all_vals_label5)
        Me.chi_edu_all_val_panel5.Controls.Add(Me.chi_edu_all_val_label5)
        Me.chi_edu_all_val_panel5.Controls.Add(Me.chi_edu_all_upval_label5)
        Me.chi_edu_all_val_panel5.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel5.Name = "chi_edu_all_val_panel5"
        Me.chi_edu_all_val_panel5.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel5.TabIndex = 11
        '
        'chi_edu_all_vals_label5
        '
        Me.chi_edu_all_vals_label5.AutoSize = True
        Me.chi_edu_all_vals_label5.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label5.Name = "chi_edu_all_vals_label5"
        Me.chi_edu_all_vals_label5.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label5.TabIndex = 0
        Me.chi_edu_all_vals_label5.Text = "合計金額"
        '
        'chi_edu_all_val_label5
        '
        Me.chi_edu_all_val_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "all_val", True))
        Me.chi_edu_all_val_label5.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label5.Name = "chi_edu_all_val_label5"
        Me.chi_edu_all_val_label5.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label5.TabIndex = 1
        '
        'chi_edu_all_upval_label5
        '
        Me.chi_edu_all_upval_label5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl5BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label5.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label5.Name = "chi_edu_all_upval_label5"
        Me.chi_edu_all_upval_label5.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label5.TabIndex = 2
        '
        'chi_edu6
        '
        Me.chi_edu6.Controls.Add(Me.chi_edu_grade_label6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_year_label6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_year_text6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_status_label6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_status_combo6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_fs_age_label6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_age_label6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_fsno_label6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_fsno_text6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_school_val_panel6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_school_type_panel6)
        Me.chi_edu6.Controls.Add(Me.chi_edu_all_val_panel6)
        Me.chi_edu6.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu6.Location = New System.Drawing.Point(6, 678)
        Me.chi_edu6.Name = "chi_edu6"
        Me.chi_edu6.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu6.TabIndex = 8
        '
        'chi_edu_grade_label6
        '
        Me.chi_edu_grade_label6.AutoSize = True
        Me.chi_edu_grade_label6.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label6.Name = "chi_edu_grade_label6"
        Me.chi_edu_grade_label6.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label6.TabIndex = 0
        Me.chi_edu_grade_label6.Text = "年生"
        '
        'chi_edu_year_label6
        '
        Me.chi_edu_year_label6.AutoSize = True
        Me.chi_edu_year_label6.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label6.Name = "chi_edu_year_label6"
        Me.chi_edu_year_label6.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label6.TabIndex = 1
        Me.chi_edu_year_label6.Text = "学年"
        '
        'chi_edu_year_text6
        '
        Me.chi_edu_year_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text6.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text6.Name = "chi_edu_year_text6"
        Me.chi_edu_year_text6.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text6.TabIndex = 2
        '
        'chi_edu_status_label6
        '
        Me.chi_edu_status_label6.AutoSize = True
        Me.chi_edu_status_label6.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label6.Name = "chi_edu_status_label6"
        Me.chi_edu_status_label6.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label6.TabIndex = 3
        Me.chi_edu_status_label6.Text = "就学状況"
        '
        'chi_edu_status_combo6
        '
        Me.chi_edu_status_combo6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo6.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo6.Name = "chi_edu_status_combo6"
        Me.chi_edu_status_combo6.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo6.TabIndex = 4
        '
        'chi_edu_fs_age_label6
        '
        Me.chi_edu_fs_age_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "age", True))
        Me.chi_edu_fs_age_label6.AutoSize = True
        Me.chi_edu_fs_age_label6.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label6.Name = "chi_edu_fs_age_label6"
        Me.chi_edu_fs_age_label6.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label6.TabIndex = 5
        '
        'chi_edu_age_label6
        '
        Me.chi_edu_age_label6.AutoSize = True
        Me.chi_edu_age_label6.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label6.Name = "chi_edu_age_label6"
        Me.chi_edu_age_label6.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label6.TabIndex = 6
        Me.chi_edu_age_label6.Text = "年齢"
        '
        'chi_edu_fsno_label6
        '
        Me.chi_edu_fsno_label6.AutoSize = True
        Me.chi_edu_fsno_label6.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label6.Name = "chi_edu_fsno_label6"
        Me.chi_edu_fsno_label6.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label6.TabIndex = 7
        Me.chi_edu_fsno_label6.Text = "お子様"
        '
        'chi_edu_fsno_text6
        '
        Me.chi_edu_fsno_text6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text6.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text6.Name = "chi_edu_fsno_text6"
        Me.chi_edu_fsno_text6.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text6.TabIndex = 8
        '
        'chi_edu_school_val_panel6
        '
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_mid_school_val6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_high_school_val6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_college_school_val6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_kind_school_val6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_colleges_val_label6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_college_val_det_btn6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_college_val_label6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_high_val_det_btn6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_high_val_label6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_mid_val_det_btn6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_mid_val_label6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_ele_val_det_btn6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_ele_val_label6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_kind_val_det_btn6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_kind_val_label6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_school_val_label6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_ele_school_val6)
        Me.chi_edu_school_val_panel6.Controls.Add(Me.chi_edu_school_test_val_btn6)
        Me.chi_edu_school_val_panel6.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel6.Name = "chi_edu_school_val_panel6"
        Me.chi_edu_school_val_panel6.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel6.TabIndex = 9
        '
        'chi_edu_mid_school_val6
        '
        Me.chi_edu_mid_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val6.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val6.Name = "chi_edu_mid_school_val6"
        Me.chi_edu_mid_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val6.TabIndex = 0
        '
        'chi_edu_high_school_val6
        '
        Me.chi_edu_high_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val6.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val6.Name = "chi_edu_high_school_val6"
        Me.chi_edu_high_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val6.TabIndex = 1
        '
        'chi_edu_college_school_val6
        '
        Me.chi_edu_college_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val6.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val6.Name = "chi_edu_college_school_val6"
        Me.chi_edu_college_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val6.TabIndex = 2
        '
        'chi_edu_kind_school_val6
        '
        Me.chi_edu_kind_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val6.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val6.Name = "chi_edu_kind_school_val6"
        Me.chi_edu_kind_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val6.TabIndex = 3
        '
        'chi_edu_colleges_val_label6
        '
        Me.chi_edu_colleges_val_label6.AutoSize = True
        Me.chi_edu_colleges_val_label6.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label6.Name = "chi_edu_colleges_val_label6"
        Me.chi_edu_colleges_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label6.TabIndex = 4
        Me.chi_edu_colleges_val_label6.Text = "大学等"
        '
        'chi_edu_college_val_det_btn6
        '
        Me.chi_edu_college_val_det_btn6.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn6.Name = "chi_edu_college_val_det_btn6"
        Me.chi_edu_college_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn6.TabIndex = 5
        Me.chi_edu_college_val_det_btn6.Text = "詳細"
        Me.chi_edu_college_val_det_btn6.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label6
        '
        Me.chi_edu_college_val_label6.AutoSize = True
        Me.chi_edu_college_val_label6.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label6.Name = "chi_edu_college_val_label6"
        Me.chi_edu_college_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label6.TabIndex = 6
        Me.chi_edu_college_val_label6.Text = "大学"
        '
        'chi_edu_high_val_det_btn6
        '
        Me.chi_edu_high_val_det_btn6.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn6.Name = "chi_edu_high_val_det_btn6"
        Me.chi_edu_high_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn6.TabIndex = 7
        Me.chi_edu_high_val_det_btn6.Text = "詳細"
        Me.chi_edu_high_val_det_btn6.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label6
        '
        Me.chi_edu_high_val_label6.AutoSize = True
        Me.chi_edu_high_val_label6.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label6.Name = "chi_edu_high_val_label6"
        Me.chi_edu_high_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label6.TabIndex = 8
        Me.chi_edu_high_val_label6.Text = "高校"
        '
        'chi_edu_mid_val_det_btn6
        '
        Me.chi_edu_mid_val_det_btn6.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn6.Name = "chi_edu_mid_val_det_btn6"
        Me.chi_edu_mid_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn6.TabIndex = 9
        Me.chi_edu_mid_val_det_btn6.Text = "詳細"
        Me.chi_edu_mid_val_det_btn6.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label6
        '
        Me.chi_edu_mid_val_label6.AutoSize = True
        Me.chi_edu_mid_val_label6.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label6.Name = "chi_edu_mid_val_label6"
        Me.chi_edu_mid_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label6.TabIndex = 10
        Me.chi_edu_mid_val_label6.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn6
        '
        Me.chi_edu_ele_val_det_btn6.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn6.Name = "chi_edu_ele_val_det_btn6"
        Me.chi_edu_ele_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn6.TabIndex = 11
        Me.chi_edu_ele_val_det_btn6.Text = "詳細"
        Me.chi_edu_ele_val_det_btn6.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label6
        '
        Me.chi_edu_ele_val_label6.AutoSize = True
        Me.chi_edu_ele_val_label6.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label6.Name = "chi_edu_ele_val_label6"
        Me.chi_edu_ele_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label6.TabIndex = 12
        Me.chi_edu_ele_val_label6.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn6
        '
        Me.chi_edu_kind_val_det_btn6.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn6.Name = "chi_edu_kind_val_det_btn6"
        Me.chi_edu_kind_val_det_btn6.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn6.TabIndex = 13
        Me.chi_edu_kind_val_det_btn6.Text = "詳細"
        Me.chi_edu_kind_val_det_btn6.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label6
        '
        Me.chi_edu_kind_val_label6.AutoSize = True
        Me.chi_edu_kind_val_label6.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label6.Name = "chi_edu_kind_val_label6"
        Me.chi_edu_kind_val_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label6.TabIndex = 14
        Me.chi_edu_kind_val_label6.Text = "幼稚園"
        '
        'chi_edu_school_val_label6
        '
        Me.chi_edu_school_val_label6.AutoSize = True
        Me.chi_edu_school_val_label6.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label6.Name = "chi_edu_school_val_label6"
        Me.chi_edu_school_val_label6.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label6.TabIndex = 15
        Me.chi_edu_school_val_label6.Text = "教育費"
        '
        'chi_edu_ele_school_val6
        '
        Me.chi_edu_ele_school_val6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val6.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val6.Name = "chi_edu_ele_school_val6"
        Me.chi_edu_ele_school_val6.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val6.TabIndex = 16
        '
        'chi_edu_school_test_val_btn6
        '
        Me.chi_edu_school_test_val_btn6.Location = New System.Drawing.Point(620, 17)
        Me.chi_edu_school_test_val_btn6.Name = "chi_edu_school_test_val_btn6"
        Me.chi_edu_school_test_val_btn6.Size = New System.Drawing.Size(100, 23)
        Me.chi_edu_school_test_val_btn6.TabIndex = 17
        Me.chi_edu_school_test_val_btn6.Text = "教育費参考資料"
        Me.chi_edu_school_test_val_btn6.UseVisualStyleBackColor = True
        '
        'chi_edu_school_type_panel6
        '
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_area_mno6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_area_label6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_colleges_label6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_study_mno6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_college_mno6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_high_school_mno6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_mid_school_mno6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_ele_school_mno6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_kind_school_mno6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_school_type_label6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_college_label6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_high_school_label6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_mid_school_label6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_ele_school_label6)
        Me.chi_edu_school_type_panel6.Controls.Add(Me.chi_edu_kind_school_label6)
        Me.chi_edu_school_type_panel6.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel6.Name = "chi_edu_school_type_panel6"
        Me.chi_edu_school_type_panel6.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel6.TabIndex = 10
        '
        'chi_edu_area_mno6
        '
        Me.chi_edu_area_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl6BindingSource, "area_mno", True))
        Me.chi_edu_area_mno6.DataSource = Me.Areamst5BindingSource
        Me.chi_edu_area_mno6.DisplayMember = "area_name"
        Me.chi_edu_area_mno6.FormattingEnabled = True
        Me.chi_edu_area_mno6.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno6.Name = "chi_edu_area_mno6"
        Me.chi_edu_area_mno6.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno6.TabIndex = 0
        Me.chi_edu_area_mno6.ValueMember = "area_name"
        '
        'chi_edu_area_label6
        '
        Me.chi_edu_area_label6.AutoSize = True
        Me.chi_edu_area_label6.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label6.Name = "chi_edu_area_label6"
        Me.chi_edu_area_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label6.TabIndex = 1
        Me.chi_edu_area_label6.Text = "住まい"
        '
        'chi_edu_colleges_label6
        '
        Me.chi_edu_colleges_label6.AutoSize = True
        Me.chi_edu_colleges_label6.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label6.Name = "chi_edu_colleges_label6"
        Me.chi_edu_colleges_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label6.TabIndex = 2
        Me.chi_edu_colleges_label6.Text = "学部"
        '
        'chi_edu_study_mno6
        '
        Me.chi_edu_study_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl6BindingSource, "study_mno", True))
        Me.chi_edu_study_mno6.DataSource = Me.Studymst5BindingSource
        Me.chi_edu_study_mno6.DisplayMember = "study_name"
        Me.chi_edu_study_mno6.FormattingEnabled = True
        Me.chi_edu_study_mno6.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno6.Name = "chi_edu_study_mno6"
        Me.chi_edu_study_mno6.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno6.TabIndex = 3
        Me.chi_edu_study_mno6.ValueMember = "study_name"
        '
        'chi_edu_college_mno6
        '
        Me.chi_edu_college_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl6BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno6.DataSource = Me.Collengemst5BindingSource
        Me.chi_edu_college_mno6.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno6.FormattingEnabled = True
        Me.chi_edu_college_mno6.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno6.Name = "chi_edu_college_mno6"
        Me.chi_edu_college_mno6.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno6.TabIndex = 4
        Me.chi_edu_college_mno6.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno6
        '
        Me.chi_edu_high_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl6BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno6.DataSource = Me.Schoolmst5BindingSource
        Me.chi_edu_high_school_mno6.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno6.FormattingEnabled = True
        Me.chi_edu_high_school_mno6.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno6.Name = "chi_edu_high_school_mno6"
        Me.chi_edu_high_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno6.TabIndex = 5
        Me.chi_edu_high_school_mno6.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno6
        '
        Me.chi_edu_mid_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl6BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno6.DataSource = Me.Schoolmst15BindingSource
        Me.chi_edu_mid_school_mno6.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno6.FormattingEnabled = True
        Me.chi_edu_mid_school_mno6.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno6.Name = "chi_edu_mid_school_mno6"
        Me.chi_edu_mid_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno6.TabIndex = 6
        Me.chi_edu_mid_school_mno6.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno6
        '
        Me.chi_edu_ele_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl6BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno6.DataSource = Me.Schoolmst25BindingSource
        Me.chi_edu_ele_school_mno6.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno6.FormattingEnabled = True
        Me.chi_edu_ele_school_mno6.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno6.Name = "chi_edu_ele_school_mno6"
        Me.chi_edu_ele_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno6.TabIndex = 7
        Me.chi_edu_ele_school_mno6.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno6
        '
        Me.chi_edu_kind_school_mno6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl6BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno6.DataSource = Me.Schoolmst35BindingSource
        Me.chi_edu_kind_school_mno6.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno6.FormattingEnabled = True
        Me.chi_edu_kind_school_mno6.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno6.Name = "chi_edu_kind_school_mno6"
        Me.chi_edu_kind_school_mno6.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno6.TabIndex = 8
        Me.chi_edu_kind_school_mno6.ValueMember = "school_name"
        '
        'chi_edu_school_type_label6
        '
        Me.chi_edu_school_type_label6.AutoSize = True
        Me.chi_edu_school_type_label6.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label6.Name = "chi_edu_school_type_label6"
        Me.chi_edu_school_type_label6.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label6.TabIndex = 9
        Me.chi_edu_school_type_label6.Text = "学校種別"
        '
        'chi_edu_college_label6
        '
        Me.chi_edu_college_label6.AutoSize = True
        Me.chi_edu_college_label6.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label6.Name = "chi_edu_college_label6"
        Me.chi_edu_college_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label6.TabIndex = 10
        Me.chi_edu_college_label6.Text = "大学"
        '
        'chi_edu_high_school_label6
        '
        Me.chi_edu_high_school_label6.AutoSize = True
        Me.chi_edu_high_school_label6.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label6.Name = "chi_edu_high_school_label6"
        Me.chi_edu_high_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label6.TabIndex = 11
        Me.chi_edu_high_school_label6.Text = "高校"
        '
        'chi_edu_mid_school_label6
        '
        Me.chi_edu_mid_school_label6.AutoSize = True
        Me.chi_edu_mid_school_label6.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label6.Name = "chi_edu_mid_school_label6"
        Me.chi_edu_mid_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label6.TabIndex = 12
        Me.chi_edu_mid_school_label6.Text = "中学校"
        '
        'chi_edu_ele_school_label6
        '
        Me.chi_edu_ele_school_label6.AutoSize = True
        Me.chi_edu_ele_school_label6.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label6.Name = "chi_edu_ele_school_label6"
        Me.chi_edu_ele_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label6.TabIndex = 13
        Me.chi_edu_ele_school_label6.Text = "小学校"
        '
        'chi_edu_kind_school_label6
        '
        Me.chi_edu_kind_school_label6.AutoSize = True
        Me.chi_edu_kind_school_label6.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label6.Name = "chi_edu_kind_school_label6"
        Me.chi_edu_kind_school_label6.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label6.TabIndex = 14
        Me.chi_edu_kind_school_label6.Text = "幼稚園"
        '
        'chi_edu_all_val_panel6
        '
        Me.chi_edu_all_val_panel6.Controls.Add(Me.chi_edu_all_vals_label6)
        Me.chi_edu_all_val_panel6.Controls.Add(Me.chi_edu_all_val_label6)
        Me.chi_edu_all_val_panel6.Controls.Add(Me.chi_edu_all_upval_label6)
        Me.chi_edu_all_val_panel6.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel6.Name = "chi_edu_all_val_panel6"
        Me.chi_edu_all_val_panel6.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel6.TabIndex = 11
        '
        'chi_edu_all_vals_label6
        '
        Me.chi_edu_all_vals_label6.AutoSize = True
        Me.chi_edu_all_vals_label6.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label6.Name = "chi_edu_all_vals_label6"
        Me.chi_edu_all_vals_label6.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label6.TabIndex = 0
        Me.chi_edu_all_vals_label6.Text = "合計金額"
        '
        'chi_edu_all_val_label6
        '
        Me.chi_edu_all_val_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "all_val", True))
        Me.chi_edu_all_val_label6.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label6.Name = "chi_edu_all_val_label6"
        Me.chi_edu_all_val_label6.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label6.TabIndex = 1
        '
        'chi_edu_all_upval_label6
        '
        Me.chi_edu_all_upval_label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl6BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label6.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label6.Name = "chi_edu_all_upval_label6"
        Me.chi_edu_all_upval_label6.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label6.TabIndex = 2
        '
        'chi_edu7
        '
        Me.chi_edu7.Controls.Add(Me.chi_edu_grade_label7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_year_label7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_year_text7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_status_label7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_status_combo7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_fs_age_label7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_age_label7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_fsno_label7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_fsno_text7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_school_val_panel7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_school_type_panel7)
        Me.chi_edu7.Controls.Add(Me.chi_edu_all_val_panel7)
        Me.chi_edu7.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu7.Location = New System.Drawing.Point(6, 806)
        Me.chi_edu7.Name = "chi_edu7"
        Me.chi_edu7.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu7.TabIndex = 9
        '
        'chi_edu_grade_label7
        '
        Me.chi_edu_grade_label7.AutoSize = True
        Me.chi_edu_grade_label7.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label7.Name = "chi_edu_grade_label7"
        Me.chi_edu_grade_label7.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label7.TabIndex = 0
        Me.chi_edu_grade_label7.Text = "年生"
        '
        'chi_edu_year_label7
        '
        Me.chi_edu_year_label7.AutoSize = True
        Me.chi_edu_year_label7.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label7.Name = "chi_edu_year_label7"
        Me.chi_edu_year_label7.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label7.TabIndex = 1
        Me.chi_edu_year_label7.Text = "学年"
        '
        'chi_edu_year_text7
        '
        Me.chi_edu_year_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text7.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text7.Name = "chi_edu_year_text7"
        Me.chi_edu_year_text7.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text7.TabIndex = 2
        '
        'chi_edu_status_label7
        '
        Me.chi_edu_status_label7.AutoSize = True
        Me.chi_edu_status_label7.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label7.Name = "chi_edu_status_label7"
        Me.chi_edu_status_label7.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label7.TabIndex = 3
        Me.chi_edu_status_label7.Text = "就学状況"
        '
        'chi_edu_status_combo7
        '
        Me.chi_edu_status_combo7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo7.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo7.Name = "chi_edu_status_combo7"
        Me.chi_edu_status_combo7.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo7.TabIndex = 4
        '
        'chi_edu_fs_age_label7
        '
        Me.chi_edu_fs_age_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "age", True))
        Me.chi_edu_fs_age_label7.AutoSize = True
        Me.chi_edu_fs_age_label7.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label7.Name = "chi_edu_fs_age_label7"
        Me.chi_edu_fs_age_label7.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label7.TabIndex = 5
        '
        'chi_edu_age_label7
        '
        Me.chi_edu_age_label7.AutoSize = True
        Me.chi_edu_age_label7.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label7.Name = "chi_edu_age_label7"
        Me.chi_edu_age_label7.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label7.TabIndex = 6
        Me.chi_edu_age_label7.Text = "年齢"
        '
        'chi_edu_fsno_label7
        '
        Me.chi_edu_fsno_label7.AutoSize = True
        Me.chi_edu_fsno_label7.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label7.Name = "chi_edu_fsno_label7"
        Me.chi_edu_fsno_label7.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label7.TabIndex = 7
        Me.chi_edu_fsno_label7.Text = "お子様"
        '
        'chi_edu_fsno_text7
        '
        Me.chi_edu_fsno_text7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text7.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text7.Name = "chi_edu_fsno_text7"
        Me.chi_edu_fsno_text7.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text7.TabIndex = 8
        '
        'chi_edu_school_val_panel7
        '
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_mid_school_val7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_high_school_val7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_college_school_val7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_kind_school_val7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_colleges_val_label7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_college_val_det_btn7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_college_val_label7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_high_val_det_btn7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_high_val_label7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_mid_val_det_btn7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_mid_val_label7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_ele_val_det_btn7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_ele_val_label7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_kind_val_det_btn7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_kind_val_label7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_school_val_label7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_ele_school_val7)
        Me.chi_edu_school_val_panel7.Controls.Add(Me.chi_edu_school_test_val_btn7)
        Me.chi_edu_school_val_panel7.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel7.Name = "chi_edu_school_val_panel7"
        Me.chi_edu_school_val_panel7.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel7.TabIndex = 9
        '
        'chi_edu_mid_school_val7
        '
        Me.chi_edu_mid_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val7.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val7.Name = "chi_edu_mid_school_val7"
        Me.chi_edu_mid_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val7.TabIndex = 0
        '
        'chi_edu_high_school_val7
        '
        Me.chi_edu_high_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val7.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val7.Name = "chi_edu_high_school_val7"
        Me.chi_edu_high_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val7.TabIndex = 1
        '
        'chi_edu_college_school_val7
        '
        Me.chi_edu_college_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val7.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val7.Name = "chi_edu_college_school_val7"
        Me.chi_edu_college_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val7.TabIndex = 2
        '
        'chi_edu_kind_school_val7
        '
        Me.chi_edu_kind_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val7.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val7.Name = "chi_edu_kind_school_val7"
        Me.chi_edu_kind_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val7.TabIndex = 3
        '
        'chi_edu_colleges_val_label7
        '
        Me.chi_edu_colleges_val_label7.AutoSize = True
        Me.chi_edu_colleges_val_label7.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label7.Name = "chi_edu_colleges_val_label7"
        Me.chi_edu_colleges_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label7.TabIndex = 4
        Me.chi_edu_colleges_val_label7.Text = "大学等"
        '
        'chi_edu_college_val_det_btn7
        '
        Me.chi_edu_college_val_det_btn7.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn7.Name = "chi_edu_college_val_det_btn7"
        Me.chi_edu_college_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn7.TabIndex = 5
        Me.chi_edu_college_val_det_btn7.Text = "詳細"
        Me.chi_edu_college_val_det_btn7.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label7
        '
        Me.chi_edu_college_val_label7.AutoSize = True
        Me.chi_edu_college_val_label7.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label7.Name = "chi_edu_college_val_label7"
        Me.chi_edu_college_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label7.TabIndex = 6
        Me.chi_edu_college_val_label7.Text = "大学"
        '
        'chi_edu_high_val_det_btn7
        '
        Me.chi_edu_high_val_det_btn7.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn7.Name = "chi_edu_high_val_det_btn7"
        Me.chi_edu_high_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn7.TabIndex = 7
        Me.chi_edu_high_val_det_btn7.Text = "詳細"
        Me.chi_edu_high_val_det_btn7.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label7
        '
        Me.chi_edu_high_val_label7.AutoSize = True
        Me.chi_edu_high_val_label7.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label7.Name = "chi_edu_high_val_label7"
        Me.chi_edu_high_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label7.TabIndex = 8
        Me.chi_edu_high_val_label7.Text = "高校"
        '
        'chi_edu_mid_val_det_btn7
        '
        Me.chi_edu_mid_val_det_btn7.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn7.Name = "chi_edu_mid_val_det_btn7"
        Me.chi_edu_mid_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn7.TabIndex = 9
        Me.chi_edu_mid_val_det_btn7.Text = "詳細"
        Me.chi_edu_mid_val_det_btn7.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label7
        '
        Me.chi_edu_mid_val_label7.AutoSize = True
        Me.chi_edu_mid_val_label7.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label7.Name = "chi_edu_mid_val_label7"
        Me.chi_edu_mid_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label7.TabIndex = 10
        Me.chi_edu_mid_val_label7.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn7
        '
        Me.chi_edu_ele_val_det_btn7.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn7.Name = "chi_edu_ele_val_det_btn7"
        Me.chi_edu_ele_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn7.TabIndex = 11
        Me.chi_edu_ele_val_det_btn7.Text = "詳細"
        Me.chi_edu_ele_val_det_btn7.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label7
        '
        Me.chi_edu_ele_val_label7.AutoSize = True
        Me.chi_edu_ele_val_label7.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label7.Name = "chi_edu_ele_val_label7"
        Me.chi_edu_ele_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label7.TabIndex = 12
        Me.chi_edu_ele_val_label7.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn7
        '
        Me.chi_edu_kind_val_det_btn7.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn7.Name = "chi_edu_kind_val_det_btn7"
        Me.chi_edu_kind_val_det_btn7.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn7.TabIndex = 13
        Me.chi_edu_kind_val_det_btn7.Text = "詳細"
        Me.chi_edu_kind_val_det_btn7.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label7
        '
        Me.chi_edu_kind_val_label7.AutoSize = True
        Me.chi_edu_kind_val_label7.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label7.Name = "chi_edu_kind_val_label7"
        Me.chi_edu_kind_val_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label7.TabIndex = 14
        Me.chi_edu_kind_val_label7.Text = "幼稚園"
        '
        'chi_edu_school_val_label7
        '
        Me.chi_edu_school_val_label7.AutoSize = True
        Me.chi_edu_school_val_label7.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label7.Name = "chi_edu_school_val_label7"
        Me.chi_edu_school_val_label7.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label7.TabIndex = 15
        Me.chi_edu_school_val_label7.Text = "教育費"
        '
        'chi_edu_ele_school_val7
        '
        Me.chi_edu_ele_school_val7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val7.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val7.Name = "chi_edu_ele_school_val7"
        Me.chi_edu_ele_school_val7.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val7.TabIndex = 16
        '
        'chi_edu_school_test_val_btn7
        '
        Me.chi_edu_school_test_val_btn7.Location = New System.Drawing.Point(620, 17)
        Me.chi_edu_school_test_val_btn7.Name = "chi_edu_school_test_val_btn7"
        Me.chi_edu_school_test_val_btn7.Size = New System.Drawing.Size(100, 23)
        Me.chi_edu_school_test_val_btn7.TabIndex = 17
        Me.chi_edu_school_test_val_btn7.Text = "教育費参考資料"
        Me.chi_edu_school_test_val_btn7.UseVisualStyleBackColor = True
        '
        'chi_edu_school_type_panel7
        '
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_area_mno7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_area_label7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_study_mno7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_colleges_label7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_college_mno7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_high_school_mno7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_mid_school_mno7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_ele_school_mno7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_kind_school_mno7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_school_type_label7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_college_label7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_high_school_label7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_mid_school_label7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_ele_school_label7)
        Me.chi_edu_school_type_panel7.Controls.Add(Me.chi_edu_kind_school_label7)
        Me.chi_edu_school_type_panel7.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel7.Name = "chi_edu_school_type_panel7"
        Me.chi_edu_school_type_panel7.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel7.TabIndex = 10
        '
        'chi_edu_area_mno7
        '
        Me.chi_edu_area_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl7BindingSource, "area_mno", True))
        Me.chi_edu_area_mno7.DataSource = Me.Areamst6BindingSource
        Me.chi_edu_area_mno7.DisplayMember = "area_name"
        Me.chi_edu_area_mno7.FormattingEnabled = True
        Me.chi_edu_area_mno7.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno7.Name = "chi_edu_area_mno7"
        Me.chi_edu_area_mno7.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno7.TabIndex = 0
        Me.chi_edu_area_mno7.ValueMember = "area_name"
        '
        'chi_edu_area_label7
        '
        Me.chi_edu_area_label7.AutoSize = True
        Me.chi_edu_area_label7.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label7.Name = "chi_edu_area_label7"
        Me.chi_edu_area_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label7.TabIndex = 1
        Me.chi_edu_area_label7.Text = "住まい"
        '
        'chi_edu_study_mno7
        '
        Me.chi_edu_study_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl7BindingSource, "study_mno", True))
        Me.chi_edu_study_mno7.DataSource = Me.Studymst6BindingSource
        Me.chi_edu_study_mno7.DisplayMember = "study_name"
        Me.chi_edu_study_mno7.FormattingEnabled = True
        Me.chi_edu_study_mno7.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno7.Name = "chi_edu_study_mno7"
        Me.chi_edu_study_mno7.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno7.TabIndex = 2
        Me.chi_edu_study_mno7.ValueMember = "study_name"
        '
        'chi_edu_colleges_label7
        '
        Me.chi_edu_colleges_label7.AutoSize = True
        Me.chi_edu_colleges_label7.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label7.Name = "chi_edu_colleges_label7"
        Me.chi_edu_colleges_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label7.TabIndex = 3
        Me.chi_edu_colleges_label7.Text = "学部"
        '
        'chi_edu_college_mno7
        '
        Me.chi_edu_college_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl7BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno7.DataSource = Me.Collengemst6BindingSource
        Me.chi_edu_college_mno7.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno7.FormattingEnabled = True
        Me.chi_edu_college_mno7.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno7.Name = "chi_edu_college_mno7"
        Me.chi_edu_college_mno7.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno7.TabIndex = 4
        Me.chi_edu_college_mno7.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno7
        '
        Me.chi_edu_high_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl7BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno7.DataSource = Me.Schoolmst6BindingSource
        Me.chi_edu_high_school_mno7.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno7.FormattingEnabled = True
        Me.chi_edu_high_school_mno7.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno7.Name = "chi_edu_high_school_mno7"
        Me.chi_edu_high_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno7.TabIndex = 5
        Me.chi_edu_high_school_mno7.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno7
        '
        Me.chi_edu_mid_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl7BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno7.DataSource = Me.Schoolmst16BindingSource
        Me.chi_edu_mid_school_mno7.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno7.FormattingEnabled = True
        Me.chi_edu_mid_school_mno7.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno7.Name = "chi_edu_mid_school_mno7"
        Me.chi_edu_mid_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno7.TabIndex = 6
        Me.chi_edu_mid_school_mno7.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno7
        '
        Me.chi_edu_ele_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl7BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno7.DataSource = Me.Schoolmst26BindingSource
        Me.chi_edu_ele_school_mno7.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno7.FormattingEnabled = True
        Me.chi_edu_ele_school_mno7.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno7.Name = "chi_edu_ele_school_mno7"
        Me.chi_edu_ele_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno7.TabIndex = 7
        Me.chi_edu_ele_school_mno7.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno7
        '
        Me.chi_edu_kind_school_mno7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl7BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno7.DataSource = Me.Schoolmst36BindingSource
        Me.chi_edu_kind_school_mno7.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno7.FormattingEnabled = True
        Me.chi_edu_kind_school_mno7.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno7.Name = "chi_edu_kind_school_mno7"
        Me.chi_edu_kind_school_mno7.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno7.TabIndex = 8
        Me.chi_edu_kind_school_mno7.ValueMember = "school_name"
        '
        'chi_edu_school_type_label7
        '
        Me.chi_edu_school_type_label7.AutoSize = True
        Me.chi_edu_school_type_label7.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label7.Name = "chi_edu_school_type_label7"
        Me.chi_edu_school_type_label7.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label7.TabIndex = 9
        Me.chi_edu_school_type_label7.Text = "学校種別"
        '
        'chi_edu_college_label7
        '
        Me.chi_edu_college_label7.AutoSize = True
        Me.chi_edu_college_label7.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label7.Name = "chi_edu_college_label7"
        Me.chi_edu_college_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label7.TabIndex = 10
        Me.chi_edu_college_label7.Text = "大学"
        '
        'chi_edu_high_school_label7
        '
        Me.chi_edu_high_school_label7.AutoSize = True
        Me.chi_edu_high_school_label7.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label7.Name = "chi_edu_high_school_label7"
        Me.chi_edu_high_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label7.TabIndex = 11
        Me.chi_edu_high_school_label7.Text = "高校"
        '
        'chi_edu_mid_school_label7
        '
        Me.chi_edu_mid_school_label7.AutoSize = True
        Me.chi_edu_mid_school_label7.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label7.Name = "chi_edu_mid_school_label7"
        Me.chi_edu_mid_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label7.TabIndex = 12
        Me.chi_edu_mid_school_label7.Text = "中学校"
        '
        'chi_edu_ele_school_label7
        '
        Me.chi_edu_ele_school_label7.AutoSize = True
        Me.chi_edu_ele_school_label7.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label7.Name = "chi_edu_ele_school_label7"
        Me.chi_edu_ele_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label7.TabIndex = 13
        Me.chi_edu_ele_school_label7.Text = "小学校"
        '
        'chi_edu_kind_school_label7
        '
        Me.chi_edu_kind_school_label7.AutoSize = True
        Me.chi_edu_kind_school_label7.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label7.Name = "chi_edu_kind_school_label7"
        Me.chi_edu_kind_school_label7.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label7.TabIndex = 14
        Me.chi_edu_kind_school_label7.Text = "幼稚園"
        '
        'chi_edu_all_val_panel7
        '
        Me.chi_edu_all_val_panel7.Controls.Add(Me.chi_edu_all_vals_label7)
        Me.chi_edu_all_val_panel7.Controls.Add(Me.chi_edu_all_val_label7)
        Me.chi_edu_all_val_panel7.Controls.Add(Me.chi_edu_all_upval_label7)
        Me.chi_edu_all_val_panel7.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel7.Name = "chi_edu_all_val_panel7"
        Me.chi_edu_all_val_panel7.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel7.TabIndex = 11
        '
        'chi_edu_all_vals_label7
        '
        Me.chi_edu_all_vals_label7.AutoSize = True
        Me.chi_edu_all_vals_label7.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label7.Name = "chi_edu_all_vals_label7"
        Me.chi_edu_all_vals_label7.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label7.TabIndex = 0
        Me.chi_edu_all_vals_label7.Text = "合計金額"
        '
        'chi_edu_all_val_label7
        '
        Me.chi_edu_all_val_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "all_val", True))
        Me.chi_edu_all_val_label7.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label7.Name = "chi_edu_all_val_label7"
        Me.chi_edu_all_val_label7.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label7.TabIndex = 1
        '
        'chi_edu_all_upval_label7
        '
        Me.chi_edu_all_upval_label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl7BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label7.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label7.Name = "chi_edu_all_upval_label7"
        Me.chi_edu_all_upval_label7.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label7.TabIndex = 2
        '
        'chi_edu8
        '
        Me.chi_edu8.Controls.Add(Me.chi_edu_grade_label8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_year_label8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_year_text8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_status_label8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_status_combo8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_fs_age_label8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_age_label8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_fsno_label8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_fsno_text8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_school_val_panel8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_school_type_panel8)
        Me.chi_edu8.Controls.Add(Me.chi_edu_all_val_panel8)
        Me.chi_edu8.Dock = System.Windows.Forms.DockStyle.Top
        Me.chi_edu8.Location = New System.Drawing.Point(6, 934)
        Me.chi_edu8.Name = "chi_edu8"
        Me.chi_edu8.Size = New System.Drawing.Size(951, 124)
        Me.chi_edu8.TabIndex = 10
        '
        'chi_edu_grade_label8
        '
        Me.chi_edu_grade_label8.AutoSize = True
        Me.chi_edu_grade_label8.Location = New System.Drawing.Point(413, 8)
        Me.chi_edu_grade_label8.Name = "chi_edu_grade_label8"
        Me.chi_edu_grade_label8.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_grade_label8.TabIndex = 0
        Me.chi_edu_grade_label8.Text = "年生"
        '
        'chi_edu_year_label8
        '
        Me.chi_edu_year_label8.AutoSize = True
        Me.chi_edu_year_label8.Location = New System.Drawing.Point(351, 8)
        Me.chi_edu_year_label8.Name = "chi_edu_year_label8"
        Me.chi_edu_year_label8.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_year_label8.TabIndex = 1
        Me.chi_edu_year_label8.Text = "学年"
        '
        'chi_edu_year_text8
        '
        Me.chi_edu_year_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "sch_status_grade", True))
        Me.chi_edu_year_text8.Location = New System.Drawing.Point(387, 8)
        Me.chi_edu_year_text8.Name = "chi_edu_year_text8"
        Me.chi_edu_year_text8.Size = New System.Drawing.Size(20, 12)
        Me.chi_edu_year_text8.TabIndex = 2
        '
        'chi_edu_status_label8
        '
        Me.chi_edu_status_label8.AutoSize = True
        Me.chi_edu_status_label8.Location = New System.Drawing.Point(229, 8)
        Me.chi_edu_status_label8.Name = "chi_edu_status_label8"
        Me.chi_edu_status_label8.Size = New System.Drawing.Size(50, 12)
        Me.chi_edu_status_label8.TabIndex = 3
        Me.chi_edu_status_label8.Text = "就学状況"
        '
        'chi_edu_status_combo8
        '
        Me.chi_edu_status_combo8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "sch_status_mno", True))
        Me.chi_edu_status_combo8.Location = New System.Drawing.Point(285, 8)
        Me.chi_edu_status_combo8.Name = "chi_edu_status_combo8"
        Me.chi_edu_status_combo8.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_status_combo8.TabIndex = 4
        '
        'chi_edu_fs_age_label8
        '
        Me.chi_edu_fs_age_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "age", True))
        Me.chi_edu_fs_age_label8.AutoSize = True
        Me.chi_edu_fs_age_label8.Location = New System.Drawing.Point(183, 8)
        Me.chi_edu_fs_age_label8.Name = "chi_edu_fs_age_label8"
        Me.chi_edu_fs_age_label8.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fs_age_label8.TabIndex = 5
        '
        'chi_edu_age_label8
        '
        Me.chi_edu_age_label8.AutoSize = True
        Me.chi_edu_age_label8.Location = New System.Drawing.Point(147, 8)
        Me.chi_edu_age_label8.Name = "chi_edu_age_label8"
        Me.chi_edu_age_label8.Size = New System.Drawing.Size(30, 12)
        Me.chi_edu_age_label8.TabIndex = 6
        Me.chi_edu_age_label8.Text = "年齢"
        '
        'chi_edu_fsno_label8
        '
        Me.chi_edu_fsno_label8.AutoSize = True
        Me.chi_edu_fsno_label8.Location = New System.Drawing.Point(5, 8)
        Me.chi_edu_fsno_label8.Name = "chi_edu_fsno_label8"
        Me.chi_edu_fsno_label8.Size = New System.Drawing.Size(40, 12)
        Me.chi_edu_fsno_label8.TabIndex = 7
        Me.chi_edu_fsno_label8.Text = "お子様"
        '
        'chi_edu_fsno_text8
        '
        Me.chi_edu_fsno_text8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "child_edu_fs_no", True))
        Me.chi_edu_fsno_text8.Location = New System.Drawing.Point(51, 8)
        Me.chi_edu_fsno_text8.Name = "chi_edu_fsno_text8"
        Me.chi_edu_fsno_text8.Size = New System.Drawing.Size(90, 12)
        Me.chi_edu_fsno_text8.TabIndex = 8
        '
        'chi_edu_school_val_panel8
        '
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_mid_school_val8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_high_school_val8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_college_school_val8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_kind_school_val8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_colleges_val_label8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_college_val_det_btn8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_college_val_label8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_high_val_det_btn8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_high_val_label8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_mid_val_det_btn8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_mid_val_label8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_ele_val_det_btn8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_ele_val_label8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_kind_val_det_btn8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_kind_val_label8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_school_val_label8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_ele_school_val8)
        Me.chi_edu_school_val_panel8.Controls.Add(Me.chi_edu_school_test_val_btn8)
        Me.chi_edu_school_val_panel8.Location = New System.Drawing.Point(3, 74)
        Me.chi_edu_school_val_panel8.Name = "chi_edu_school_val_panel8"
        Me.chi_edu_school_val_panel8.Size = New System.Drawing.Size(845, 46)
        Me.chi_edu_school_val_panel8.TabIndex = 9
        '
        'chi_edu_mid_school_val8
        '
        Me.chi_edu_mid_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "mid_school_val", True))
        Me.chi_edu_mid_school_val8.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_val8.Name = "chi_edu_mid_school_val8"
        Me.chi_edu_mid_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_mid_school_val8.TabIndex = 0
        '
        'chi_edu_high_school_val8
        '
        Me.chi_edu_high_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "high_school_val", True))
        Me.chi_edu_high_school_val8.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_val8.Name = "chi_edu_high_school_val8"
        Me.chi_edu_high_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_high_school_val8.TabIndex = 1
        '
        'chi_edu_college_school_val8
        '
        Me.chi_edu_college_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "univ_school_val", True))
        Me.chi_edu_college_school_val8.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_school_val8.Name = "chi_edu_college_school_val8"
        Me.chi_edu_college_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_college_school_val8.TabIndex = 2
        '
        'chi_edu_kind_school_val8
        '
        Me.chi_edu_kind_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "kind_school_val", True))
        Me.chi_edu_kind_school_val8.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_val8.Name = "chi_edu_kind_school_val8"
        Me.chi_edu_kind_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_kind_school_val8.TabIndex = 3
        '
        'chi_edu_colleges_val_label8
        '
        Me.chi_edu_colleges_val_label8.AutoSize = True
        Me.chi_edu_colleges_val_label8.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_val_label8.Name = "chi_edu_colleges_val_label8"
        Me.chi_edu_colleges_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_val_label8.TabIndex = 4
        Me.chi_edu_colleges_val_label8.Text = "大学等"
        '
        'chi_edu_college_val_det_btn8
        '
        Me.chi_edu_college_val_det_btn8.Location = New System.Drawing.Point(570, 18)
        Me.chi_edu_college_val_det_btn8.Name = "chi_edu_college_val_det_btn8"
        Me.chi_edu_college_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_college_val_det_btn8.TabIndex = 5
        Me.chi_edu_college_val_det_btn8.Text = "詳細"
        Me.chi_edu_college_val_det_btn8.UseVisualStyleBackColor = True
        '
        'chi_edu_college_val_label8
        '
        Me.chi_edu_college_val_label8.AutoSize = True
        Me.chi_edu_college_val_label8.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_val_label8.Name = "chi_edu_college_val_label8"
        Me.chi_edu_college_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_val_label8.TabIndex = 6
        Me.chi_edu_college_val_label8.Text = "大学"
        '
        'chi_edu_high_val_det_btn8
        '
        Me.chi_edu_high_val_det_btn8.Location = New System.Drawing.Point(460, 18)
        Me.chi_edu_high_val_det_btn8.Name = "chi_edu_high_val_det_btn8"
        Me.chi_edu_high_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_high_val_det_btn8.TabIndex = 7
        Me.chi_edu_high_val_det_btn8.Text = "詳細"
        Me.chi_edu_high_val_det_btn8.UseVisualStyleBackColor = True
        '
        'chi_edu_high_val_label8
        '
        Me.chi_edu_high_val_label8.AutoSize = True
        Me.chi_edu_high_val_label8.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_val_label8.Name = "chi_edu_high_val_label8"
        Me.chi_edu_high_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_val_label8.TabIndex = 8
        Me.chi_edu_high_val_label8.Text = "高校"
        '
        'chi_edu_mid_val_det_btn8
        '
        Me.chi_edu_mid_val_det_btn8.Location = New System.Drawing.Point(350, 18)
        Me.chi_edu_mid_val_det_btn8.Name = "chi_edu_mid_val_det_btn8"
        Me.chi_edu_mid_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_mid_val_det_btn8.TabIndex = 9
        Me.chi_edu_mid_val_det_btn8.Text = "詳細"
        Me.chi_edu_mid_val_det_btn8.UseVisualStyleBackColor = True
        '
        'chi_edu_mid_val_label8
        '
        Me.chi_edu_mid_val_label8.AutoSize = True
        Me.chi_edu_mid_val_label8.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_val_label8.Name = "chi_edu_mid_val_label8"
        Me.chi_edu_mid_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_val_label8.TabIndex = 10
        Me.chi_edu_mid_val_label8.Text = "中学校"
        '
        'chi_edu_ele_val_det_btn8
        '
        Me.chi_edu_ele_val_det_btn8.Location = New System.Drawing.Point(240, 18)
        Me.chi_edu_ele_val_det_btn8.Name = "chi_edu_ele_val_det_btn8"
        Me.chi_edu_ele_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_ele_val_det_btn8.TabIndex = 11
        Me.chi_edu_ele_val_det_btn8.Text = "詳細"
        Me.chi_edu_ele_val_det_btn8.UseVisualStyleBackColor = True
        '
        'chi_edu_ele_val_label8
        '
        Me.chi_edu_ele_val_label8.AutoSize = True
        Me.chi_edu_ele_val_label8.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_val_label8.Name = "chi_edu_ele_val_label8"
        Me.chi_edu_ele_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_val_label8.TabIndex = 12
        Me.chi_edu_ele_val_label8.Text = "小学校"
        '
        'chi_edu_kind_val_det_btn8
        '
        Me.chi_edu_kind_val_det_btn8.Location = New System.Drawing.Point(130, 18)
        Me.chi_edu_kind_val_det_btn8.Name = "chi_edu_kind_val_det_btn8"
        Me.chi_edu_kind_val_det_btn8.Size = New System.Drawing.Size(40, 21)
        Me.chi_edu_kind_val_det_btn8.TabIndex = 13
        Me.chi_edu_kind_val_det_btn8.Text = "詳細"
        Me.chi_edu_kind_val_det_btn8.UseVisualStyleBackColor = True
        '
        'chi_edu_kind_val_label8
        '
        Me.chi_edu_kind_val_label8.AutoSize = True
        Me.chi_edu_kind_val_label8.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_val_label8.Name = "chi_edu_kind_val_label8"
        Me.chi_edu_kind_val_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_val_label8.TabIndex = 14
        Me.chi_edu_kind_val_label8.Text = "幼稚園"
        '
        'chi_edu_school_val_label8
        '
        Me.chi_edu_school_val_label8.AutoSize = True
        Me.chi_edu_school_val_label8.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_val_label8.Name = "chi_edu_school_val_label8"
        Me.chi_edu_school_val_label8.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_val_label8.TabIndex = 15
        Me.chi_edu_school_val_label8.Text = "教育費"
        '
        'chi_edu_ele_school_val8
        '
        Me.chi_edu_ele_school_val8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "ele_school_val", True))
        Me.chi_edu_ele_school_val8.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_val8.Name = "chi_edu_ele_school_val8"
        Me.chi_edu_ele_school_val8.Size = New System.Drawing.Size(58, 19)
        Me.chi_edu_ele_school_val8.TabIndex = 16
        '
        'chi_edu_school_test_val_btn8
        '
        Me.chi_edu_school_test_val_btn8.Location = New System.Drawing.Point(620, 17)
        Me.chi_edu_school_test_val_btn8.Name = "chi_edu_school_test_val_btn8"
        Me.chi_edu_school_test_val_btn8.Size = New System.Drawing.Size(100, 23)
        Me.chi_edu_school_test_val_btn8.TabIndex = 17
        Me.chi_edu_school_test_val_btn8.Text = "教育費参考資料"
        Me.chi_edu_school_test_val_btn8.UseVisualStyleBackColor = True
        '
        'chi_edu_school_type_panel8
        '
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_area_mno8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_area_label8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_colleges_label8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_study_mno8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_college_mno8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_high_school_mno8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_mid_school_mno8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_ele_school_mno8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_kind_school_mno8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_school_type_label8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_college_label8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_high_school_label8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_mid_school_label8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_ele_school_label8)
        Me.chi_edu_school_type_panel8.Controls.Add(Me.chi_edu_kind_school_label8)
        Me.chi_edu_school_type_panel8.Location = New System.Drawing.Point(3, 26)
        Me.chi_edu_school_type_panel8.Name = "chi_edu_school_type_panel8"
        Me.chi_edu_school_type_panel8.Size = New System.Drawing.Size(941, 46)
        Me.chi_edu_school_type_panel8.TabIndex = 10
        '
        'chi_edu_area_mno8
        '
        Me.chi_edu_area_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl8BindingSource, "area_mno", True))
        Me.chi_edu_area_mno8.DataSource = Me.Areamst7BindingSource
        Me.chi_edu_area_mno8.DisplayMember = "area_name"
        Me.chi_edu_area_mno8.FormattingEnabled = True
        Me.chi_edu_area_mno8.Location = New System.Drawing.Point(730, 19)
        Me.chi_edu_area_mno8.Name = "chi_edu_area_mno8"
        Me.chi_edu_area_mno8.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_area_mno8.TabIndex = 0
        Me.chi_edu_area_mno8.ValueMember = "area_name"
        '
        'chi_edu_area_label8
        '
        Me.chi_edu_area_label8.AutoSize = True
        Me.chi_edu_area_label8.Location = New System.Drawing.Point(730, 3)
        Me.chi_edu_area_label8.Name = "chi_edu_area_label8"
        Me.chi_edu_area_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_area_label8.TabIndex = 1
        Me.chi_edu_area_label8.Text = "住まい"
        '
        'chi_edu_colleges_label8
        '
        Me.chi_edu_colleges_label8.AutoSize = True
        Me.chi_edu_colleges_label8.Location = New System.Drawing.Point(620, 3)
        Me.chi_edu_colleges_label8.Name = "chi_edu_colleges_label8"
        Me.chi_edu_colleges_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_colleges_label8.TabIndex = 2
        Me.chi_edu_colleges_label8.Text = "学部"
        '
        'chi_edu_study_mno8
        '
        Me.chi_edu_study_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl8BindingSource, "study_mno", True))
        Me.chi_edu_study_mno8.DataSource = Me.Studymst7BindingSource
        Me.chi_edu_study_mno8.DisplayMember = "study_name"
        Me.chi_edu_study_mno8.FormattingEnabled = True
        Me.chi_edu_study_mno8.Location = New System.Drawing.Point(620, 19)
        Me.chi_edu_study_mno8.Name = "chi_edu_study_mno8"
        Me.chi_edu_study_mno8.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_study_mno8.TabIndex = 3
        Me.chi_edu_study_mno8.ValueMember = "study_name"
        '
        'chi_edu_college_mno8
        '
        Me.chi_edu_college_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl8BindingSource, "collenge_mno", True))
        Me.chi_edu_college_mno8.DataSource = Me.Collengemst7BindingSource
        Me.chi_edu_college_mno8.DisplayMember = "collenge_name"
        Me.chi_edu_college_mno8.FormattingEnabled = True
        Me.chi_edu_college_mno8.Location = New System.Drawing.Point(510, 19)
        Me.chi_edu_college_mno8.Name = "chi_edu_college_mno8"
        Me.chi_edu_college_mno8.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_college_mno8.TabIndex = 4
        Me.chi_edu_college_mno8.ValueMember = "collenge_name"
        '
        'chi_edu_high_school_mno8
        '
        Me.chi_edu_high_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl8BindingSource, "high_school_mno", True))
        Me.chi_edu_high_school_mno8.DataSource = Me.Schoolmst7BindingSource
        Me.chi_edu_high_school_mno8.DisplayMember = "school_name"
        Me.chi_edu_high_school_mno8.FormattingEnabled = True
        Me.chi_edu_high_school_mno8.Location = New System.Drawing.Point(400, 19)
        Me.chi_edu_high_school_mno8.Name = "chi_edu_high_school_mno8"
        Me.chi_edu_high_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_high_school_mno8.TabIndex = 5
        Me.chi_edu_high_school_mno8.ValueMember = "school_name"
        '
        'chi_edu_mid_school_mno8
        '
        Me.chi_edu_mid_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl8BindingSource, "mid_school_mno", True))
        Me.chi_edu_mid_school_mno8.DataSource = Me.Schoolmst17BindingSource
        Me.chi_edu_mid_school_mno8.DisplayMember = "school_name"
        Me.chi_edu_mid_school_mno8.FormattingEnabled = True
        Me.chi_edu_mid_school_mno8.Location = New System.Drawing.Point(290, 19)
        Me.chi_edu_mid_school_mno8.Name = "chi_edu_mid_school_mno8"
        Me.chi_edu_mid_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_mid_school_mno8.TabIndex = 6
        Me.chi_edu_mid_school_mno8.ValueMember = "school_name"
        '
        'chi_edu_ele_school_mno8
        '
        Me.chi_edu_ele_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl8BindingSource, "ele_school_mno", True))
        Me.chi_edu_ele_school_mno8.DataSource = Me.Schoolmst27BindingSource
        Me.chi_edu_ele_school_mno8.DisplayMember = "school_name"
        Me.chi_edu_ele_school_mno8.FormattingEnabled = True
        Me.chi_edu_ele_school_mno8.Location = New System.Drawing.Point(180, 19)
        Me.chi_edu_ele_school_mno8.Name = "chi_edu_ele_school_mno8"
        Me.chi_edu_ele_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_ele_school_mno8.TabIndex = 7
        Me.chi_edu_ele_school_mno8.ValueMember = "school_name"
        '
        'chi_edu_kind_school_mno8
        '
        Me.chi_edu_kind_school_mno8.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Child_edu_tbl8BindingSource, "kind_school_mno", True))
        Me.chi_edu_kind_school_mno8.DataSource = Me.Schoolmst37BindingSource
        Me.chi_edu_kind_school_mno8.DisplayMember = "school_name"
        Me.chi_edu_kind_school_mno8.FormattingEnabled = True
        Me.chi_edu_kind_school_mno8.Location = New System.Drawing.Point(70, 19)
        Me.chi_edu_kind_school_mno8.Name = "chi_edu_kind_school_mno8"
        Me.chi_edu_kind_school_mno8.Size = New System.Drawing.Size(100, 20)
        Me.chi_edu_kind_school_mno8.TabIndex = 8
        Me.chi_edu_kind_school_mno8.ValueMember = "school_name"
        '
        'chi_edu_school_type_label8
        '
        Me.chi_edu_school_type_label8.AutoSize = True
        Me.chi_edu_school_type_label8.Location = New System.Drawing.Point(5, 24)
        Me.chi_edu_school_type_label8.Name = "chi_edu_school_type_label8"
        Me.chi_edu_school_type_label8.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_school_type_label8.TabIndex = 9
        Me.chi_edu_school_type_label8.Text = "学校種別"
        '
        'chi_edu_college_label8
        '
        Me.chi_edu_college_label8.AutoSize = True
        Me.chi_edu_college_label8.Location = New System.Drawing.Point(510, 3)
        Me.chi_edu_college_label8.Name = "chi_edu_college_label8"
        Me.chi_edu_college_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_college_label8.TabIndex = 10
        Me.chi_edu_college_label8.Text = "大学"
        '
        'chi_edu_high_school_label8
        '
        Me.chi_edu_high_school_label8.AutoSize = True
        Me.chi_edu_high_school_label8.Location = New System.Drawing.Point(400, 3)
        Me.chi_edu_high_school_label8.Name = "chi_edu_high_school_label8"
        Me.chi_edu_high_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_high_school_label8.TabIndex = 11
        Me.chi_edu_high_school_label8.Text = "高校"
        '
        'chi_edu_mid_school_label8
        '
        Me.chi_edu_mid_school_label8.AutoSize = True
        Me.chi_edu_mid_school_label8.Location = New System.Drawing.Point(290, 3)
        Me.chi_edu_mid_school_label8.Name = "chi_edu_mid_school_label8"
        Me.chi_edu_mid_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_mid_school_label8.TabIndex = 12
        Me.chi_edu_mid_school_label8.Text = "中学校"
        '
        'chi_edu_ele_school_label8
        '
        Me.chi_edu_ele_school_label8.AutoSize = True
        Me.chi_edu_ele_school_label8.Location = New System.Drawing.Point(180, 3)
        Me.chi_edu_ele_school_label8.Name = "chi_edu_ele_school_label8"
        Me.chi_edu_ele_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_ele_school_label8.TabIndex = 13
        Me.chi_edu_ele_school_label8.Text = "小学校"
        '
        'chi_edu_kind_school_label8
        '
        Me.chi_edu_kind_school_label8.AutoSize = True
        Me.chi_edu_kind_school_label8.Location = New System.Drawing.Point(70, 3)
        Me.chi_edu_kind_school_label8.Name = "chi_edu_kind_school_label8"
        Me.chi_edu_kind_school_label8.Size = New System.Drawing.Size(100, 12)
        Me.chi_edu_kind_school_label8.TabIndex = 14
        Me.chi_edu_kind_school_label8.Text = "幼稚園"
        '
        'chi_edu_all_val_panel8
        '
        Me.chi_edu_all_val_panel8.Controls.Add(Me.chi_edu_all_vals_label8)
        Me.chi_edu_all_val_panel8.Controls.Add(Me.chi_edu_all_val_label8)
        Me.chi_edu_all_val_panel8.Controls.Add(Me.chi_edu_all_upval_label8)
        Me.chi_edu_all_val_panel8.Location = New System.Drawing.Point(851, 74)
        Me.chi_edu_all_val_panel8.Name = "chi_edu_all_val_panel8"
        Me.chi_edu_all_val_panel8.Size = New System.Drawing.Size(91, 46)
        Me.chi_edu_all_val_panel8.TabIndex = 11
        '
        'chi_edu_all_vals_label8
        '
        Me.chi_edu_all_vals_label8.AutoSize = True
        Me.chi_edu_all_vals_label8.Location = New System.Drawing.Point(3, 3)
        Me.chi_edu_all_vals_label8.Name = "chi_edu_all_vals_label8"
        Me.chi_edu_all_vals_label8.Size = New System.Drawing.Size(60, 12)
        Me.chi_edu_all_vals_label8.TabIndex = 0
        Me.chi_edu_all_vals_label8.Text = "合計金額"
        '
        'chi_edu_all_val_label8
        '
        Me.chi_edu_all_val_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "all_val", True))
        Me.chi_edu_all_val_label8.Location = New System.Drawing.Point(3, 17)
        Me.chi_edu_all_val_label8.Name = "chi_edu_all_val_label8"
        Me.chi_edu_all_val_label8.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_val_label8.TabIndex = 1
        '
        'chi_edu_all_upval_label8
        '
        Me.chi_edu_all_upval_label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Child_edu_tbl8BindingSource, "upall_val", True))
        Me.chi_edu_all_upval_label8.Location = New System.Drawing.Point(3, 30)
        Me.chi_edu_all_upval_label8.Name = "chi_edu_all_upval_label8"
        Me.chi_edu_all_upval_label8.Size = New System.Drawing.Size(80, 12)
        Me.chi_edu_all_upval_label8.TabIndex = 2
        '
        'child_edu_all_panel
        '
        Me.child_edu_all_panel.Controls.Add(Me.child_edu_all_label)
        Me.child_edu_all_panel.Controls.Add(Me.child_edu_all_text)
        Me.child_edu_all_panel.Controls.Add(Me.child_edu_all_yen_label)
        Me.child_edu_all_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.child_edu_all_panel.Location = New System.Drawing.Point(6, 1062)
        Me.child_edu_all_panel.Name = "child_edu_all_panel"
        Me.child_edu_all_panel.Size = New System.Drawing.Size(234, 29)
        Me.child_edu_all_panel.TabIndex = 11
        '
        'child_edu_all_label
        '
        Me.child_edu_all_label.AutoSize = True
        Me.child_edu_all_label.Location = New System.Drawing.Point(3, 7)
        Me.child_edu_all_label.Name = "child_edu_all_label"
        Me.child_edu_all_label.Size = New System.Drawing.Size(98, 12)
        Me.child_edu_all_label.TabIndex = 0
        Me.child_edu_all_label.Text = "お子様の教育合計"
        '
        'child_edu_all_text
        '
        Me.child_edu_all_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "education_all", True))
        Me.child_edu_all_text.Location = New System.Drawing.Point(103, 3)
        Me.child_edu_all_text.Name = "child_edu_all_text"
        Me.child_edu_all_text.ReadOnly = True
        Me.child_edu_all_text.Size = New System.Drawing.Size(90, 19)
        Me.child_edu_all_text.TabIndex = 1
        '
        'child_edu_all_yen_label
        '
        Me.child_edu_all_yen_label.AutoSize = True
        Me.child_edu_all_yen_label.Location = New System.Drawing.Point(199, 7)
        Me.child_edu_all_yen_label.Name = "child_edu_all_yen_label"
        Me.child_edu_all_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.child_edu_all_yen_label.TabIndex = 2
        Me.child_edu_all_yen_label.Text = "万円"
        '
        'child_mar_panel
        '
        Me.child_mar_panel.Controls.Add(Me.child_mar_group)
        Me.child_mar_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.child_mar_panel.Location = New System.Drawing.Point(3, 1118)
        Me.child_mar_panel.Name = "child_mar_panel"
        Me.child_mar_panel.Size = New System.Drawing.Size(969, 221)
        Me.child_mar_panel.TabIndex = 1
        '
        'child_mar_group
        '
        Me.child_mar_group.Controls.Add(Me.child_mar_chk)
        Me.child_mar_group.Controls.Add(Me.child_mar_datalist)
        Me.child_mar_group.Controls.Add(Me.child_mar_all_panel)
        Me.child_mar_group.Location = New System.Drawing.Point(3, 3)
        Me.child_mar_group.Name = "child_mar_group"
        Me.child_mar_group.Size = New System.Drawing.Size(963, 211)
        Me.child_mar_group.TabIndex = 0
        Me.child_mar_group.TabStop = False
        Me.child_mar_group.Text = " お子様への援助 "
        '
        'child_mar_chk
        '
        Me.child_mar_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "child_mar_chk", True))
        Me.child_mar_chk.AutoSize = True
        Me.child_mar_chk.Location = New System.Drawing.Point(6, 20)
        Me.child_mar_chk.Name = "child_mar_chk"
        Me.child_mar_chk.Size = New System.Drawing.Size(65, 16)
        Me.child_mar_chk.TabIndex = 0
        Me.child_mar_chk.Text = "該当なし"
        Me.child_mar_chk.UseVisualStyleBackColor = True
        '
        'child_mar_datalist
        '
        Me.child_mar_datalist.AllowUserToResizeRows = False
        Me.child_mar_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.child_mar_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.childmar_fsno_colum, Me.childmar_hopeaidage_colum, Me.hope_aid_year, Me.childmar_hopeaidval_colum, Me.IdDataGridViewTextBoxColumn16, Me.childmar_family_no_colum, Me.childmar_fami_pat_no_colum, Me.ChildmarnoDataGridViewTextBoxColumn})
        Me.child_mar_datalist.DataSource = Me.ChildmartblBindingSource
        Me.child_mar_datalist.Location = New System.Drawing.Point(6, 38)
        Me.child_mar_datalist.Name = "child_mar_datalist"
        Me.child_mar_datalist.RowTemplate.Height = 21
        Me.child_mar_datalist.Size = New System.Drawing.Size(951, 130)
        Me.child_mar_datalist.TabIndex = 1
        '
        'childmar_fsno_colum
        '
        Me.childmar_fsno_colum.DataSource = Me.FamstrutblchiBindingSource
        Me.childmar_fsno_colum.DataPropertyName = "child_mar_fs_no"
        Me.childmar_fsno_colum.DisplayMember = "fam_name"
        Me.childmar_fsno_colum.HeaderText = "お子様"
        Me.childmar_fsno_colum.Name = "childmar_fsno_colum"
        Me.childmar_fsno_colum.ValueMember = "fam_name"
        Me.childmar_fsno_colum.Width = 90
        '
        'childmar_hopeaidage_colum
        '
        Me.childmar_hopeaidage_colum.DataPropertyName = "hope_aid_age"
        Me.childmar_hopeaidage_colum.HeaderText = "援助年齢"
        Me.childmar_hopeaidage_colum.Name = "childmar_hopeaidage_colum"
        Me.childmar_hopeaidage_colum.Width = 66
        '
        'hope_aid_year
        '
        Me.hope_aid_year.DataPropertyName = "hope_aid_year"
        Me.hope_aid_year.HeaderText = "援助年"
        Me.hope_aid_year.Name = "hope_aid_year"
        Me.hope_aid_year.Width = 60
        '
        'childmar_hopeaidval_colum
        '
        Me.childmar_hopeaidval_colum.DataPropertyName = "hope_aid_val"
        Me.childmar_hopeaidval_colum.HeaderText = "援助額"
        Me.childmar_hopeaidval_colum.Name = "childmar_hopeaidval_colum"
        Me.childmar_hopeaidval_colum.Width = 60
        '
        'IdDataGridViewTextBoxColumn16
        '
        Me.IdDataGridViewTextBoxColumn16.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn16.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn16.Name = "IdDataGridViewTextBoxColumn16"
        Me.IdDataGridViewTextBoxColumn16.Visible = False
        '
        'childmar_family_no_colum
        '
        Me.childmar_family_no_colum.DataPropertyName = "family_no"
        Me.childmar_family_no_colum.HeaderText = "family_no"
        Me.childmar_family_no_colum.Name = "childmar_family_no_colum"
        Me.childmar_family_no_colum.Visible = False
        '
        'childmar_fami_pat_no_colum
        '
        Me.childmar_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.childmar_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.childmar_fami_pat_no_colum.Name = "childmar_fami_pat_no_colum"
        Me.childmar_fami_pat_no_colum.Visible = False
        '
        'ChildmarnoDataGridViewTextBoxColumn
        '
        Me.ChildmarnoDataGridViewTextBoxColumn.DataPropertyName = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn.HeaderText = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn.Name = "ChildmarnoDataGridViewTextBoxColumn"
        Me.ChildmarnoDataGridViewTextBoxColumn.Visible = False
        '
        'child_mar_all_panel
        '
        Me.child_mar_all_panel.Controls.Add(Me.child_mar_all_label)
        Me.child_mar_all_panel.Controls.Add(Me.child_mar_all)
        Me.child_mar_all_panel.Controls.Add(Me.child_mar_all_yen_label)
        Me.child_mar_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.child_mar_all_panel.Name = "child_mar_all_panel"
        Me.child_mar_all_panel.Size = New System.Drawing.Size(246, 29)
        Me.child_mar_all_panel.TabIndex = 2
        '
        'child_mar_all_label
        '
        Me.child_mar_all_label.AutoSize = True
        Me.child_mar_all_label.Location = New System.Drawing.Point(3, 7)
        Me.child_mar_all_label.Name = "child_mar_all_label"
        Me.child_mar_all_label.Size = New System.Drawing.Size(110, 12)
        Me.child_mar_all_label.TabIndex = 0
        Me.child_mar_all_label.Text = "お子様への援助合計"
        '
        'child_mar_all
        '
        Me.child_mar_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "help_all", True))
        Me.child_mar_all.Location = New System.Drawing.Point(115, 3)
        Me.child_mar_all.Name = "child_mar_all"
        Me.child_mar_all.ReadOnly = True
        Me.child_mar_all.Size = New System.Drawing.Size(90, 19)
        Me.child_mar_all.TabIndex = 1
        '
        'child_mar_all_yen_label
        '
        Me.child_mar_all_yen_label.AutoSize = True
        Me.child_mar_all_yen_label.Location = New System.Drawing.Point(211, 7)
        Me.child_mar_all_yen_label.Name = "child_mar_all_yen_label"
        Me.child_mar_all_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.child_mar_all_yen_label.TabIndex = 2
        Me.child_mar_all_yen_label.Text = "万円"
        '
        'future_balance_tab
        '
        Me.future_balance_tab.Controls.Add(Me.future_balance_tab_label)
        Me.future_balance_tab.Location = New System.Drawing.Point(4, 22)
        Me.future_balance_tab.Name = "future_balance_tab"
        Me.future_balance_tab.Size = New System.Drawing.Size(1000, 474)
        Me.future_balance_tab.TabIndex = 5
        Me.future_balance_tab.Text = "今後の収支"
        Me.future_balance_tab.UseVisualStyleBackColor = True
        '
        'future_balance_tab_label
        '
        Me.future_balance_tab_label.Controls.Add(Me.future_income_panel)
        Me.future_balance_tab_label.Controls.Add(Me.future_payment_panel)
        Me.future_balance_tab_label.Controls.Add(Me.cash_move_btn)
        Me.future_balance_tab_label.Controls.Add(Me.cash_move_r_all)
        Me.future_balance_tab_label.Controls.Add(Me.TextBox1)
        Me.future_balance_tab_label.Controls.Add(Me.TextBox2)
        Me.future_balance_tab_label.Controls.Add(Me.DataGridView3)
        Me.future_balance_tab_label.Controls.Add(Me.Label5)
        Me.future_balance_tab_label.Controls.Add(Me.TextBox3)
        Me.future_balance_tab_label.Controls.Add(Me.Label6)
        Me.future_balance_tab_label.Controls.Add(Me.TextBox4)
        Me.future_balance_tab_label.Controls.Add(Me.Label7)
        Me.future_balance_tab_label.Controls.Add(Me.DataGridView4)
        Me.future_balance_tab_label.Controls.Add(Me.Panel7)
        Me.future_balance_tab_label.Controls.Add(Me.Panel8)
        Me.future_balance_tab_label.Controls.Add(Me.Panel9)
        Me.future_balance_tab_label.Controls.Add(Me.Panel10)
        Me.future_balance_tab_label.Controls.Add(Me.Panel11)
        Me.future_balance_tab_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.future_balance_tab_label.AutoScroll = True
        Me.future_balance_tab_label.Name = "future_balance_tab_label"
        Me.future_balance_tab_label.TabIndex = 0
        '
        'future_income_panel
        '
        Me.future_income_panel.Controls.Add(Me.future_income_group)
        Me.future_income_panel.Location = New System.Drawing.Point(3, 3)
        Me.future_income_panel.Name = "future_income_panel"
        Me.future_income_panel.Size = New System.Drawing.Size(969, 201)
        Me.future_income_panel.TabIndex = 0
        '
        'future_income_group
        '
        Me.future_income_group.Controls.Add(Me.future_income_datalist)
        Me.future_income_group.Controls.Add(Me.future_income_all_panel)
        Me.future_income_group.Location = New System.Drawing.Point(3, 3)
        Me.future_income_group.Name = "future_income_group"
        Me.future_income_group.Size = New System.Drawing.Size(963, 191)
        Me.future_income_group.TabIndex = 0
        Me.future_income_group.TabStop = False
        Me.future_income_group.Text = " 今後の収入 "
        '
        'future_income_datalist
        '
        Me.future_income_datalist.AllowUserToResizeRows = False
        Me.future_income_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.future_income_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column71, Me.Column72, Me.DataGridViewTextBoxColumn20, Me.FamilynoDataGridViewTextBoxColumn1, Me.FamipatnoDataGridViewTextBoxColumn1, Me.FutureincnoDataGridViewTextBoxColumn})
        Me.future_income_datalist.DataSource = Me.FutureinctblBindingSource
        Me.future_income_datalist.Location = New System.Drawing.Point(6, 18)
        Me.future_income_datalist.Name = "future_income_datalist"
        Me.future_income_datalist.RowTemplate.Height = 21
        Me.future_income_datalist.Size = New System.Drawing.Size(951, 130)
        Me.future_income_datalist.TabIndex = 0
        '
        'Column71
        '
        Me.Column71.DataPropertyName = "future_inc_name"
        Me.Column71.HeaderText = "項目"
        Me.Column71.Name = "Column71"
        Me.Column71.Width = 180
        '
        'Column72
        '
        Me.Column72.DataPropertyName = "future_inc_val"
        Me.Column72.HeaderText = "金額"
        Me.Column72.Name = "Column72"
        Me.Column72.Width = 60
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn20.HeaderText = "id"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'FamilynoDataGridViewTextBoxColumn1
        '
        Me.FamilynoDataGridViewTextBoxColumn1.DataPropertyName = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn1.HeaderText = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn1.Name = "FamilynoDataGridViewTextBoxColumn1"
        Me.FamilynoDataGridViewTextBoxColumn1.Visible = False
        '
        'FamipatnoDataGridViewTextBoxColumn1
        '
        Me.FamipatnoDataGridViewTextBoxColumn1.DataPropertyName = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn1.HeaderText = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn1.Name = "FamipatnoDataGridViewTextBoxColumn1"
        Me.FamipatnoDataGridViewTextBoxColumn1.Visible = False
        '
        'FutureincnoDataGridViewTextBoxColumn
        '
        Me.FutureincnoDataGridViewTextBoxColumn.DataPropertyName = "future_inc_no"
        Me.FutureincnoDataGridViewTextBoxColumn.HeaderText = "future_inc_no"
        Me.FutureincnoDataGridViewTextBoxColumn.Name = "FutureincnoDataGridViewTextBoxColumn"
        Me.FutureincnoDataGridViewTextBoxColumn.Visible = False
        '
        'future_income_all_panel
        '
        Me.future_income_all_panel.Controls.Add(Me.future_income_all_label)
        Me.future_income_all_panel.Controls.Add(Me.future_income_all)
        Me.future_income_all_panel.Location = New System.Drawing.Point(6, 152)
        Me.future_income_all_panel.Name = "future_income_all_panel"
        Me.future_income_all_panel.Size = New System.Drawing.Size(190, 29)
        Me.future_income_all_panel.TabIndex = 1
        '
        'future_income_all_label
        '
        Me.future_income_all_label.AutoSize = True
        Me.future_income_all_label.Location = New System.Drawing.Point(3, 7)
        Me.future_income_all_label.Name = "future_income_all_label"
        Me.future_income_all_label.Size = New System.Drawing.Size(86, 12)
        Me.future_income_all_label.TabIndex = 0
        Me.future_income_all_label.Text = "今後の収入合計"
        '
        'future_income_all
        '
        Me.future_income_all.Location = New System.Drawing.Point(91, 3)
        Me.future_income_all.Name = "future_income_all"
        Me.future_income_all.ReadOnly = True
        Me.future_income_all.Size = New System.Drawing.Size(90, 19)
        Me.future_income_all.TabIndex = 1
        '
        'future_payment_panel
        '
        Me.future_payment_panel.Controls.Add(Me.future_payment_group)
        Me.future_payment_panel.Location = New System.Drawing.Point(3, 208)
        Me.future_payment_panel.Name = "future_payment_panel"
        Me.future_payment_panel.Size = New System.Drawing.Size(969, 201)
        Me.future_payment_panel.TabIndex = 1
        '
        'future_payment_group
        '
        Me.future_payment_group.Controls.Add(Me.future_payment_datalist)
        Me.future_payment_group.Controls.Add(Me.future_payment_all_panel)
        Me.future_payment_group.Location = New System.Drawing.Point(3, 3)
        Me.future_payment_group.Name = "future_payment_group"
        Me.future_payment_group.Size = New System.Drawing.Size(963, 191)
        Me.future_payment_group.TabIndex = 0
        Me.future_payment_group.TabStop = False
        Me.future_payment_group.Text = " 今後の支出 "
        '
        'future_payment_datalist
        '
        Me.future_payment_datalist.AllowUserToResizeRows = False
        Me.future_payment_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.future_payment_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column73, Me.Column74, Me.DataGridViewTextBoxColumn21, Me.FamilynoDataGridViewTextBoxColumn2, Me.FamipatnoDataGridViewTextBoxColumn2, Me.FuturepaynoDataGridViewTextBoxColumn})
        Me.future_payment_datalist.DataSource = Me.FuturepaytblBindingSource
        Me.future_payment_datalist.Location = New System.Drawing.Point(6, 18)
        Me.future_payment_datalist.Name = "future_payment_datalist"
        Me.future_payment_datalist.RowTemplate.Height = 21
        Me.future_payment_datalist.Size = New System.Drawing.Size(951, 130)
        Me.future_payment_datalist.TabIndex = 0
        '
        'Column73
        '
        Me.Column73.DataPropertyName = "future_pay_name"
        Me.Column73.HeaderText = "項目"
        Me.Column73.Name = "Column73"
        Me.Column73.Width = 180
        '
        'Column74
        '
        Me.Column74.DataPropertyName = "future_pay_val"
        Me.Column74.HeaderText = "金額"
        Me.Column74.Name = "Column74"
        Me.Column74.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn21.HeaderText = "id"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'FamilynoDataGridViewTextBoxColumn2
        '
        Me.FamilynoDataGridViewTextBoxColumn2.DataPropertyName = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn2.HeaderText = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn2.Name = "FamilynoDataGridViewTextBoxColumn2"
        Me.FamilynoDataGridViewTextBoxColumn2.Visible = False
        '
        'FamipatnoDataGridViewTextBoxColumn2
        '
        Me.FamipatnoDataGridViewTextBoxColumn2.DataPropertyName = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn2.HeaderText = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn2.Name = "FamipatnoDataGridViewTextBoxColumn2"
        Me.FamipatnoDataGridViewTextBoxColumn2.Visible = False
        '
        'FuturepaynoDataGridViewTextBoxColumn
        '
        Me.FuturepaynoDataGridViewTextBoxColumn.DataPropertyName = "future_pay_no"
        Me.FuturepaynoDataGridViewTextBoxColumn.HeaderText = "future_pay_no"
        Me.FuturepaynoDataGridViewTextBoxColumn.Name = "FuturepaynoDataGridViewTextBoxColumn"
        Me.FuturepaynoDataGridViewTextBoxColumn.Visible = False
        '
        'future_payment_all_panel
        '
        Me.future_payment_all_panel.Controls.Add(Me.future_payment_all_label)
        Me.future_payment_all_panel.Controls.Add(Me.future_payment_all)
        Me.future_payment_all_panel.Location = New System.Drawing.Point(6, 152)
        Me.future_payment_all_panel.Name = "future_payment_all_panel"
        Me.future_payment_all_panel.Size = New System.Drawing.Size(190, 29)
        Me.future_payment_all_panel.TabIndex = 1
        '
        'future_payment_all_label
        '
        Me.future_payment_all_label.AutoSize = True
        Me.future_payment_all_label.Location = New System.Drawing.Point(3, 7)
        Me.future_payment_all_label.Name = "future_payment_all_label"
        Me.future_payment_all_label.Size = New System.Drawing.Size(86, 12)
        Me.future_payment_all_label.TabIndex = 0
        Me.future_payment_all_label.Text = "今後の支出合計"
        '
        'future_payment_all
        '
        Me.future_payment_all.Location = New System.Drawing.Point(91, 3)
        Me.future_payment_all.Name = "future_payment_all"
        Me.future_payment_all.ReadOnly = True
        Me.future_payment_all.Size = New System.Drawing.Size(90, 19)
        Me.future_payment_all.TabIndex = 1
        '
        'cash_move_btn
        '
        Me.cash_move_btn.Location = New System.Drawing.Point(3, 413)
        Me.cash_move_btn.Name = "cash_move_btn"
        Me.cash_move_btn.Size = New System.Drawing.Size(75, 23)
        Me.cash_move_btn.TabIndex = 2
        Me.cash_move_btn.Text = "資金移動"
        Me.cash_move_btn.UseVisualStyleBackColor = True
        '
        'cash_move_r_all
        '
        Me.cash_move_r_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "cash_move_r_all", True))
        Me.cash_move_r_all.Location = New System.Drawing.Point(84, 413)
        Me.cash_move_r_all.Name = "cash_move_r_all"
        Me.cash_move_r_all.ReadOnly = True
        Me.cash_move_r_all.Size = New System.Drawing.Size(90, 19)
        Me.cash_move_r_all.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(1, 1)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(1, 1)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Visible = False
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.Size = New System.Drawing.Size(1, 1)
        Me.DataGridView3.TabIndex = 6
        Me.DataGridView3.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 1)
        Me.Label5.TabIndex = 7
        Me.Label5.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(0, 0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(1, 1)
        Me.TextBox3.TabIndex = 8
        Me.TextBox3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1, 1)
        Me.Label6.TabIndex = 9
        Me.Label6.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(1, 1)
        Me.TextBox4.TabIndex = 10
        Me.TextBox4.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1, 1)
        Me.Label7.TabIndex = 11
        Me.Label7.Visible = False
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowTemplate.Height = 21
        Me.DataGridView4.Size = New System.Drawing.Size(1, 1)
        Me.DataGridView4.TabIndex = 12
        Me.DataGridView4.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1, 1)
        Me.Panel7.TabIndex = 13
        Me.Panel7.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 1)
        Me.Panel8.TabIndex = 14
        Me.Panel8.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 1)
        Me.Panel9.TabIndex = 15
        Me.Panel9.Visible = False
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 1)
        Me.Panel10.TabIndex = 16
        Me.Panel10.Visible = False
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 1)
        Me.Panel11.TabIndex = 17
        Me.Panel11.Visible = False
        '
        'maineme_future_lifeeve_tab
        '
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_house_group)
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_durable_goods_panel)
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_durable_goods_end_panel)
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_leisure_panel)
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_leisure_end_panel)
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_second_life_panel)
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_second_life_end_panel)
        Me.maineme_future_lifeeve_tab.Controls.Add(Me.maineme_arrd_found_group)
        Me.maineme_future_lifeeve_tab.AutoScroll = True
        Me.maineme_future_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.maineme_future_lifeeve_tab.Name = "maineme_future_lifeeve_tab"
        Me.maineme_future_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.maineme_future_lifeeve_tab.TabIndex = 6
        Me.maineme_future_lifeeve_tab.Text = "本万が一　今後"
        Me.maineme_future_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'maineme_house_group
        '
        Me.maineme_house_group.Controls.Add(Me.maineme_house_chk)
        Me.maineme_house_group.Controls.Add(Me.maineme_house_all_panels)
        Me.maineme_house_group.Controls.Add(Me.maineme_house_now_panel)
        Me.maineme_house_group.Controls.Add(Me.maineme_house_datalist)
        Me.maineme_house_group.Controls.Add(Me.maineme_house_all_panel)
        Me.maineme_house_group.Location = New System.Drawing.Point(3, 3)
        Me.maineme_house_group.Name = "maineme_house_group"
        Me.maineme_house_group.Size = New System.Drawing.Size(975, 221)
        Me.maineme_house_group.TabIndex = 0
        Me.maineme_house_group.TabStop = False
        Me.maineme_house_group.Text = " 住宅 "
        '
        'maineme_house_chk
        '
        Me.maineme_house_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmergencypattblBindingSource, "house_chk", True))
        Me.maineme_house_chk.AutoSize = True
        Me.maineme_house_chk.Location = New System.Drawing.Point(6, 20)
        Me.maineme_house_chk.Name = "maineme_house_chk"
        Me.maineme_house_chk.Size = New System.Drawing.Size(65, 16)
        Me.maineme_house_chk.TabIndex = 0
        Me.maineme_house_chk.Text = "該当なし"
        Me.maineme_house_chk.UseVisualStyleBackColor = True
        '
        'maineme_house_all_panels
        '
        Me.maineme_house_all_panels.Location = New System.Drawing.Point(77, 18)
        Me.maineme_house_all_panels.Name = "maineme_house_all_panels"
        Me.maineme_house_all_panels.Size = New System.Drawing.Size(24, 8)
        Me.maineme_house_all_panels.TabIndex = 1
        '
        'maineme_house_now_panel
        '
        Me.maineme_house_now_panel.Controls.Add(Me.maineme_house_now_label)
        Me.maineme_house_now_panel.Location = New System.Drawing.Point(107, 18)
        Me.maineme_house_now_panel.Name = "maineme_house_now_panel"
        Me.maineme_house_now_panel.Size = New System.Drawing.Size(82, 26)
        Me.maineme_house_now_panel.TabIndex = 2
        '
        'maineme_house_now_label
        '
        Me.maineme_house_now_label.AutoSize = True
        Me.maineme_house_now_label.Location = New System.Drawing.Point(3, 7)
        Me.maineme_house_now_label.Name = "maineme_house_now_label"
        Me.maineme_house_now_label.Size = New System.Drawing.Size(74, 12)
        Me.maineme_house_now_label.TabIndex = 0
        Me.maineme_house_now_label.Text = "現在の住まい"
        '
        'maineme_house_datalist
        '
        Me.maineme_house_datalist.AllowUserToResizeRows = False
        Me.maineme_house_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maineme_house_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainemehouse_rentchangemno_colum, Me.mainemehouse_rent_colum, Me.mainemehouse_housingcosts_colum, Me.mainemehouse_mortgageremrate_colum, Me.mainemehouse_realestateno_colum, Me.mainemehouse_hhitemmno_colum, Me.mainemehouse_scheyear_colum, Me.mainemehouse_scheloc_colum, Me.mainemehouse_buildtypemno1_colum, Me.mainemehouse_buildtypemno2_colum, Me.mainemehouse_scheval_colum, Me.mainemehouse_downpayment_colum, Me.mainemehouse_houserepmno_colum, Me.mainemehouse_payyear_colum, Me.mainemehouse_interestrate_colum, Me.mainemehouse_whoaid_colum, Me.mainemehouse_aidval_colum, Me.mainemehouse_propertytax_colum, Me.mainemehouse_parkingfees_colum, Me.mainemehouse_commonexpenses_colum, Me.mainemehouse_insurance_colum, Me.mainemehouse_allvalue_colum, Me.maineme_house_val, Me.maineme_house_all_val, Me.mainemehouse_family_no_colum, Me.mainemehouse_fami_pat_no_colum, Me.mainemehouse_emergency_pat_no_colum, Me.IdDataGridViewTextBoxColumn21, Me.HousenoDataGridViewTextBoxColumn1, Me.HctypemnoDataGridViewTextBoxColumn1, Me.AllexpensesDataGridViewTextBoxColumn})
        Me.maineme_house_datalist.DataSource = Me.EmehousetblBindingSource
        Me.maineme_house_datalist.Location = New System.Drawing.Point(6, 48)
        Me.maineme_house_datalist.Name = "maineme_house_datalist"
        Me.maineme_house_datalist.RowTemplate.Height = 21
        Me.maineme_house_datalist.Size = New System.Drawing.Size(963, 130)
        Me.maineme_house_datalist.TabIndex = 3
        '
        'mainemehouse_rentchangemno_colum
        '
        Me.mainemehouse_rentchangemno_colum.DataSource = Me.Change1mstBindingSource
        Me.mainemehouse_rentchangemno_colum.DataPropertyName = "rent_change_mno"
        Me.mainemehouse_rentchangemno_colum.DisplayMember = "change_name"
        Me.mainemehouse_rentchangemno_colum.HeaderText = "家賃変更"
        Me.mainemehouse_rentchangemno_colum.Name = "mainemehouse_rentchangemno_colum"
        Me.mainemehouse_rentchangemno_colum.ValueMember = "change_name"
        Me.mainemehouse_rentchangemno_colum.Width = 66
        '
        'mainemehouse_rent_colum
        '
        Me.mainemehouse_rent_colum.DataPropertyName = "rent"
        Me.mainemehouse_rent_colum.HeaderText = "家賃"
        Me.mainemehouse_rent_colum.Name = "mainemehouse_rent_colum"
        Me.mainemehouse_rent_colum.Width = 60
        '
        'mainemehouse_housingcosts_colum
        '
        Me.mainemehouse_housingcosts_colum.DataPropertyName = "housing_costs"
        Me.mainemehouse_housingcosts_colum.HeaderText = "住居費"
        Me.mainemehouse_housingcosts_colum.Name = "mainemehouse_housingcosts_colum"
        Me.mainemehouse_housingcosts_colum.Width = 60
        '
        'mainemehouse_mortgageremrate_colum
        '
        Me.mainemehouse_mortgageremrate_colum.DataPropertyName = "mortgage_rem_rate"
        Me.mainemehouse_mortgageremrate_colum.HeaderText = "団信"
        Me.mainemehouse_mortgageremrate_colum.Name = "mainemehouse_mortgageremrate_colum"
        Me.mainemehouse_mortgageremrate_colum.Width = 60
        '
        'mainemehouse_realestateno_colum
        '
        Me.mainemehouse_realestateno_colum.DataPropertyName = "real_estate_no"
        Me.mainemehouse_realestateno_colum.HeaderText = "不動産"
        Me.mainemehouse_realestateno_colum.Name = "mainemehouse_realestateno_colum"
        Me.mainemehouse_realestateno_colum.Width = 60
        '
        'mainemehouse_hhitemmno_colum
        '
        Me.mainemehouse_hhitemmno_colum.DataSource = Me.HhitemmstBindingSource
        Me.mainemehouse_hhitemmno_colum.DataPropertyName = "hh_item_mno"
        Me.mainemehouse_hhitemmno_colum.DisplayMember = "hh_item"
        Me.mainemehouse_hhitemmno_colum.HeaderText = "項目"
        Me.mainemehouse_hhitemmno_colum.Name = "mainemehouse_hhitemmno_colum"
        Me.mainemehouse_hhitemmno_colum.ValueMember = "hh_item"
        Me.mainemehouse_hhitemmno_colum.Width = 60
        '
        'mainemehouse_scheyear_colum
        '
        Me.mainemehouse_scheyear_colum.DataPropertyName = "sche_year"
        Me.mainemehouse_scheyear_colum.HeaderText = "予定年"
        Me.mainemehouse_scheyear_colum.Name = "mainemehouse_scheyear_colum"
        Me.mainemehouse_scheyear_colum.Width = 60
        '
        'mainemehouse_scheloc_colum
        '
        Me.mainemehouse_scheloc_colum.DataPropertyName = "sche_loc"
        Me.mainemehouse_scheloc_colum.HeaderText = "予定地"
        Me.mainemehouse_scheloc_colum.Name = "mainemehouse_scheloc_colum"
        Me.mainemehouse_scheloc_colum.Width = 60
        '
        'mainemehouse_buildtypemno1_colum
        '
        Me.mainemehouse_buildtypemno1_colum.DataSource = Me.Buildtypemst1BindingSource
        Me.mainemehouse_buildtypemno1_colum.DataPropertyName = "build_type_mno1"
        Me.mainemehouse_buildtypemno1_colum.DisplayMember = "build_type_name1"
        Me.mainemehouse_buildtypemno1_colum.HeaderText = "建物種類１"
        Me.mainemehouse_buildtypemno1_colum.Name = "mainemehouse_buildtypemno1_colum"
        Me.mainemehouse_buildtypemno1_colum.ValueMember = "build_type_name1"
        Me.mainemehouse_buildtypemno1_colum.Width = 78
        '
        'mainemehouse_buildtypemno2_colum
        '
        Me.mainemehouse_buildtypemno2_colum.DataSource = Me.Buildtypemst2BindingSource
        Me.mainemehouse_buildtypemno2_colum.DataPropertyName = "build_type_mno2"
        Me.mainemehouse_buildtypemno2_colum.DisplayMember = "build_type_name2"
        Me.mainemehouse_buildtypemno2_colum.HeaderText = "建物種類２"
        Me.mainemehouse_buildtypemno2_colum.Name = "mainemehouse_buildtypemno2_colum"
        Me.mainemehouse_buildtypemno2_colum.ValueMember = "build_type_name2"
        Me.mainemehouse_buildtypemno2_colum.Width = 78
        '
        'mainemehouse_scheval_colum
        '
        Me.mainemehouse_scheval_colum.DataPropertyName = "sche_val"
        Me.mainemehouse_scheval_colum.HeaderText = "予定価格"
        Me.mainemehouse_scheval_colum.Name = "mainemehouse_scheval_colum"
        Me.mainemehouse_scheval_colum.Width = 66
        '
        'mainemehouse_downpayment_colum
        '
        Me.mainemehouse_downpayment_colum.DataPropertyName = "down_payment"
        Me.mainemehouse_downpayment_colum.HeaderText = "頭金"
        Me.mainemehouse_downpayment_colum.Name = "mainemehouse_downpayment_colum"
        Me.mainemehouse_downpayment_colum.Width = 60
        '
        'mainemehouse_houserepmno_colum
        '
        Me.mainemehouse_houserepmno_colum.DataSource = Me.HouserepmstBindingSource
        Me.mainemehouse_houserepmno_colum.DataPropertyName = "house_rep_mno"
        Me.mainemehouse_houserepmno_colum.DisplayMember = "house_rep_name"
        Me.mainemehouse_houserepmno_colum.HeaderText = "返済方法"
        Me.mainemehouse_houserepmno_colum.Name = "mainemehouse_houserepmno_colum"
        Me.mainemehouse_houserepmno_colum.ValueMember = "house_rep_name"
        Me.mainemehouse_houserepmno_colum.Width = 66
        '
        'mainemehouse_payyear_colum
        '
        Me.mainemehouse_payyear_colum.DataPropertyName = "pay_year"
        Me.mainemehouse_payyear_colum.HeaderText = "返済年数"
        Me.mainemehouse_payyear_colum.Name = "mainemehouse_payyear_colum"
        Me.mainemehouse_payyear_colum.Width = 66
        '
        'mainemehouse_interestrate_colum
        '
        Me.mainemehouse_interestrate_colum.DataPropertyName = "interest_rate"
        Me.mainemehouse_interestrate_colum.HeaderText = "金利"
        Me.mainemehouse_interestrate_colum.Name = "mainemehouse_interestrate_colum"
        Me.mainemehouse_interestrate_colum.Width = 60
        '
        'mainemehouse_whoaid_colum
        '
        Me.mainemehouse_whoaid_colum.DataPropertyName = "who_aid"
        Me.mainemehouse_whoaid_colum.HeaderText = "援助者"
        Me.mainemehouse_whoaid_colum.Name = "mainemehouse_whoaid_colum"
        Me.mainemehouse_whoaid_colum.Width = 60
        '
        'mainemehouse_aidval_colum
        '
        Me.mainemehouse_aidval_colum.DataPropertyName = "aid_val"
        Me.mainemehouse_aidval_colum.HeaderText = "援助額"
        Me.mainemehouse_aidval_colum.Name = "mainemehouse_aidval_colum"
        Me.mainemehouse_aidval_colum.Width = 60
        '
        'mainemehouse_propertytax_colum
        '
        Me.mainemehouse_propertytax_colum.DataPropertyName = "property_tax"
        Me.mainemehouse_propertytax_colum.HeaderText = "固定資産税"
        Me.mainemehouse_propertytax_colum.Name = "mainemehouse_propertytax_colum"
        Me.mainemehouse_propertytax_colum.Width = 78
        '
        'mainemehouse_parkingfees_colum
        '
        Me.mainemehouse_parkingfees_colum.DataPropertyName = "parking_fees"
        Me.mainemehouse_parkingfees_colum.HeaderText = "駐車場代"
        Me.mainemehouse_parkingfees_colum.Name = "mainemehouse_parkingfees_colum"
        Me.mainemehouse_parkingfees_colum.Width = 66
        '
        'mainemehouse_commonexpenses_colum
        '
        Me.mainemehouse_commonexpenses_colum.DataPropertyName = "common_expenses"
        Me.mainemehouse_commonexpenses_colum.HeaderText = "管理費"
        Me.mainemehouse_commonexpenses_colum.Name = "mainemehouse_commonexpenses_colum"
        Me.mainemehouse_commonexpenses_colum.Width = 60
        '
        'mainemehouse_insurance_colum
        '
        Me.mainemehouse_insurance_colum.DataPropertyName = "insurance"
        Me.mainemehouse_insurance_colum.HeaderText = "保険料"
        Me.mainemehouse_insurance_colum.Name = "mainemehouse_insurance_colum"
        Me.mainemehouse_insurance_colum.Width = 60
        '
        'mainemehouse_allvalue_colum
        '
        Me.mainemehouse_allvalue_colum.DataPropertyName = "all_val"
        Me.mainemehouse_allvalue_colum.HeaderText = "総額"
        Me.mainemehouse_allvalue_colum.Name = "mainemehouse_allvalue_colum"
        Me.mainemehouse_allvalue_colum.Width = 60
        '
        'maineme_house_val
        '
        Me.maineme_house_val.DataPropertyName = "house_val"
        Me.maineme_house_val.HeaderText = "住宅費"
        Me.maineme_house_val.Name = "maineme_house_val"
        Me.maineme_house_val.Width = 60
        '
        'maineme_house_all_val
        '
        Me.maineme_house_all_val.DataPropertyName = "house_all_val"
        Me.maineme_house_all_val.HeaderText = "住宅費合計"
        Me.maineme_house_all_val.Name = "maineme_house_all_val"
        Me.maineme_house_all_val.Width = 78
        '
        'mainemehouse_family_no_colum
        '
        Me.mainemehouse_family_no_colum.DataPropertyName = "family_no"
        Me.mainemehouse_family_no_colum.HeaderText = "family_no"
        Me.mainemehouse_family_no_colum.Name = "mainemehouse_family_no_colum"
        Me.mainemehouse_family_no_colum.Visible = False
        '
        'mainemehouse_fami_pat_no_colum
        '
        Me.mainemehouse_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainemehouse_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainemehouse_fami_pat_no_colum.Name = "mainemehouse_fami_pat_no_colum"
        Me.mainemehouse_fami_pat_no_colum.Visible = False
        '
        'mainemehouse_emergency_pat_no_colum
        '
        Me.mainemehouse_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainemehouse_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainemehouse_emergency_pat_no_colum.Name = "mainemehouse_emergency_pat_no_colum"
        Me.mainemehouse_emergency_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn21
        '
        Me.IdDataGridViewTextBoxColumn21.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn21.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn21.Name = "IdDataGridViewTextBoxColumn21"
        Me.IdDataGridViewTextBoxColumn21.Visible = False
        '
        'HousenoDataGridViewTextBoxColumn1
        '
        Me.HousenoDataGridViewTextBoxColumn1.DataPropertyName = "house_no"
        Me.HousenoDataGridViewTextBoxColumn1.HeaderText = "house_no"
        Me.HousenoDataGridViewTextBoxColumn1.Name = "HousenoDataGridViewTextBoxColumn1"
        Me.HousenoDataGridViewTextBoxColumn1.Visible = False
        '
        'HctypemnoDataGridViewTextBoxColumn1
        '
        Me.HctypemnoDataGridViewTextBoxColumn1.DataPropertyName = "hc_type_mno"
        Me.HctypemnoDataGridViewTextBoxColumn1.HeaderText = "住居形態"
        Me.HctypemnoDataGridViewTextBoxColumn1.Name = "HctypemnoDataGridViewTextBoxColumn1"
        Me.HctypemnoDataGridViewTextBoxColumn1.Visible = False
        '
        'AllexpensesDataGridViewTextBoxColumn
        '
        Me.AllexpensesDataGridViewTextBoxColumn.DataPropertyName = "all_expenses"
        Me.AllexpensesDataGridViewTextBoxColumn.HeaderText = "総額"
        Me.AllexpensesDataGridViewTextBoxColumn.Name = "AllexpensesDataGridViewTextBoxColumn"
        Me.AllexpensesDataGridViewTextBoxColumn.Visible = False
        '
        'maineme_house_all_panel
        '
        Me.maineme_house_all_panel.Controls.Add(Me.maineme_house_all_label)
        Me.maineme_house_all_panel.Controls.Add(Me.maineme_house_all)
        Me.maineme_house_all_panel.Location = New System.Drawing.Point(6, 182)
        Me.maineme_house_all_panel.Name = "maineme_house_all_panel"
        Me.maineme_house_all_panel.Size = New System.Drawing.Size(154, 29)
        Me.maineme_house_all_panel.TabIndex = 4
        '
        'maineme_house_all_label
        '
        Me.maineme_house_all_label.AutoSize = True
        Me.maineme_house_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maineme_house_all_label.Name = "maineme_house_all_label"
        Me.maineme_house_all_label.Size = New System.Drawing.Size(50, 12)
        Me.maineme_house_all_label.TabIndex = 0
        Me.maineme_house_all_label.Text = "住宅合計"
        '
        'maineme_house_all
        '
        Me.maineme_house_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "housing_all", True))
        Me.maineme_house_all.Location = New System.Drawing.Point(55, 3)
        Me.maineme_house_all.Name = "maineme_house_all"
        Me.maineme_house_all.ReadOnly = True
        Me.maineme_house_all.Size = New System.Drawing.Size(90, 19)
        Me.maineme_house_all.TabIndex = 1
        '
        'maineme_durable_goods_panel
        '
        Me.maineme_durable_goods_panel.Controls.Add(Me.maineme_durable_goods_group)
        Me.maineme_durable_goods_panel.Location = New System.Drawing.Point(3, 228)
        Me.maineme_durable_goods_panel.Name = "maineme_durable_goods_panel"
        Me.maineme_durable_goods_panel.Size = New System.Drawing.Size(975, 225)
        Me.maineme_durable_goods_panel.TabIndex = 1
        '
        'maineme_durable_goods_group
        '
        Me.maineme_durable_goods_group.Controls.Add(Me.maineme_durable_goods_chk)
        Me.maineme_durable_goods_group.Controls.Add(Me.maineme_durable_goods_chg_label)
        Me.maineme_durable_goods_group.Controls.Add(Me.maineme_durable_goods_chg_combo)
        Me.maineme_durable_goods_group.Controls.Add(Me.maineme_durable_goods_chg)
        Me.maineme_durable_goods_group.Controls.Add(Me.maineme_durable_goods_datalist)
        Me.maineme_durable_goods_group.Controls.Add(Me.maineme_durable_goods_all_panel)
        Me.maineme_durable_goods_group.Location = New System.Drawing.Point(3, 3)
        Me.maineme_durable_goods_group.Name = "maineme_durable_goods_group"
        Me.maineme_durable_goods_group.Size = New System.Drawing.Size(969, 215)
        Me.maineme_durable_goods_group.TabIndex = 0
        Me.maineme_durable_goods_group.TabStop = False
        Me.maineme_durable_goods_group.Text = " 耐久消費財 "
        '
        'maineme_durable_goods_chk
        '
        Me.maineme_durable_goods_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmergencypattblBindingSource, "durable_goods_chk", True))
        Me.maineme_durable_goods_chk.AutoSize = True
        Me.maineme_durable_goods_chk.Location = New System.Drawing.Point(6, 20)
        Me.maineme_durable_goods_chk.Name = "maineme_durable_goods_chk"
        Me.maineme_durable_goods_chk.Size = New System.Drawing.Size(65, 16)
        Me.maineme_durable_goods_chk.TabIndex = 0
        Me.maineme_durable_goods_chk.Text = "該当なし"
        Me.maineme_durable_goods_chk.UseVisualStyleBackColor = True
        '
        'maineme_durable_goods_chg_label
        '
        Me.maineme_durable_goods_chg_label.AutoSize = True
        Me.maineme_durable_goods_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.maineme_durable_goods_chg_label.Name = "maineme_durable_goods_chg_label"
        Me.maineme_durable_goods_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.maineme_durable_goods_chg_label.TabIndex = 1
        Me.maineme_durable_goods_chg_label.Text = "変更"
        '
        'maineme_durable_goods_chg_combo
        '
        Me.maineme_durable_goods_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmergencypattblBindingSource, "durable_goods_exist", True))
        Me.maineme_durable_goods_chg_combo.DataSource = Me.ChangemstBindingSource
        Me.maineme_durable_goods_chg_combo.DisplayMember = "change_name"
        Me.maineme_durable_goods_chg_combo.FormattingEnabled = True
        Me.maineme_durable_goods_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.maineme_durable_goods_chg_combo.Name = "maineme_durable_goods_chg_combo"
        Me.maineme_durable_goods_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.maineme_durable_goods_chg_combo.TabIndex = 2
        Me.maineme_durable_goods_chg_combo.ValueMember = "change_name"
        '
        'maineme_durable_goods_chg
        '
        Me.maineme_durable_goods_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "durable_goods_val", True))
        Me.maineme_durable_goods_chg.Location = New System.Drawing.Point(211, 18)
        Me.maineme_durable_goods_chg.Name = "maineme_durable_goods_chg"
        Me.maineme_durable_goods_chg.Size = New System.Drawing.Size(90, 19)
        Me.maineme_durable_goods_chg.TabIndex = 3
        '
        'maineme_durable_goods_datalist
        '
        Me.maineme_durable_goods_datalist.AllowUserToResizeRows = False
        Me.maineme_durable_goods_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maineme_durable_goods_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainemedurablegoods_name_colum, Me.mainemedurablegoods_buyschetime_colum, Me.mainemedurablegoods_buybudget_colum, Me.mainemedurablegoods_constiming_colum, Me.mainemedurablegoods_consendage_colum, Me.mainemedurablegoods_allvalue_colum, Me.IdDataGridViewTextBoxColumn31, Me.mainemedurablegoods_family_no_colum, Me.mainemedurablegoods_fami_pat_no_colum, Me.DurablegoodsnoDataGridViewTextBoxColumn1, Me.mainemedurablegoods_emergency_pat_no_colum})
        Me.maineme_durable_goods_datalist.DataSource = Me.EmeduragoodstblBindingSource
        Me.maineme_durable_goods_datalist.Location = New System.Drawing.Point(6, 42)
        Me.maineme_durable_goods_datalist.Name = "maineme_durable_goods_datalist"
        Me.maineme_durable_goods_datalist.RowTemplate.Height = 21
        Me.maineme_durable_goods_datalist.Size = New System.Drawing.Size(957, 130)
        Me.maineme_durable_goods_datalist.TabIndex = 4
        '
        'mainemedurablegoods_name_colum
        '
        Me.mainemedurablegoods_name_colum.DataPropertyName = "durable_goods_name"
        Me.mainemedurablegoods_name_colum.HeaderText = "項目"
        Me.mainemedurablegoods_name_colum.Name = "mainemedurablegoods_name_colum"
        Me.mainemedurablegoods_name_colum.Width = 60
        '
        'mainemedurablegoods_buyschetime_colum
        '
        Me.mainemedurablegoods_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.mainemedurablegoods_buyschetime_colum.HeaderText = "購入予定年次"
        Me.mainemedurablegoods_buyschetime_colum.Name = "mainemedurablegoods_buyschetime_colum"
        Me.mainemedurablegoods_buyschetime_colum.Width = 90
        '
        'mainemedurablegoods_buybudget_colum
        '
        Me.mainemedurablegoods_buybudget_colum.DataPropertyName = "buy_budget"
        Me.mainemedurablegoods_buybudget_colum.HeaderText = "予算額"
        Me.mainemedurablegoods_buybudget_colum.Name = "mainemedurablegoods_buybudget_colum"
        Me.mainemedurablegoods_buybudget_colum.Width = 60
        '
        'mainemedurablegoods_constiming_colum
        '
        Me.mainemedurablegoods_constiming_colum.DataPropertyName = "cons_timing"
        Me.mainemedurablegoods_constiming_colum.HeaderText = "購入時期"
        Me.mainemedurablegoods_constiming_colum.Name = "mainemedurablegoods_constiming_colum"
        Me.mainemedurablegoods_constiming_colum.Width = 66
        '
        'mainemedurablegoods_consendage_colum
        '
        Me.mainemedurablegoods_consendage_colum.DataPropertyName = "cons_endage"
        Me.mainemedurablegoods_consendage_colum.HeaderText = "継続終了年齢"
        Me.mainemedurablegoods_consendage_colum.Name = "mainemedurablegoods_consendage_colum"
        Me.mainemedurablegoods_consendage_colum.Width = 90
        '
        'mainemedurablegoods_allvalue_colum
        '
        Me.mainemedurablegoods_allvalue_colum.DataPropertyName = "buy_val"
        Me.mainemedurablegoods_allvalue_colum.HeaderText = "購入予算計"
        Me.mainemedurablegoods_allvalue_colum.Name = "mainemedurablegoods_allvalue_colum"
        Me.mainemedurablegoods_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn31
        '
        Me.IdDataGridViewTextBoxColumn31.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn31.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn31.Name = "IdDataGridViewTextBoxColumn31"
        Me.IdDataGridViewTextBoxColumn31.Visible = False
        '
        'mainemedurablegoods_family_no_colum
        '
        Me.mainemedurablegoods_family_no_colum.DataPropertyName = "family_no"
        Me.mainemedurablegoods_family_no_colum.HeaderText = "family_no"
        Me.mainemedurablegoods_family_no_colum.Name = "mainemedurablegoods_family_no_colum"
        Me.mainemedurablegoods_family_no_colum.Visible = False
        '
        'mainemedurablegoods_fami_pat_no_colum
        '
        Me.mainemedurablegoods_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainemedurablegoods_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainemedurablegoods_fami_pat_no_colum.Name = "mainemedurablegoods_fami_pat_no_colum"
        Me.mainemedurablegoods_fami_pat_no_colum.Visible = False
        '
        'DurablegoodsnoDataGridViewTextBoxColumn1
        '
        Me.DurablegoodsnoDataGridViewTextBoxColumn1.DataPropertyName = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn1.HeaderText = "durable_goods_no"
        Me.DurablegoodsnoDataGridViewTextBoxColumn1.Name = "DurablegoodsnoDataGridViewTextBoxColumn1"
        Me.DurablegoodsnoDataGridViewTextBoxColumn1.Visible = False
        '
        'mainemedurablegoods_emergency_pat_no_colum
        '
        Me.mainemedurablegoods_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainemedurablegoods_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainemedurablegoods_emergency_pat_no_colum.Name = "mainemedurablegoods_emergency_pat_no_colum"
        Me.mainemedurablegoods_emergency_pat_no_colum.Visible = False
        '
        'maineme_durable_goods_all_panel
        '
        Me.maineme_durable_goods_all_panel.Controls.Add(Me.maineme_durable_goods_all_label)
        Me.maineme_durable_goods_all_panel.Controls.Add(Me.maineme_durable_goods_all)
        Me.maineme_durable_goods_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.maineme_durable_goods_all_panel.Name = "maineme_durable_goods_all_panel"
        Me.maineme_durable_goods_all_panel.Size = New System.Drawing.Size(190, 29)
        Me.maineme_durable_goods_all_panel.TabIndex = 5
        '
        'maineme_durable_goods_all_label
        '
        Me.maineme_durable_goods_all_label.AutoSize = True
        Me.maineme_durable_goods_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maineme_durable_goods_all_label.Name = "maineme_durable_goods_all_label"
        Me.maineme_durable_goods_all_label.Size = New System.Drawing.Size(86, 12)
        Me.maineme_durable_goods_all_label.TabIndex = 0
        Me.maineme_durable_goods_all_label.Text = "耐久消費財合計"
        '
        'maineme_durable_goods_all
        '
        Me.maineme_durable_goods_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "durable_goods_all", True))
        Me.maineme_durable_goods_all.Location = New System.Drawing.Point(91, 3)
        Me.maineme_durable_goods_all.Name = "maineme_durable_goods_all"
        Me.maineme_durable_goods_all.ReadOnly = True
        Me.maineme_durable_goods_all.Size = New System.Drawing.Size(90, 19)
        Me.maineme_durable_goods_all.TabIndex = 1
        '
        'maineme_durable_goods_end_panel
        '
        Me.maineme_durable_goods_end_panel.Location = New System.Drawing.Point(3, 457)
        Me.maineme_durable_goods_end_panel.Name = "maineme_durable_goods_end_panel"
        Me.maineme_durable_goods_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.maineme_durable_goods_end_panel.TabIndex = 2
        '
        'maineme_leisure_panel
        '
        Me.maineme_leisure_panel.Controls.Add(Me.maineme_leisure_group)
        Me.maineme_leisure_panel.Location = New System.Drawing.Point(3, 463)
        Me.maineme_leisure_panel.Name = "maineme_leisure_panel"
        Me.maineme_leisure_panel.Size = New System.Drawing.Size(975, 225)
        Me.maineme_leisure_panel.TabIndex = 3
        '
        'maineme_leisure_group
        '
        Me.maineme_leisure_group.Controls.Add(Me.maineme_leisure_chk)
        Me.maineme_leisure_group.Controls.Add(Me.maineme_leisure_chg_label)
        Me.maineme_leisure_group.Controls.Add(Me.maineme_leisure_chg_combo)
        Me.maineme_leisure_group.Controls.Add(Me.maineme_leisure_chg)
        Me.maineme_leisure_group.Controls.Add(Me.maineme_leisure_datalist)
        Me.maineme_leisure_group.Controls.Add(Me.maineme_leisure_all_panel)
        Me.maineme_leisure_group.Location = New System.Drawing.Point(3, 3)
        Me.maineme_leisure_group.Name = "maineme_leisure_group"
        Me.maineme_leisure_group.Size = New System.Drawing.Size(969, 215)
        Me.maineme_leisure_group.TabIndex = 0
        Me.maineme_leisure_group.TabStop = False
        Me.maineme_leisure_group.Text = " レジャー資金 "
        '
        'maineme_leisure_chk
        '
        Me.maineme_leisure_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmergencypattblBindingSource, "leisure_chk", True))
        Me.maineme_leisure_chk.AutoSize = True
        Me.maineme_leisure_chk.Location = New System.Drawing.Point(6, 20)
        Me.maineme_leisure_chk.Name = "maineme_leisure_chk"
        Me.maineme_leisure_chk.Size = New System.Drawing.Size(65, 16)
        Me.maineme_leisure_chk.TabIndex = 0
        Me.maineme_leisure_chk.Text = "該当なし"
        Me.maineme_leisure_chk.UseVisualStyleBackColor = True
        '
        'maineme_leisure_chg_label
        '
        Me.maineme_leisure_chg_label.AutoSize = True
        Me.maineme_leisure_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.maineme_leisure_chg_label.Name = "maineme_leisure_chg_label"
        Me.maineme_leisure_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.maineme_leisure_chg_label.TabIndex = 1
        Me.maineme_leisure_chg_label.Text = "変更"
        '
        'maineme_leisure_chg_combo
        '
        Me.maineme_leisure_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmergencypattblBindingSource, "leisure_exist", True))
        Me.maineme_leisure_chg_combo.DataSource = Me.Changemst1BindingSource
        Me.maineme_leisure_chg_combo.DisplayMember = "change_name"
        Me.maineme_leisure_chg_combo.FormattingEnabled = True
        Me.maineme_leisure_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.maineme_leisure_chg_combo.Name = "maineme_leisure_chg_combo"
        Me.maineme_leisure_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.maineme_leisure_chg_combo.TabIndex = 2
        Me.maineme_leisure_chg_combo.ValueMember = "change_name"
        '
        'maineme_leisure_chg
        '
        Me.maineme_leisure_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "leisure_val", True))
        Me.maineme_leisure_chg.Location = New System.Drawing.Point(211, 18)
        Me.maineme_leisure_chg.Name = "maineme_leisure_chg"
        Me.maineme_leisure_chg.Size = New System.Drawing.Size(90, 19)
        Me.maineme_leisure_chg.TabIndex = 3
        '
        'maineme_leisure_datalist
        '
        Me.maineme_leisure_datalist.AllowUserToResizeRows = False
        Me.maineme_leisure_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maineme_leisure_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainemeleisure_name_colum, Me.mainemeleisure_buyschetime_colum, Me.mainemeleisure_buybudget_colum, Me.mainemeleisure_constiming_colum, Me.mainemeleisure_consendage_colum, Me.mainemeleisure_allvalue_colum, Me.IdDataGridViewTextBoxColumn26, Me.mainemeleisure_family_no_colum, Me.mainemeleisure_fami_pat_no_colum, Me.LeisurenoDataGridViewTextBoxColumn1, Me.mainemeleisure_emergency_pat_no_colum})
        Me.maineme_leisure_datalist.DataSource = Me.EmeleisuretblBindingSource
        Me.maineme_leisure_datalist.Location = New System.Drawing.Point(6, 42)
        Me.maineme_leisure_datalist.Name = "maineme_leisure_datalist"
        Me.maineme_leisure_datalist.RowTemplate.Height = 21
        Me.maineme_leisure_datalist.Size = New System.Drawing.Size(957, 130)
        Me.maineme_leisure_datalist.TabIndex = 4
        '
        'mainemeleisure_name_colum
        '
        Me.mainemeleisure_name_colum.DataPropertyName = "leisure_name"
        Me.mainemeleisure_name_colum.HeaderText = "レジャー資金"
        Me.mainemeleisure_name_colum.Name = "mainemeleisure_name_colum"
        Me.mainemeleisure_name_colum.Width = 90
        '
        'mainemeleisure_buyschetime_colum
        '
        Me.mainemeleisure_buyschetime_colum.DataPropertyName = "buy_sche_time"
        Me.mainemeleisure_buyschetime_colum.HeaderText = "購入予定年次"
        Me.mainemeleisure_buyschetime_colum.Name = "mainemeleisure_buyschetime_colum"
        Me.mainemeleisure_buyschetime_colum.Width = 90
        '
        'mainemeleisure_buybudget_colum
        '
        Me.mainemeleisure_buybudget_colum.DataPropertyName = "buy_budget"
        Me.mainemeleisure_buybudget_colum.HeaderText = "予算額"
        Me.mainemeleisure_buybudget_colum.Name = "mainemeleisure_buybudget_colum"
        Me.mainemeleisure_buybudget_colum.Width = 60
        '
        'mainemeleisure_constiming_colum
        '
        Me.mainemeleisure_constiming_colum.DataPropertyName = "cons_timing"
        Me.mainemeleisure_constiming_colum.HeaderText = "購入時期"
        Me.mainemeleisure_constiming_colum.Name = "mainemeleisure_constiming_colum"
        Me.mainemeleisure_constiming_colum.Width = 66
        '
        'mainemeleisure_consendage_colum
        '
        Me.mainemeleisure_consendage_colum.DataPropertyName = "cons_endage"
        Me.mainemeleisure_consendage_colum.HeaderText = "継続終了年齢"
        Me.mainemeleisure_consendage_colum.Name = "mainemeleisure_consendage_colum"
        Me.mainemeleisure_consendage_colum.Width = 90
        '
        'mainemeleisure_allvalue_colum
        '
        Me.mainemeleisure_allvalue_colum.DataPropertyName = "buy_val"
        Me.mainemeleisure_allvalue_colum.HeaderText = "購入予算計"
        Me.mainemeleisure_allvalue_colum.Name = "mainemeleisure_allvalue_colum"
        Me.mainemeleisure_allvalue_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn26
        '
        Me.IdDataGridViewTextBoxColumn26.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn26.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn26.Name = "IdDataGridViewTextBoxColumn26"
        Me.IdDataGridViewTextBoxColumn26.Visible = False
        '
        'mainemeleisure_family_no_colum
        '
        Me.mainemeleisure_family_no_colum.DataPropertyName = "family_no"
        Me.mainemeleisure_family_no_colum.HeaderText = "family_no"
        Me.mainemeleisure_family_no_colum.Name = "mainemeleisure_family_no_colum"
        Me.mainemeleisure_family_no_colum.Visible = False
        '
        'mainemeleisure_fami_pat_no_colum
        '
        Me.mainemeleisure_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainemeleisure_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainemeleisure_fami_pat_no_colum.Name = "mainemeleisure_fami_pat_no_colum"
        Me.mainemeleisure_fami_pat_no_colum.Visible = False
        '
        'LeisurenoDataGridViewTextBoxColumn1
        '
        Me.LeisurenoDataGridViewTextBoxColumn1.DataPropertyName = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn1.HeaderText = "leisure_no"
        Me.LeisurenoDataGridViewTextBoxColumn1.Name = "LeisurenoDataGridViewTextBoxColumn1"
        Me.LeisurenoDataGridViewTextBoxColumn1.Visible = False
        '
        'mainemeleisure_emergency_pat_no_colum
        '
        Me.mainemeleisure_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainemeleisure_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainemeleisure_emergency_pat_no_colum.Name = "mainemeleisure_emergency_pat_no_colum"
        Me.mainemeleisure_emergency_pat_no_colum.Visible = False
        '
        'maineme_leisure_all_panel
        '
        Me.maineme_leisure_all_panel.Controls.Add(Me.maineme_leisure_all_label)
        Me.maineme_leisure_all_panel.Controls.Add(Me.maineme_leisure_all)
        Me.maineme_leisure_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.maineme_leisure_all_panel.Name = "maineme_leisure_all_panel"
        Me.maineme_leisure_all_panel.Size = New System.Drawing.Size(202, 29)
        Me.maineme_leisure_all_panel.TabIndex = 5
        '
        'maineme_leisure_all_label
        '
        Me.maineme_leisure_all_label.AutoSize = True
        Me.maineme_leisure_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maineme_leisure_all_label.Name = "maineme_leisure_all_label"
        Me.maineme_leisure_all_label.Size = New System.Drawing.Size(98, 12)
        Me.maineme_leisure_all_label.TabIndex = 0
        Me.maineme_leisure_all_label.Text = "レジャー資金合計"
        '
        'maineme_leisure_all
        '
        Me.maineme_leisure_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "leisure_all", True))
        Me.maineme_leisure_all.Location = New System.Drawing.Point(103, 3)
        Me.maineme_leisure_all.Name = "maineme_leisure_all"
        Me.maineme_leisure_all.ReadOnly = True
        Me.maineme_leisure_all.Size = New System.Drawing.Size(90, 19)
        Me.maineme_leisure_all.TabIndex = 1
        '
        'maineme_leisure_end_panel
        '
        Me.maineme_leisure_end_panel.Location = New System.Drawing.Point(3, 692)
        Me.maineme_leisure_end_panel.Name = "maineme_leisure_end_panel"
        Me.maineme_leisure_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.maineme_leisure_end_panel.TabIndex = 4
        '
        'maineme_second_life_panel
        '
        Me.maineme_second_life_panel.Controls.Add(Me.maineme_second_life_group)
        Me.maineme_second_life_panel.Location = New System.Drawing.Point(3, 698)
        Me.maineme_second_life_panel.Name = "maineme_second_life_panel"
        Me.maineme_second_life_panel.Size = New System.Drawing.Size(975, 225)
        Me.maineme_second_life_panel.TabIndex = 5
        '
        'maineme_second_life_group
        '
        Me.maineme_second_life_group.Controls.Add(Me.maineme_second_life_chk)
        Me.maineme_second_life_group.Controls.Add(Me.maineme_second_life_chg_label)
        Me.maineme_second_life_group.Controls.Add(Me.maineme_second_life_chg_combo)
        Me.maineme_second_life_group.Controls.Add(Me.maineme_second_life_chg)
        Me.maineme_second_life_group.Controls.Add(Me.maineme_second_life_datalist)
        Me.maineme_second_life_group.Controls.Add(Me.meineme_second_life_all_panel)
        Me.maineme_second_life_group.Location = New System.Drawing.Point(3, 3)
        Me.maineme_second_life_group.Name = "maineme_second_life_group"
        Me.maineme_second_life_group.Size = New System.Drawing.Size(969, 215)
        Me.maineme_second_life_group.TabIndex = 0
        Me.maineme_second_life_group.TabStop = False
        Me.maineme_second_life_group.Text = " セカンドライフ "
        '
        'maineme_second_life_chk
        '
        Me.maineme_second_life_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmergencypattblBindingSource, "second_life_chk", True))
        Me.maineme_second_life_chk.AutoSize = True
        Me.maineme_second_life_chk.Location = New System.Drawing.Point(6, 20)
        Me.maineme_second_life_chk.Name = "maineme_second_life_chk"
        Me.maineme_second_life_chk.Size = New System.Drawing.Size(65, 16)
        Me.maineme_second_life_chk.TabIndex = 0
        Me.maineme_second_life_chk.Text = "該当なし"
        Me.maineme_second_life_chk.UseVisualStyleBackColor = True
        '
        'maineme_second_life_chg_label
        '
        Me.maineme_second_life_chg_label.AutoSize = True
        Me.maineme_second_life_chg_label.Location = New System.Drawing.Point(77, 22)
        Me.maineme_second_life_chg_label.Name = "maineme_second_life_chg_label"
        Me.maineme_second_life_chg_label.Size = New System.Drawing.Size(26, 12)
        Me.maineme_second_life_chg_label.TabIndex = 1
        Me.maineme_second_life_chg_label.Text = "変更"
        '
        'maineme_second_life_chg_combo
        '
        Me.maineme_second_life_chg_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmergencypattblBindingSource, "second_life_exist", True))
        Me.maineme_second_life_chg_combo.DataSource = Me.Changemst2BindingSource
        Me.maineme_second_life_chg_combo.DisplayMember = "change_name"
        Me.maineme_second_life_chg_combo.FormattingEnabled = True
        Me.maineme_second_life_chg_combo.Location = New System.Drawing.Point(105, 18)
        Me.maineme_second_life_chg_combo.Name = "maineme_second_life_chg_combo"
        Me.maineme_second_life_chg_combo.Size = New System.Drawing.Size(100, 20)
        Me.maineme_second_life_chg_combo.TabIndex = 2
        Me.maineme_second_life_chg_combo.ValueMember = "change_name"
        '
        'maineme_second_life_chg
        '
        Me.maineme_second_life_chg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "second_life_val", True))
        Me.maineme_second_life_chg.Location = New System.Drawing.Point(211, 18)
        Me.maineme_second_life_chg.Name = "maineme_second_life_chg"
        Me.maineme_second_life_chg.Size = New System.Drawing.Size(90, 19)
        Me.maineme_second_life_chg.TabIndex = 3
        '
        'maineme_second_life_datalist
        '
        Me.maineme_second_life_datalist.AllowUserToResizeRows = False
        Me.maineme_second_life_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.maineme_second_life_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mainemesecondlife_yutoristartage_colum, Me.mainemesecondlife_addlivcost_colum, Me.IdDataGridViewTextBoxColumn25, Me.mainemesecondlife_family_no_colum, Me.mainemesecondlife_fami_pat_no_colum, Me.SecondlifenoDataGridViewTextBoxColumn1, Me.mainemesecondlife_emergency_pat_no_colum})
        Me.maineme_second_life_datalist.DataSource = Me.EmesecondlifetblBindingSource
        Me.maineme_second_life_datalist.Location = New System.Drawing.Point(6, 42)
        Me.maineme_second_life_datalist.Name = "maineme_second_life_datalist"
        Me.maineme_second_life_datalist.RowTemplate.Height = 21
        Me.maineme_second_life_datalist.Size = New System.Drawing.Size(957, 130)
        Me.maineme_second_life_datalist.TabIndex = 4
        '
        'mainemesecondlife_yutoristartage_colum
        '
        Me.mainemesecondlife_yutoristartage_colum.DataPropertyName = "yutori_start_age"
        Me.mainemesecondlife_yutoristartage_colum.HeaderText = "ゆとり開始年齢"
        Me.mainemesecondlife_yutoristartage_colum.Name = "mainemesecondlife_yutoristartage_colum"
        Me.mainemesecondlife_yutoristartage_colum.Width = 102
        '
        'mainemesecondlife_addlivcost_colum
        '
        Me.mainemesecondlife_addlivcost_colum.DataPropertyName = "add_liv_cost"
        Me.mainemesecondlife_addlivcost_colum.HeaderText = "追加生活費"
        Me.mainemesecondlife_addlivcost_colum.Name = "mainemesecondlife_addlivcost_colum"
        Me.mainemesecondlife_addlivcost_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn25
        '
        Me.IdDataGridViewTextBoxColumn25.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn25.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn25.Name = "IdDataGridViewTextBoxColumn25"
        Me.IdDataGridViewTextBoxColumn25.Visible = False
        '
        'mainemesecondlife_family_no_colum
        '
        Me.mainemesecondlife_family_no_colum.DataPropertyName = "family_no"
        Me.mainemesecondlife_family_no_colum.HeaderText = "family_no"
        Me.mainemesecondlife_family_no_colum.Name = "mainemesecondlife_family_no_colum"
        Me.mainemesecondlife_family_no_colum.Visible = False
        '
        'mainemesecondlife_fami_pat_no_colum
        '
        Me.mainemesecondlife_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.mainemesecondlife_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.mainemesecondlife_fami_pat_no_colum.Name = "mainemesecondlife_fami_pat_no_colum"
        Me.mainemesecondlife_fami_pat_no_colum.Visible = False
        '
        'SecondlifenoDataGridViewTextBoxColumn1
        '
        Me.SecondlifenoDataGridViewTextBoxColumn1.DataPropertyName = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn1.HeaderText = "second_life_no"
        Me.SecondlifenoDataGridViewTextBoxColumn1.Name = "SecondlifenoDataGridViewTextBoxColumn1"
        Me.SecondlifenoDataGridViewTextBoxColumn1.Visible = False
        '
        'mainemesecondlife_emergency_pat_no_colum
        '
        Me.mainemesecondlife_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.mainemesecondlife_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.mainemesecondlife_emergency_pat_no_colum.Name = "mainemesecondlife_emergency_pat_no_colum"
        Me.mainemesecondlife_emergency_pat_no_colum.Visible = False
        '
        'meineme_second_life_all_panel
        '
        Me.meineme_second_life_all_panel.Controls.Add(Me.maineme_second_life_all_label)
        Me.meineme_second_life_all_panel.Controls.Add(Me.maineme_second_life_all)
        Me.meineme_second_life_all_panel.Location = New System.Drawing.Point(6, 176)
        Me.meineme_second_life_all_panel.Name = "meineme_second_life_all_panel"
        Me.meineme_second_life_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.meineme_second_life_all_panel.TabIndex = 5
        '
        'maineme_second_life_all_label
        '
        Me.maineme_second_life_all_label.AutoSize = True
        Me.maineme_second_life_all_label.Location = New System.Drawing.Point(3, 7)
        Me.maineme_second_life_all_label.Name = "maineme_second_life_all_label"
        Me.maineme_second_life_all_label.Size = New System.Drawing.Size(110, 12)
        Me.maineme_second_life_all_label.TabIndex = 0
        Me.maineme_second_life_all_label.Text = "セカンドライフ合計"
        '
        'maineme_second_life_all
        '
        Me.maineme_second_life_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmergencypattblBindingSource, "second_life_all", True))
        Me.maineme_second_life_all.Location = New System.Drawing.Point(115, 3)
        Me.maineme_second_life_all.Name = "maineme_second_life_all"
        Me.maineme_second_life_all.ReadOnly = True
        Me.maineme_second_life_all.Size = New System.Drawing.Size(90, 19)
        Me.maineme_second_life_all.TabIndex = 1
        '
        'maineme_second_life_end_panel
        '
        Me.maineme_second_life_end_panel.Location = New System.Drawing.Point(3, 927)
        Me.maineme_second_life_end_panel.Name = "maineme_second_life_end_panel"
        Me.maineme_second_life_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.maineme_second_life_end_panel.TabIndex = 6
        '
        'maineme_arrd_found_group
        '
        Me.maineme_arrd_found_group.Controls.Add(Me.maineme_arrd_found_chk)
        Me.maineme_arrd_found_group.Controls.Add(Me.maineme_arrd_found_combo)
        Me.maineme_arrd_found_group.Controls.Add(Me.maineme_arrd_found)
        Me.maineme_arrd_found_group.Location = New System.Drawing.Point(3, 933)
        Me.maineme_arrd_found_group.Name = "maineme_arrd_found_group"
        Me.maineme_arrd_found_group.Size = New System.Drawing.Size(975, 48)
        Me.maineme_arrd_found_group.TabIndex = 7
        Me.maineme_arrd_found_group.TabStop = False
        Me.maineme_arrd_found_group.Text = " 死亡時整理資金 "
        '
        'maineme_arrd_found_chk
        '
        Me.maineme_arrd_found_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmergencypattblBindingSource, "arrd_found_chk", True))
        Me.maineme_arrd_found_chk.AutoSize = True
        Me.maineme_arrd_found_chk.Location = New System.Drawing.Point(6, 20)
        Me.maineme_arrd_found_chk.Name = "maineme_arrd_found_chk"
        Me.maineme_arrd_found_chk.Size = New System.Drawing.Size(65, 16)
        Me.maineme_arrd_found_chk.TabIndex = 0
        Me.maineme_arrd_found_chk.Text = "該当なし"
        Me.maineme_arrd_found_chk.UseVisualStyleBackColor = True
        '
        'maineme_arrd_found_combo
        '
        Me.maineme_arrd_found_combo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ArrdfoundtblBindingSource, "death_arr_fund_exist", True))
        Me.maineme_arrd_found_combo.DataSource = Me.PreparamstBindingSource
        Me.maineme_arrd_found_combo.DisplayMember = "prepara_name"
        Me.maineme_arrd_found_combo.FormattingEnabled = True
        Me.maineme_arrd_found_combo.Location = New System.Drawing.Point(77, 18)
        Me.maineme_arrd_found_combo.Name = "maineme_arrd_found_combo"
        Me.maineme_arrd_found_combo.Size = New System.Drawing.Size(100, 20)
        Me.maineme_arrd_found_combo.TabIndex = 1
        Me.maineme_arrd_found_combo.ValueMember = "prepara_name"
        '
        'maineme_arrd_found
        '
        Me.maineme_arrd_found.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArrdfoundtblBindingSource, "death_arr_fund_val", True))
        Me.maineme_arrd_found.Location = New System.Drawing.Point(183, 18)
        Me.maineme_arrd_found.Name = "maineme_arrd_found"
        Me.maineme_arrd_found.Size = New System.Drawing.Size(90, 19)
        Me.maineme_arrd_found.TabIndex = 2
        '
        'maineme_child_lifeeve_tab
        '
        Me.maineme_child_lifeeve_tab.Controls.Add(Me.maineme_child_mar_panel)
        Me.maineme_child_lifeeve_tab.Controls.Add(Me.maineme_child_edu_panel)
        Me.maineme_child_lifeeve_tab.AutoScroll = True
        Me.maineme_child_lifeeve_tab.Location = New System.Drawing.Point(4, 22)
        Me.maineme_child_lifeeve_tab.Name = "maineme_child_lifeeve_tab"
        Me.maineme_child_lifeeve_tab.Size = New System.Drawing.Size(1000, 474)
        Me.maineme_child_lifeeve_tab.TabIndex = 7
        Me.maineme_child_lifeeve_tab.Text = "本万が一　お子様"
        Me.maineme_child_lifeeve_tab.UseVisualStyleBackColor = True
        '
        'maineme_child_edu_panel
        '
        Me.maineme_child_edu_panel.AutoSize = True
        Me.maineme_child_edu_panel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.maineme_child_edu_panel.Controls.Add(Me.maineme_child_edu_group)
        Me.maineme_child_edu_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_child_edu_panel.Location = New System.Drawing.Point(3, 3)
        Me.maineme_child_edu_panel.Name = "maineme_child_edu_panel"
        Me.maineme_child_edu_panel.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.maineme_child_edu_panel.Size = New System.Drawing.Size(975, 1111)
        Me.maineme_child_edu_panel.TabIndex = 0
        '
        'maineme_child_edu_group
        '
        Me.maineme_child_edu_group.AutoSize = True
        Me.maineme_child_edu_group.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_child_edu_chk)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_child_edu_kind_att_label)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_child_edu_all_panel)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu8)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu7)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu6)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu5)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu4)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu3)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu2)
        Me.maineme_child_edu_group.Controls.Add(Me.maineme_chi_edu1)
        Me.maineme_child_edu_group.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_child_edu_group.Location = New System.Drawing.Point(3, 3)
        Me.maineme_child_edu_group.Name = "maineme_child_edu_group"
        Me.maineme_child_edu_group.Padding = New System.Windows.Forms.Padding(6, 25, 6, 6)
        Me.maineme_child_edu_group.Size = New System.Drawing.Size(969, 1101)
        Me.maineme_child_edu_group.TabIndex = 0
        Me.maineme_child_edu_group.TabStop = False
        Me.maineme_child_edu_group.Text = " お子様の教育 "
        '
        'maineme_child_edu_chk
        '
        Me.maineme_child_edu_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmergencypattblBindingSource, "child_edu_chk", True))
        Me.maineme_child_edu_chk.AutoSize = True
        Me.maineme_child_edu_chk.Location = New System.Drawing.Point(6, 20)
        Me.maineme_child_edu_chk.Name = "maineme_child_edu_chk"
        Me.maineme_child_edu_chk.Size = New System.Drawing.Size(65, 16)
        Me.maineme_child_edu_chk.TabIndex = 0
        Me.maineme_child_edu_chk.Text = "該当なし"
        Me.maineme_child_edu_chk.UseVisualStyleBackColor = True
        '
        'maineme_child_edu_kind_att_label
        '
        Me.maineme_child_edu_kind_att_label.AutoSize = True
        Me.maineme_child_edu_kind_att_label.Location = New System.Drawing.Point(77, 22)
        Me.maineme_child_edu_kind_att_label.Name = "maineme_child_edu_kind_att_label"
        Me.maineme_child_edu_kind_att_label.Size = New System.Drawing.Size(290, 12)
        Me.maineme_child_edu_kind_att_label.TabIndex = 1
        Me.maineme_child_edu_kind_att_label.Text = "※幼稚園から大学までの教育費を入力してください。"
        '
        'maineme_chi_edu1
        '
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_grade_label1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_year_label1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_year_text1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_status_label1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_status_combo1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_fs_age_label1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_age_label1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_fsno_label1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_fsno_text1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_school_val_panel1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_school_type_panel1)
        Me.maineme_chi_edu1.Controls.Add(Me.maineme_chi_edu_all_val_panel1)
        Me.maineme_chi_edu1.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu1.Location = New System.Drawing.Point(6, 38)
        Me.maineme_chi_edu1.Name = "maineme_chi_edu1"
        Me.maineme_chi_edu1.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu1.TabIndex = 2
        '
        'maineme_chi_edu_grade_label1
        '
        Me.maineme_chi_edu_grade_label1.AutoSize = True
        Me.maineme_chi_edu_grade_label1.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label1.Name = "maineme_chi_edu_grade_label1"
        Me.maineme_chi_edu_grade_label1.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label1.TabIndex = 0
        Me.maineme_chi_edu_grade_label1.Text = "年生"
        '
        'maineme_chi_edu_year_label1
        '
        Me.maineme_chi_edu_year_label1.AutoSize = True
        Me.maineme_chi_edu_year_label1.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label1.Name = "maineme_chi_edu_year_label1"
        Me.maineme_chi_edu_year_label1.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label1.TabIndex = 1
        Me.maineme_chi_edu_year_label1.Text = "学年"
        '
        'maineme_chi_edu_year_text1
        '
        Me.maineme_chi_edu_year_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text1.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text1.Name = "maineme_chi_edu_year_text1"
        Me.maineme_chi_edu_year_text1.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text1.TabIndex = 2
        '
        'maineme_chi_edu_status_label1
        '
        Me.maineme_chi_edu_status_label1.AutoSize = True
        Me.maineme_chi_edu_status_label1.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label1.Name = "maineme_chi_edu_status_label1"
        Me.maineme_chi_edu_status_label1.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label1.TabIndex = 3
        Me.maineme_chi_edu_status_label1.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo1
        '
        Me.maineme_chi_edu_status_combo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo1.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo1.Name = "maineme_chi_edu_status_combo1"
        Me.maineme_chi_edu_status_combo1.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo1.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label1
        '
        Me.maineme_chi_edu_fs_age_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label1.AutoSize = True
        Me.maineme_chi_edu_fs_age_label1.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label1.Name = "maineme_chi_edu_fs_age_label1"
        Me.maineme_chi_edu_fs_age_label1.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label1.TabIndex = 5
        '
        'maineme_chi_edu_age_label1
        '
        Me.maineme_chi_edu_age_label1.AutoSize = True
        Me.maineme_chi_edu_age_label1.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label1.Name = "maineme_chi_edu_age_label1"
        Me.maineme_chi_edu_age_label1.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label1.TabIndex = 6
        Me.maineme_chi_edu_age_label1.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label1
        '
        Me.maineme_chi_edu_fsno_label1.AutoSize = True
        Me.maineme_chi_edu_fsno_label1.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label1.Name = "maineme_chi_edu_fsno_label1"
        Me.maineme_chi_edu_fsno_label1.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label1.TabIndex = 7
        Me.maineme_chi_edu_fsno_label1.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text1
        '
        Me.maineme_chi_edu_fsno_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text1.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text1.Name = "maineme_chi_edu_fsno_text1"
        Me.maineme_chi_edu_fsno_text1.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text1.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel1
        '
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_mid_school_val1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_ele_school_val1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_high_school_val1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_college_school_val1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_kind_school_val1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_colleges_val_label1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_college_val_det_btn1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_college_val_label1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_high_val_det_btn1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_high_val_label1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_mid_val_label1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_ele_val_label1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_kind_val_label1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_school_val_label1)
        Me.maineme_chi_edu_school_val_panel1.Controls.Add(Me.maineme_chi_edu_school_test_val_btn1)
        Me.maineme_chi_edu_school_val_panel1.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel1.Name = "maineme_chi_edu_school_val_panel1"
        Me.maineme_chi_edu_school_val_panel1.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel1.TabIndex = 9
        '
        'maineme_chi_edu_mid_school_val1
        '
        Me.maineme_chi_edu_mid_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val1.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val1.Name = "maineme_chi_edu_mid_school_val1"
        Me.maineme_chi_edu_mid_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val1.TabIndex = 0
        '
        'maineme_chi_edu_ele_school_val1
        '
        Me.maineme_chi_edu_ele_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val1.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val1.Name = "maineme_chi_edu_ele_school_val1"
        Me.maineme_chi_edu_ele_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val1.TabIndex = 1
        '
        'maineme_chi_edu_high_school_val1
        '
        Me.maineme_chi_edu_high_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val1.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val1.Name = "maineme_chi_edu_high_school_val1"
        Me.maineme_chi_edu_high_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val1.TabIndex = 2
        '
        'maineme_chi_edu_college_school_val1
        '
        Me.maineme_chi_edu_college_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val1.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val1.Name = "maineme_chi_edu_college_school_val1"
        Me.maineme_chi_edu_college_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val1.TabIndex = 3
        '
        'maineme_chi_edu_kind_school_val1
        '
        Me.maineme_chi_edu_kind_school_val1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val1.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val1.Name = "maineme_chi_edu_kind_school_val1"
        Me.maineme_chi_edu_kind_school_val1.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val1.TabIndex = 4
        '
        'maineme_chi_edu_colleges_val_label1
        '
        Me.maineme_chi_edu_colleges_val_label1.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label1.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label1.Name = "maineme_chi_edu_colleges_val_label1"
        Me.maineme_chi_edu_colleges_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label1.TabIndex = 5
        Me.maineme_chi_edu_colleges_val_label1.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn1
        '
        Me.maineme_chi_edu_college_val_det_btn1.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn1.Name = "maineme_chi_edu_college_val_det_btn1"
        Me.maineme_chi_edu_college_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn1.TabIndex = 6
        Me.maineme_chi_edu_college_val_det_btn1.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label1
        '
        Me.maineme_chi_edu_college_val_label1.AutoSize = True
        Me.maineme_chi_edu_college_val_label1.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label1.Name = "maineme_chi_edu_college_val_label1"
        Me.maineme_chi_edu_college_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label1.TabIndex = 7
        Me.maineme_chi_edu_college_val_label1.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn1
        '
        Me.maineme_chi_edu_high_val_det_btn1.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn1.Name = "maineme_chi_edu_high_val_det_btn1"
        Me.maineme_chi_edu_high_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn1.TabIndex = 8
        Me.maineme_chi_edu_high_val_det_btn1.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label1
        '
        Me.maineme_chi_edu_high_val_label1.AutoSize = True
        Me.maineme_chi_edu_high_val_label1.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label1.Name = "maineme_chi_edu_high_val_label1"
        Me.maineme_chi_edu_high_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label1.TabIndex = 9
        Me.maineme_chi_edu_high_val_label1.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn1
        '
        Me.maineme_chi_edu_mid_val_det_btn1.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn1.Name = "maineme_chi_edu_mid_val_det_btn1"
        Me.maineme_chi_edu_mid_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn1.TabIndex = 10
        Me.maineme_chi_edu_mid_val_det_btn1.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label1
        '
        Me.maineme_chi_edu_mid_val_label1.AutoSize = True
        Me.maineme_chi_edu_mid_val_label1.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label1.Name = "maineme_chi_edu_mid_val_label1"
        Me.maineme_chi_edu_mid_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label1.TabIndex = 11
        Me.maineme_chi_edu_mid_val_label1.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn1
        '
        Me.maineme_chi_edu_ele_val_det_btn1.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn1.Name = "maineme_chi_edu_ele_val_det_btn1"
        Me.maineme_chi_edu_ele_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn1.TabIndex = 12
        Me.maineme_chi_edu_ele_val_det_btn1.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label1
        '
        Me.maineme_chi_edu_ele_val_label1.AutoSize = True
        Me.maineme_chi_edu_ele_val_label1.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label1.Name = "maineme_chi_edu_ele_val_label1"
        Me.maineme_chi_edu_ele_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label1.TabIndex = 13
        Me.maineme_chi_edu_ele_val_label1.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn1
        '
        Me.maineme_chi_edu_kind_val_det_btn1.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn1.Name = "maineme_chi_edu_kind_val_det_btn1"
        Me.maineme_chi_edu_kind_val_det_btn1.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn1.TabIndex = 14
        Me.maineme_chi_edu_kind_val_det_btn1.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn1.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label1
        '
        Me.maineme_chi_edu_kind_val_label1.AutoSize = True
        Me.maineme_chi_edu_kind_val_label1.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label1.Name = "maineme_chi_edu_kind_val_label1"
        Me.maineme_chi_edu_kind_val_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label1.TabIndex = 15
        Me.maineme_chi_edu_kind_val_label1.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label1
        '
        Me.maineme_chi_edu_school_val_label1.AutoSize = True
        Me.maineme_chi_edu_school_val_label1.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label1.Name = "maineme_chi_edu_school_val_label1"
        Me.maineme_chi_edu_school_val_label1.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label1.TabIndex = 16
        Me.maineme_chi_edu_school_val_label1.Text = "教育費"
        '
        'maineme_chi_edu_school_test_val_btn1
        '
        Me.maineme_chi_edu_school_test_val_btn1.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn1.Name = "maineme_chi_edu_school_test_val_btn1"
        Me.maineme_chi_edu_school_test_val_btn1.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn1.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn1.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn1.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel1
        '
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_area_mno1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_area_label1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_study_mno1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_colleges_label1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_college_mno1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_high_school_mno1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_mid_school_mno1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_ele_school_mno1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_kind_school_mno1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_school_type_label1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_college_label1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_high_school_label1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_mid_school_label1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_ele_school_label1)
        Me.maineme_chi_edu_school_type_panel1.Controls.Add(Me.maineme_chi_edu_kind_school_label1)
        Me.maineme_chi_edu_school_type_panel1.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel1.Name = "maineme_chi_edu_school_type_panel1"
        Me.maineme_chi_edu_school_type_panel1.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel1.TabIndex = 10
        '
        'maineme_chi_edu_area_mno1
        '
        Me.maineme_chi_edu_area_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_1BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno1.DataSource = Me.Areamst1BindingSource1
        Me.maineme_chi_edu_area_mno1.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno1.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno1.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno1.Name = "maineme_chi_edu_area_mno1"
        Me.maineme_chi_edu_area_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno1.TabIndex = 0
        Me.maineme_chi_edu_area_mno1.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label1
        '
        Me.maineme_chi_edu_area_label1.AutoSize = True
        Me.maineme_chi_edu_area_label1.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label1.Name = "maineme_chi_edu_area_label1"
        Me.maineme_chi_edu_area_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label1.TabIndex = 1
        Me.maineme_chi_edu_area_label1.Text = "住まい"
        '
        'maineme_chi_edu_study_mno1
        '
        Me.maineme_chi_edu_study_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_1BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno1.DataSource = Me.Studymst1BindingSource1
        Me.maineme_chi_edu_study_mno1.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno1.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno1.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno1.Name = "maineme_chi_edu_study_mno1"
        Me.maineme_chi_edu_study_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno1.TabIndex = 2
        Me.maineme_chi_edu_study_mno1.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label1
        '
        Me.maineme_chi_edu_colleges_label1.AutoSize = True
        Me.maineme_chi_edu_colleges_label1.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label1.Name = "maineme_chi_edu_colleges_label1"
        Me.maineme_chi_edu_colleges_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label1.TabIndex = 3
        Me.maineme_chi_edu_colleges_label1.Text = "学部"
        '
        'maineme_chi_edu_college_mno1
        '
        Me.maineme_chi_edu_college_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_1BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno1.DataSource = Me.Collengemst1BindingSource1
        Me.maineme_chi_edu_college_mno1.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno1.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno1.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno1.Name = "maineme_chi_edu_college_mno1"
        Me.maineme_chi_edu_college_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno1.TabIndex = 4
        Me.maineme_chi_edu_college_mno1.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno1
        '
        Me.maineme_chi_edu_high_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_1BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno1.DataSource = Me.SchoolmstmeBindingSource
        Me.maineme_chi_edu_high_school_mno1.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno1.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno1.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno1.Name = "maineme_chi_edu_high_school_mno1"
        Me.maineme_chi_edu_high_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno1.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno1.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno1
        '
        Me.maineme_chi_edu_mid_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_1BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno1.DataSource = Me.Schoolmstme1BindingSource1
        Me.maineme_chi_edu_mid_school_mno1.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno1.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno1.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno1.Name = "maineme_chi_edu_mid_school_mno1"
        Me.maineme_chi_edu_mid_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno1.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno1.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno1
        '
        Me.maineme_chi_edu_ele_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_1BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno1.DataSource = Me.Schoolmstme2BindingSource1
        Me.maineme_chi_edu_ele_school_mno1.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno1.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno1.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno1.Name = "maineme_chi_edu_ele_school_mno1"
        Me.maineme_chi_edu_ele_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno1.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno1.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno1
        '
        Me.maineme_chi_edu_kind_school_mno1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_1BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno1.DataSource = Me.Schoolmstme3BindingSource1
        Me.maineme_chi_edu_kind_school_mno1.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno1.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno1.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno1.Name = "maineme_chi_edu_kind_school_mno1"
        Me.maineme_chi_edu_kind_school_mno1.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno1.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno1.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label1
        '
        Me.maineme_chi_edu_school_type_label1.AutoSize = True
        Me.maineme_chi_edu_school_type_label1.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label1.Name = "maineme_chi_edu_school_type_label1"
        Me.maineme_chi_edu_school_type_label1.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label1.TabIndex = 9
        Me.maineme_chi_edu_school_type_label1.Text = "学校種別"
        '
        'maineme_chi_edu_college_label1
        '
        Me.maineme_chi_edu_college_label1.AutoSize = True
        Me.maineme_chi_edu_college_label1.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label1.Name = "maineme_chi_edu_college_label1"
        Me.maineme_chi_edu_college_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label1.TabIndex = 10
        Me.maineme_chi_edu_college_label1.Text = "大学"
        '
        'maineme_chi_edu_high_school_label1
        '
        Me.maineme_chi_edu_high_school_label1.AutoSize = True
        Me.maineme_chi_edu_high_school_label1.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label1.Name = "maineme_chi_edu_high_school_label1"
        Me.maineme_chi_edu_high_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label1.TabIndex = 11
        Me.maineme_chi_edu_high_school_label1.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label1
        '
        Me.maineme_chi_edu_mid_school_label1.AutoSize = True
        Me.maineme_chi_edu_mid_school_label1.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label1.Name = "maineme_chi_edu_mid_school_label1"
        Me.maineme_chi_edu_mid_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label1.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label1.Text = "中学校"
        '
        'maineme_chi_edu_ele_school_label1
        '
        Me.maineme_chi_edu_ele_school_label1.AutoSize = True
        Me.maineme_chi_edu_ele_school_label1.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_school_label1.Name = "maineme_chi_edu_ele_school_label1"
        Me.maineme_chi_edu_ele_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_school_label1.TabIndex = 13
        Me.maineme_chi_edu_ele_school_label1.Text = "小学校"
        '
        'maineme_chi_edu_kind_school_label1
        '
        Me.maineme_chi_edu_kind_school_label1.AutoSize = True
        Me.maineme_chi_edu_kind_school_label1.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_school_label1.Name = "maineme_chi_edu_kind_school_label1"
        Me.maineme_chi_edu_kind_school_label1.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_school_label1.TabIndex = 14
        Me.maineme_chi_edu_kind_school_label1.Text = "幼稚園"
        '
        'maineme_chi_edu_all_val_panel1
        '
        Me.maineme_chi_edu_all_val_panel1.Controls.Add(Me.maineme_chi_edu_all_val_label1)
        Me.maineme_chi_edu_all_val_panel1.Controls.Add(Me.maineme_chi_edu_all_upval_label1)
        Me.maineme_chi_edu_all_val_panel1.Controls.Add(Me.maineme_chi_edu_all_vals_label1)
        Me.maineme_chi_edu_all_val_panel1.Location = New System.Drawing.Point(851, 74)
        Me.maineme_chi_edu_all_val_panel1.Name = "maineme_chi_edu_all_val_panel1"
        Me.maineme_chi_edu_all_val_panel1.Size = New System.Drawing.Size(97, 46)
        Me.maineme_chi_edu_all_val_panel1.TabIndex = 11
        '
        'maineme_chi_edu_all_val_label1
        '
        Me.maineme_chi_edu_all_val_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "all_val", True))
        Me.maineme_chi_edu_all_val_label1.Location = New System.Drawing.Point(3, 17)
        Me.maineme_chi_edu_all_val_label1.Name = "maineme_chi_edu_all_val_label1"
        Me.maineme_chi_edu_all_val_label1.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_val_label1.TabIndex = 0
        '
        'maineme_chi_edu_all_upval_label1
        '
        Me.maineme_chi_edu_all_upval_label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_1BindingSource, "upall_val", True))
        Me.maineme_chi_edu_all_upval_label1.Location = New System.Drawing.Point(3, 30)
        Me.maineme_chi_edu_all_upval_label1.Name = "maineme_chi_edu_all_upval_label1"
        Me.maineme_chi_edu_all_upval_label1.Size = New System.Drawing.Size(80, 12)
        Me.maineme_chi_edu_all_upval_label1.TabIndex = 1
        '
        'maineme_chi_edu_all_vals_label1
        '
        Me.maineme_chi_edu_all_vals_label1.AutoSize = True
        Me.maineme_chi_edu_all_vals_label1.Location = New System.Drawing.Point(3, 3)
        Me.maineme_chi_edu_all_vals_label1.Name = "maineme_chi_edu_all_vals_label1"
        Me.maineme_chi_edu_all_vals_label1.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_all_vals_label1.TabIndex = 2
        Me.maineme_chi_edu_all_vals_label1.Text = "合計金額"
        '
        'maineme_chi_edu2
        '
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_grade_label2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_year_label2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_year_text2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_status_label2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_status_combo2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_fs_age_label2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_age_label2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_fsno_label2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_fsno_text2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_school_val_panel2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_school_type_panel2)
        Me.maineme_chi_edu2.Controls.Add(Me.maineme_chi_edu_all_val_panel2)
        Me.maineme_chi_edu2.Dock = System.Windows.Forms.DockStyle.Top
        Me.maineme_chi_edu2.Location = New System.Drawing.Point(6, 166)
        Me.maineme_chi_edu2.Name = "maineme_chi_edu2"
        Me.maineme_chi_edu2.Size = New System.Drawing.Size(957, 124)
        Me.maineme_chi_edu2.TabIndex = 3
        '
        'maineme_chi_edu_grade_label2
        '
        Me.maineme_chi_edu_grade_label2.AutoSize = True
        Me.maineme_chi_edu_grade_label2.Location = New System.Drawing.Point(413, 8)
        Me.maineme_chi_edu_grade_label2.Name = "maineme_chi_edu_grade_label2"
        Me.maineme_chi_edu_grade_label2.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_grade_label2.TabIndex = 0
        Me.maineme_chi_edu_grade_label2.Text = "年生"
        '
        'maineme_chi_edu_year_label2
        '
        Me.maineme_chi_edu_year_label2.AutoSize = True
        Me.maineme_chi_edu_year_label2.Location = New System.Drawing.Point(351, 8)
        Me.maineme_chi_edu_year_label2.Name = "maineme_chi_edu_year_label2"
        Me.maineme_chi_edu_year_label2.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_year_label2.TabIndex = 1
        Me.maineme_chi_edu_year_label2.Text = "学年"
        '
        'maineme_chi_edu_year_text2
        '
        Me.maineme_chi_edu_year_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "sch_status_grade", True))
        Me.maineme_chi_edu_year_text2.Location = New System.Drawing.Point(387, 8)
        Me.maineme_chi_edu_year_text2.Name = "maineme_chi_edu_year_text2"
        Me.maineme_chi_edu_year_text2.Size = New System.Drawing.Size(20, 12)
        Me.maineme_chi_edu_year_text2.TabIndex = 2
        '
        'maineme_chi_edu_status_label2
        '
        Me.maineme_chi_edu_status_label2.AutoSize = True
        Me.maineme_chi_edu_status_label2.Location = New System.Drawing.Point(229, 8)
        Me.maineme_chi_edu_status_label2.Name = "maineme_chi_edu_status_label2"
        Me.maineme_chi_edu_status_label2.Size = New System.Drawing.Size(50, 12)
        Me.maineme_chi_edu_status_label2.TabIndex = 3
        Me.maineme_chi_edu_status_label2.Text = "就学状況"
        '
        'maineme_chi_edu_status_combo2
        '
        Me.maineme_chi_edu_status_combo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "sch_status_mno", True))
        Me.maineme_chi_edu_status_combo2.Location = New System.Drawing.Point(285, 8)
        Me.maineme_chi_edu_status_combo2.Name = "maineme_chi_edu_status_combo2"
        Me.maineme_chi_edu_status_combo2.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_status_combo2.TabIndex = 4
        '
        'maineme_chi_edu_fs_age_label2
        '
        Me.maineme_chi_edu_fs_age_label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "age", True))
        Me.maineme_chi_edu_fs_age_label2.AutoSize = True
        Me.maineme_chi_edu_fs_age_label2.Location = New System.Drawing.Point(183, 8)
        Me.maineme_chi_edu_fs_age_label2.Name = "maineme_chi_edu_fs_age_label2"
        Me.maineme_chi_edu_fs_age_label2.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fs_age_label2.TabIndex = 5
        '
        'maineme_chi_edu_age_label2
        '
        Me.maineme_chi_edu_age_label2.AutoSize = True
        Me.maineme_chi_edu_age_label2.Location = New System.Drawing.Point(147, 8)
        Me.maineme_chi_edu_age_label2.Name = "maineme_chi_edu_age_label2"
        Me.maineme_chi_edu_age_label2.Size = New System.Drawing.Size(30, 12)
        Me.maineme_chi_edu_age_label2.TabIndex = 6
        Me.maineme_chi_edu_age_label2.Text = "年齢"
        '
        'maineme_chi_edu_fsno_label2
        '
        Me.maineme_chi_edu_fsno_label2.AutoSize = True
        Me.maineme_chi_edu_fsno_label2.Location = New System.Drawing.Point(5, 8)
        Me.maineme_chi_edu_fsno_label2.Name = "maineme_chi_edu_fsno_label2"
        Me.maineme_chi_edu_fsno_label2.Size = New System.Drawing.Size(40, 12)
        Me.maineme_chi_edu_fsno_label2.TabIndex = 7
        Me.maineme_chi_edu_fsno_label2.Text = "お子様"
        '
        'maineme_chi_edu_fsno_text2
        '
        Me.maineme_chi_edu_fsno_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "child_edu_fs_no", True))
        Me.maineme_chi_edu_fsno_text2.Location = New System.Drawing.Point(51, 8)
        Me.maineme_chi_edu_fsno_text2.Name = "maineme_chi_edu_fsno_text2"
        Me.maineme_chi_edu_fsno_text2.Size = New System.Drawing.Size(90, 12)
        Me.maineme_chi_edu_fsno_text2.TabIndex = 8
        '
        'maineme_chi_edu_school_val_panel2
        '
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_ele_school_val2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_kind_school_val2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_colleges_val_label2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_college_val_det_btn2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_college_val_label2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_high_val_det_btn2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_high_val_label2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_mid_val_det_btn2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_mid_val_label2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_ele_val_det_btn2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_ele_val_label2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_kind_val_det_btn2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_kind_val_label2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_school_val_label2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_mid_school_val2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_high_school_val2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_college_school_val2)
        Me.maineme_chi_edu_school_val_panel2.Controls.Add(Me.maineme_chi_edu_school_test_val_btn2)
        Me.maineme_chi_edu_school_val_panel2.Location = New System.Drawing.Point(3, 74)
        Me.maineme_chi_edu_school_val_panel2.Name = "maineme_chi_edu_school_val_panel2"
        Me.maineme_chi_edu_school_val_panel2.Size = New System.Drawing.Size(845, 46)
        Me.maineme_chi_edu_school_val_panel2.TabIndex = 9
        '
        'maineme_chi_edu_ele_school_val2
        '
        Me.maineme_chi_edu_ele_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "ele_school_val", True))
        Me.maineme_chi_edu_ele_school_val2.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_val2.Name = "maineme_chi_edu_ele_school_val2"
        Me.maineme_chi_edu_ele_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_ele_school_val2.TabIndex = 0
        '
        'maineme_chi_edu_kind_school_val2
        '
        Me.maineme_chi_edu_kind_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "kind_school_val", True))
        Me.maineme_chi_edu_kind_school_val2.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_val2.Name = "maineme_chi_edu_kind_school_val2"
        Me.maineme_chi_edu_kind_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_kind_school_val2.TabIndex = 1
        '
        'maineme_chi_edu_colleges_val_label2
        '
        Me.maineme_chi_edu_colleges_val_label2.AutoSize = True
        Me.maineme_chi_edu_colleges_val_label2.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_val_label2.Name = "maineme_chi_edu_colleges_val_label2"
        Me.maineme_chi_edu_colleges_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_val_label2.TabIndex = 2
        Me.maineme_chi_edu_colleges_val_label2.Text = "大学等"
        '
        'maineme_chi_edu_college_val_det_btn2
        '
        Me.maineme_chi_edu_college_val_det_btn2.Location = New System.Drawing.Point(570, 18)
        Me.maineme_chi_edu_college_val_det_btn2.Name = "maineme_chi_edu_college_val_det_btn2"
        Me.maineme_chi_edu_college_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_college_val_det_btn2.TabIndex = 3
        Me.maineme_chi_edu_college_val_det_btn2.Text = "詳細"
        Me.maineme_chi_edu_college_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_college_val_label2
        '
        Me.maineme_chi_edu_college_val_label2.AutoSize = True
        Me.maineme_chi_edu_college_val_label2.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_val_label2.Name = "maineme_chi_edu_college_val_label2"
        Me.maineme_chi_edu_college_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_val_label2.TabIndex = 4
        Me.maineme_chi_edu_college_val_label2.Text = "大学"
        '
        'maineme_chi_edu_high_val_det_btn2
        '
        Me.maineme_chi_edu_high_val_det_btn2.Location = New System.Drawing.Point(460, 18)
        Me.maineme_chi_edu_high_val_det_btn2.Name = "maineme_chi_edu_high_val_det_btn2"
        Me.maineme_chi_edu_high_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_high_val_det_btn2.TabIndex = 5
        Me.maineme_chi_edu_high_val_det_btn2.Text = "詳細"
        Me.maineme_chi_edu_high_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_high_val_label2
        '
        Me.maineme_chi_edu_high_val_label2.AutoSize = True
        Me.maineme_chi_edu_high_val_label2.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_val_label2.Name = "maineme_chi_edu_high_val_label2"
        Me.maineme_chi_edu_high_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_val_label2.TabIndex = 6
        Me.maineme_chi_edu_high_val_label2.Text = "高校"
        '
        'maineme_chi_edu_mid_val_det_btn2
        '
        Me.maineme_chi_edu_mid_val_det_btn2.Location = New System.Drawing.Point(350, 18)
        Me.maineme_chi_edu_mid_val_det_btn2.Name = "maineme_chi_edu_mid_val_det_btn2"
        Me.maineme_chi_edu_mid_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_mid_val_det_btn2.TabIndex = 7
        Me.maineme_chi_edu_mid_val_det_btn2.Text = "詳細"
        Me.maineme_chi_edu_mid_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_mid_val_label2
        '
        Me.maineme_chi_edu_mid_val_label2.AutoSize = True
        Me.maineme_chi_edu_mid_val_label2.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_val_label2.Name = "maineme_chi_edu_mid_val_label2"
        Me.maineme_chi_edu_mid_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_val_label2.TabIndex = 8
        Me.maineme_chi_edu_mid_val_label2.Text = "中学校"
        '
        'maineme_chi_edu_ele_val_det_btn2
        '
        Me.maineme_chi_edu_ele_val_det_btn2.Location = New System.Drawing.Point(240, 18)
        Me.maineme_chi_edu_ele_val_det_btn2.Name = "maineme_chi_edu_ele_val_det_btn2"
        Me.maineme_chi_edu_ele_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_ele_val_det_btn2.TabIndex = 9
        Me.maineme_chi_edu_ele_val_det_btn2.Text = "詳細"
        Me.maineme_chi_edu_ele_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_ele_val_label2
        '
        Me.maineme_chi_edu_ele_val_label2.AutoSize = True
        Me.maineme_chi_edu_ele_val_label2.Location = New System.Drawing.Point(180, 3)
        Me.maineme_chi_edu_ele_val_label2.Name = "maineme_chi_edu_ele_val_label2"
        Me.maineme_chi_edu_ele_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_ele_val_label2.TabIndex = 10
        Me.maineme_chi_edu_ele_val_label2.Text = "小学校"
        '
        'maineme_chi_edu_kind_val_det_btn2
        '
        Me.maineme_chi_edu_kind_val_det_btn2.Location = New System.Drawing.Point(130, 18)
        Me.maineme_chi_edu_kind_val_det_btn2.Name = "maineme_chi_edu_kind_val_det_btn2"
        Me.maineme_chi_edu_kind_val_det_btn2.Size = New System.Drawing.Size(40, 21)
        Me.maineme_chi_edu_kind_val_det_btn2.TabIndex = 11
        Me.maineme_chi_edu_kind_val_det_btn2.Text = "詳細"
        Me.maineme_chi_edu_kind_val_det_btn2.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_kind_val_label2
        '
        Me.maineme_chi_edu_kind_val_label2.AutoSize = True
        Me.maineme_chi_edu_kind_val_label2.Location = New System.Drawing.Point(70, 3)
        Me.maineme_chi_edu_kind_val_label2.Name = "maineme_chi_edu_kind_val_label2"
        Me.maineme_chi_edu_kind_val_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_kind_val_label2.TabIndex = 12
        Me.maineme_chi_edu_kind_val_label2.Text = "幼稚園"
        '
        'maineme_chi_edu_school_val_label2
        '
        Me.maineme_chi_edu_school_val_label2.AutoSize = True
        Me.maineme_chi_edu_school_val_label2.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_val_label2.Name = "maineme_chi_edu_school_val_label2"
        Me.maineme_chi_edu_school_val_label2.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_val_label2.TabIndex = 13
        Me.maineme_chi_edu_school_val_label2.Text = "教育費"
        '
        'maineme_chi_edu_mid_school_val2
        '
        Me.maineme_chi_edu_mid_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "mid_school_val", True))
        Me.maineme_chi_edu_mid_school_val2.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_val2.Name = "maineme_chi_edu_mid_school_val2"
        Me.maineme_chi_edu_mid_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_mid_school_val2.TabIndex = 14
        '
        'maineme_chi_edu_high_school_val2
        '
        Me.maineme_chi_edu_high_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "high_school_val", True))
        Me.maineme_chi_edu_high_school_val2.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_val2.Name = "maineme_chi_edu_high_school_val2"
        Me.maineme_chi_edu_high_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_high_school_val2.TabIndex = 15
        '
        'maineme_chi_edu_college_school_val2
        '
        Me.maineme_chi_edu_college_school_val2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Eme_chi_edu_tbl1_2BindingSource, "univ_school_val", True))
        Me.maineme_chi_edu_college_school_val2.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_school_val2.Name = "maineme_chi_edu_college_school_val2"
        Me.maineme_chi_edu_college_school_val2.Size = New System.Drawing.Size(58, 19)
        Me.maineme_chi_edu_college_school_val2.TabIndex = 16
        '
        'maineme_chi_edu_school_test_val_btn2
        '
        Me.maineme_chi_edu_school_test_val_btn2.Location = New System.Drawing.Point(620, 17)
        Me.maineme_chi_edu_school_test_val_btn2.Name = "maineme_chi_edu_school_test_val_btn2"
        Me.maineme_chi_edu_school_test_val_btn2.Size = New System.Drawing.Size(100, 23)
        Me.maineme_chi_edu_school_test_val_btn2.TabIndex = 17
        Me.maineme_chi_edu_school_test_val_btn2.Text = "教育費参考資料"
        Me.maineme_chi_edu_school_test_val_btn2.UseVisualStyleBackColor = True
        '
        'maineme_chi_edu_school_type_panel2
        '
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_area_mno2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_area_label2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_study_mno2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_colleges_label2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_college_mno2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_high_school_mno2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_mid_school_mno2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_ele_school_mno2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_kind_school_mno2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_school_type_label2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_college_label2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_high_school_label2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_mid_school_label2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_ele_school_label2)
        Me.maineme_chi_edu_school_type_panel2.Controls.Add(Me.maineme_chi_edu_kind_school_label2)
        Me.maineme_chi_edu_school_type_panel2.Location = New System.Drawing.Point(3, 26)
        Me.maineme_chi_edu_school_type_panel2.Name = "maineme_chi_edu_school_type_panel2"
        Me.maineme_chi_edu_school_type_panel2.Size = New System.Drawing.Size(947, 46)
        Me.maineme_chi_edu_school_type_panel2.TabIndex = 10
        '
        'maineme_chi_edu_area_mno2
        '
        Me.maineme_chi_edu_area_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_2BindingSource, "area_mno", True))
        Me.maineme_chi_edu_area_mno2.DataSource = Me.Areamst11BindingSource
        Me.maineme_chi_edu_area_mno2.DisplayMember = "area_name"
        Me.maineme_chi_edu_area_mno2.FormattingEnabled = True
        Me.maineme_chi_edu_area_mno2.Location = New System.Drawing.Point(730, 19)
        Me.maineme_chi_edu_area_mno2.Name = "maineme_chi_edu_area_mno2"
        Me.maineme_chi_edu_area_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_area_mno2.TabIndex = 0
        Me.maineme_chi_edu_area_mno2.ValueMember = "area_name"
        '
        'maineme_chi_edu_area_label2
        '
        Me.maineme_chi_edu_area_label2.AutoSize = True
        Me.maineme_chi_edu_area_label2.Location = New System.Drawing.Point(730, 3)
        Me.maineme_chi_edu_area_label2.Name = "maineme_chi_edu_area_label2"
        Me.maineme_chi_edu_area_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_area_label2.TabIndex = 1
        Me.maineme_chi_edu_area_label2.Text = "住まい"
        '
        'maineme_chi_edu_study_mno2
        '
        Me.maineme_chi_edu_study_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_2BindingSource, "study_mno", True))
        Me.maineme_chi_edu_study_mno2.DataSource = Me.Studymst11BindingSource
        Me.maineme_chi_edu_study_mno2.DisplayMember = "study_name"
        Me.maineme_chi_edu_study_mno2.FormattingEnabled = True
        Me.maineme_chi_edu_study_mno2.Location = New System.Drawing.Point(620, 19)
        Me.maineme_chi_edu_study_mno2.Name = "maineme_chi_edu_study_mno2"
        Me.maineme_chi_edu_study_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_study_mno2.TabIndex = 2
        Me.maineme_chi_edu_study_mno2.ValueMember = "study_name"
        '
        'maineme_chi_edu_colleges_label2
        '
        Me.maineme_chi_edu_colleges_label2.AutoSize = True
        Me.maineme_chi_edu_colleges_label2.Location = New System.Drawing.Point(620, 3)
        Me.maineme_chi_edu_colleges_label2.Name = "maineme_chi_edu_colleges_label2"
        Me.maineme_chi_edu_colleges_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_colleges_label2.TabIndex = 3
        Me.maineme_chi_edu_colleges_label2.Text = "学部"
        '
        'maineme_chi_edu_college_mno2
        '
        Me.maineme_chi_edu_college_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_2BindingSource, "collenge_mno", True))
        Me.maineme_chi_edu_college_mno2.DataSource = Me.Collengemst11BindingSource
        Me.maineme_chi_edu_college_mno2.DisplayMember = "collenge_name"
        Me.maineme_chi_edu_college_mno2.FormattingEnabled = True
        Me.maineme_chi_edu_college_mno2.Location = New System.Drawing.Point(510, 19)
        Me.maineme_chi_edu_college_mno2.Name = "maineme_chi_edu_college_mno2"
        Me.maineme_chi_edu_college_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_college_mno2.TabIndex = 4
        Me.maineme_chi_edu_college_mno2.ValueMember = "collenge_name"
        '
        'maineme_chi_edu_high_school_mno2
        '
        Me.maineme_chi_edu_high_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_2BindingSource, "high_school_mno", True))
        Me.maineme_chi_edu_high_school_mno2.DataSource = Me.Schoolmstme1BindingSource
        Me.maineme_chi_edu_high_school_mno2.DisplayMember = "school_name"
        Me.maineme_chi_edu_high_school_mno2.FormattingEnabled = True
        Me.maineme_chi_edu_high_school_mno2.Location = New System.Drawing.Point(400, 19)
        Me.maineme_chi_edu_high_school_mno2.Name = "maineme_chi_edu_high_school_mno2"
        Me.maineme_chi_edu_high_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_high_school_mno2.TabIndex = 5
        Me.maineme_chi_edu_high_school_mno2.ValueMember = "school_name"
        '
        'maineme_chi_edu_mid_school_mno2
        '
        Me.maineme_chi_edu_mid_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_2BindingSource, "mid_school_mno", True))
        Me.maineme_chi_edu_mid_school_mno2.DataSource = Me.Schoolmstme11BindingSource
        Me.maineme_chi_edu_mid_school_mno2.DisplayMember = "school_name"
        Me.maineme_chi_edu_mid_school_mno2.FormattingEnabled = True
        Me.maineme_chi_edu_mid_school_mno2.Location = New System.Drawing.Point(290, 19)
        Me.maineme_chi_edu_mid_school_mno2.Name = "maineme_chi_edu_mid_school_mno2"
        Me.maineme_chi_edu_mid_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_mid_school_mno2.TabIndex = 6
        Me.maineme_chi_edu_mid_school_mno2.ValueMember = "school_name"
        '
        'maineme_chi_edu_ele_school_mno2
        '
        Me.maineme_chi_edu_ele_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_2BindingSource, "ele_school_mno", True))
        Me.maineme_chi_edu_ele_school_mno2.DataSource = Me.Schoolmstme12BindingSource
        Me.maineme_chi_edu_ele_school_mno2.DisplayMember = "school_name"
        Me.maineme_chi_edu_ele_school_mno2.FormattingEnabled = True
        Me.maineme_chi_edu_ele_school_mno2.Location = New System.Drawing.Point(180, 19)
        Me.maineme_chi_edu_ele_school_mno2.Name = "maineme_chi_edu_ele_school_mno2"
        Me.maineme_chi_edu_ele_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_ele_school_mno2.TabIndex = 7
        Me.maineme_chi_edu_ele_school_mno2.ValueMember = "school_name"
        '
        'maineme_chi_edu_kind_school_mno2
        '
        Me.maineme_chi_edu_kind_school_mno2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Eme_chi_edu_tbl1_2BindingSource, "kind_school_mno", True))
        Me.maineme_chi_edu_kind_school_mno2.DataSource = Me.Schoolmstme13BindingSource
        Me.maineme_chi_edu_kind_school_mno2.DisplayMember = "school_name"
        Me.maineme_chi_edu_kind_school_mno2.FormattingEnabled = True
        Me.maineme_chi_edu_kind_school_mno2.Location = New System.Drawing.Point(70, 19)
        Me.maineme_chi_edu_kind_school_mno2.Name = "maineme_chi_edu_kind_school_mno2"
        Me.maineme_chi_edu_kind_school_mno2.Size = New System.Drawing.Size(100, 20)
        Me.maineme_chi_edu_kind_school_mno2.TabIndex = 8
        Me.maineme_chi_edu_kind_school_mno2.ValueMember = "school_name"
        '
        'maineme_chi_edu_school_type_label2
        '
        Me.maineme_chi_edu_school_type_label2.AutoSize = True
        Me.maineme_chi_edu_school_type_label2.Location = New System.Drawing.Point(5, 24)
        Me.maineme_chi_edu_school_type_label2.Name = "maineme_chi_edu_school_type_label2"
        Me.maineme_chi_edu_school_type_label2.Size = New System.Drawing.Size(60, 12)
        Me.maineme_chi_edu_school_type_label2.TabIndex = 9
        Me.maineme_chi_edu_school_type_label2.Text = "学校種別"
        '
        'maineme_chi_edu_college_label2
        '
        Me.maineme_chi_edu_college_label2.AutoSize = True
        Me.maineme_chi_edu_college_label2.Location = New System.Drawing.Point(510, 3)
        Me.maineme_chi_edu_college_label2.Name = "maineme_chi_edu_college_label2"
        Me.maineme_chi_edu_college_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_college_label2.TabIndex = 10
        Me.maineme_chi_edu_college_label2.Text = "大学"
        '
        'maineme_chi_edu_high_school_label2
        '
        Me.maineme_chi_edu_high_school_label2.AutoSize = True
        Me.maineme_chi_edu_high_school_label2.Location = New System.Drawing.Point(400, 3)
        Me.maineme_chi_edu_high_school_label2.Name = "maineme_chi_edu_high_school_label2"
        Me.maineme_chi_edu_high_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_high_school_label2.TabIndex = 11
        Me.maineme_chi_edu_high_school_label2.Text = "高校"
        '
        'maineme_chi_edu_mid_school_label2
        '
        Me.maineme_chi_edu_mid_school_label2.AutoSize = True
        Me.maineme_chi_edu_mid_school_label2.Location = New System.Drawing.Point(290, 3)
        Me.maineme_chi_edu_mid_school_label2.Name = "maineme_chi_edu_mid_school_label2"
        Me.maineme_chi_edu_mid_school_label2.Size = New System.Drawing.Size(100, 12)
        Me.maineme_chi_edu_mid_school_label2.TabIndex = 12
        Me.maineme_chi_edu_mid_school_label2.Text = "中学校"
    End Sub

End Class
