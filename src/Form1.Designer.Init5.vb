Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'subinc_child_mar_panel
        '
        Me.subinc_child_mar_panel.Controls.Add(Me.subinc_child_mar_group)
        Me.subinc_child_mar_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.subinc_child_mar_panel.Location = New System.Drawing.Point(3, 1118)
        Me.subinc_child_mar_panel.Name = "subinc_child_mar_panel"
        Me.subinc_child_mar_panel.Size = New System.Drawing.Size(969, 221)
        Me.subinc_child_mar_panel.TabIndex = 1
        '
        'subinc_child_mar_group
        '
        Me.subinc_child_mar_group.Controls.Add(Me.subinc_child_mar_chk)
        Me.subinc_child_mar_group.Controls.Add(Me.subinc_child_mar_datalist)
        Me.subinc_child_mar_group.Controls.Add(Me.subinc_child_mar_all_panel)
        Me.subinc_child_mar_group.Location = New System.Drawing.Point(3, 3)
        Me.subinc_child_mar_group.Name = "subinc_child_mar_group"
        Me.subinc_child_mar_group.Size = New System.Drawing.Size(963, 211)
        Me.subinc_child_mar_group.TabIndex = 0
        Me.subinc_child_mar_group.TabStop = False
        Me.subinc_child_mar_group.Text = " お子様への援助 "
        '
        'subinc_child_mar_chk
        '
        Me.subinc_child_mar_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Emergencypattbl3BindingSource, "child_mar_chk", True))
        Me.subinc_child_mar_chk.AutoSize = True
        Me.subinc_child_mar_chk.Location = New System.Drawing.Point(6, 20)
        Me.subinc_child_mar_chk.Name = "subinc_child_mar_chk"
        Me.subinc_child_mar_chk.Size = New System.Drawing.Size(65, 16)
        Me.subinc_child_mar_chk.TabIndex = 0
        Me.subinc_child_mar_chk.Text = "該当なし"
        Me.subinc_child_mar_chk.UseVisualStyleBackColor = True
        '
        'subinc_child_mar_datalist
        '
        Me.subinc_child_mar_datalist.AllowUserToResizeRows = False
        Me.subinc_child_mar_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.subinc_child_mar_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.subincchildmar_fsno_colum, Me.subincchildmar_hopeaidage_colum, Me.DataGridViewTextBoxColumn45, Me.subincchildmar_hopeaidval_colum, Me.subincchildmar_family_no_colum, Me.subincchildmar_fami_pat_no_colum, Me.subincchildmar_emergency_pat_no_colum, Me.ChildmarnoDataGridViewTextBoxColumn4, Me.IdDataGridViewTextBoxColumn43})
        Me.subinc_child_mar_datalist.DataSource = Me.Emechimartbl3BindingSource
        Me.subinc_child_mar_datalist.Location = New System.Drawing.Point(6, 38)
        Me.subinc_child_mar_datalist.Name = "subinc_child_mar_datalist"
        Me.subinc_child_mar_datalist.RowTemplate.Height = 21
        Me.subinc_child_mar_datalist.Size = New System.Drawing.Size(951, 130)
        Me.subinc_child_mar_datalist.TabIndex = 1
        '
        'subincchildmar_fsno_colum
        '
        Me.subincchildmar_fsno_colum.DataSource = Me.FamstrutblchiBindingSource
        Me.subincchildmar_fsno_colum.DataPropertyName = "child_mar_fs_no"
        Me.subincchildmar_fsno_colum.DisplayMember = "fam_name"
        Me.subincchildmar_fsno_colum.HeaderText = "お子様"
        Me.subincchildmar_fsno_colum.Name = "subincchildmar_fsno_colum"
        Me.subincchildmar_fsno_colum.ValueMember = "fam_name"
        Me.subincchildmar_fsno_colum.Width = 90
        '
        'subincchildmar_hopeaidage_colum
        '
        Me.subincchildmar_hopeaidage_colum.DataPropertyName = "hope_aid_age"
        Me.subincchildmar_hopeaidage_colum.HeaderText = "援助年齢"
        Me.subincchildmar_hopeaidage_colum.Name = "subincchildmar_hopeaidage_colum"
        Me.subincchildmar_hopeaidage_colum.Width = 66
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "hope_aid_year"
        Me.DataGridViewTextBoxColumn45.HeaderText = "援助年"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 60
        '
        'subincchildmar_hopeaidval_colum
        '
        Me.subincchildmar_hopeaidval_colum.DataPropertyName = "hope_aid_val"
        Me.subincchildmar_hopeaidval_colum.HeaderText = "援助額"
        Me.subincchildmar_hopeaidval_colum.Name = "subincchildmar_hopeaidval_colum"
        Me.subincchildmar_hopeaidval_colum.Width = 60
        '
        'subincchildmar_family_no_colum
        '
        Me.subincchildmar_family_no_colum.DataPropertyName = "family_no"
        Me.subincchildmar_family_no_colum.HeaderText = "family_no"
        Me.subincchildmar_family_no_colum.Name = "subincchildmar_family_no_colum"
        Me.subincchildmar_family_no_colum.Visible = False
        '
        'subincchildmar_fami_pat_no_colum
        '
        Me.subincchildmar_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.subincchildmar_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.subincchildmar_fami_pat_no_colum.Name = "subincchildmar_fami_pat_no_colum"
        Me.subincchildmar_fami_pat_no_colum.Visible = False
        '
        'subincchildmar_emergency_pat_no_colum
        '
        Me.subincchildmar_emergency_pat_no_colum.DataPropertyName = "emergency_pat_no"
        Me.subincchildmar_emergency_pat_no_colum.HeaderText = "emergency_pat_no"
        Me.subincchildmar_emergency_pat_no_colum.Name = "subincchildmar_emergency_pat_no_colum"
        Me.subincchildmar_emergency_pat_no_colum.Visible = False
        '
        'ChildmarnoDataGridViewTextBoxColumn4
        '
        Me.ChildmarnoDataGridViewTextBoxColumn4.DataPropertyName = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn4.HeaderText = "child_mar_no"
        Me.ChildmarnoDataGridViewTextBoxColumn4.Name = "ChildmarnoDataGridViewTextBoxColumn4"
        Me.ChildmarnoDataGridViewTextBoxColumn4.Visible = False
        '
        'IdDataGridViewTextBoxColumn43
        '
        Me.IdDataGridViewTextBoxColumn43.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn43.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn43.Name = "IdDataGridViewTextBoxColumn43"
        Me.IdDataGridViewTextBoxColumn43.Visible = False
        '
        'subinc_child_mar_all_panel
        '
        Me.subinc_child_mar_all_panel.Controls.Add(Me.subinc_child_mar_all_label)
        Me.subinc_child_mar_all_panel.Controls.Add(Me.subinc_child_mar_all)
        Me.subinc_child_mar_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.subinc_child_mar_all_panel.Name = "subinc_child_mar_all_panel"
        Me.subinc_child_mar_all_panel.Size = New System.Drawing.Size(214, 29)
        Me.subinc_child_mar_all_panel.TabIndex = 2
        '
        'subinc_child_mar_all_label
        '
        Me.subinc_child_mar_all_label.AutoSize = True
        Me.subinc_child_mar_all_label.Location = New System.Drawing.Point(3, 7)
        Me.subinc_child_mar_all_label.Name = "subinc_child_mar_all_label"
        Me.subinc_child_mar_all_label.Size = New System.Drawing.Size(110, 12)
        Me.subinc_child_mar_all_label.TabIndex = 0
        Me.subinc_child_mar_all_label.Text = "お子様への援助合計"
        '
        'subinc_child_mar_all
        '
        Me.subinc_child_mar_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emergencypattbl3BindingSource, "help_all", True))
        Me.subinc_child_mar_all.Location = New System.Drawing.Point(115, 3)
        Me.subinc_child_mar_all.Name = "subinc_child_mar_all"
        Me.subinc_child_mar_all.ReadOnly = True
        Me.subinc_child_mar_all.Size = New System.Drawing.Size(90, 19)
        Me.subinc_child_mar_all.TabIndex = 1
        '
        'emergency_tab
        '
        Me.emergency_tab.Controls.Add(Me.surpen_fai_group)
        Me.emergency_tab.Controls.Add(Me.surpen_fai_end_panel)
        Me.emergency_tab.Controls.Add(Me.bus_bene_group)
        Me.emergency_tab.Controls.Add(Me.eme_loan_group)
        Me.emergency_tab.Controls.Add(Me.eme_loan_end_panel)
        Me.emergency_tab.Controls.Add(Me.eme_life_ins_group)
        Me.emergency_tab.Controls.Add(Me.eme_damage_ins_group)
        Me.emergency_tab.Controls.Add(Me.eme_damege_ins_end_panel)
        Me.emergency_tab.Controls.Add(Me.eme_ins_all_panel)
        Me.emergency_tab.Controls.Add(Me.eme_re_interd_panel)
        Me.emergency_tab.Controls.Add(Me.eme_tmp_income_panel)
        Me.emergency_tab.Controls.Add(Me.eme_tmp_income_end_panel)
        Me.emergency_tab.Controls.Add(Me.eme_ano_income_panel)
        Me.emergency_tab.Controls.Add(Me.eme_ano_income_end_panel)
        Me.emergency_tab.Controls.Add(Me.eme_soc_ins_panel)
        Me.emergency_tab.Controls.Add(Me.eme_tax_panel)
        Me.emergency_tab.Controls.Add(Me.eme_tax_end_panel)
        Me.emergency_tab.Controls.Add(Me.eme_income_all_panel)
        Me.emergency_tab.AutoScroll = True
        Me.emergency_tab.Location = New System.Drawing.Point(4, 22)
        Me.emergency_tab.Name = "emergency_tab"
        Me.emergency_tab.Size = New System.Drawing.Size(1000, 474)
        Me.emergency_tab.TabIndex = 14
        Me.emergency_tab.Text = "もしもの時"
        Me.emergency_tab.UseVisualStyleBackColor = True
        '
        'surpen_fai_group
        '
        Me.surpen_fai_group.Controls.Add(Me.surpen_fai_chk)
        Me.surpen_fai_group.Controls.Add(Me.retirement1_btn)
        Me.surpen_fai_group.Controls.Add(Me.retirement2_btn)
        Me.surpen_fai_group.Controls.Add(Me.surpen_fai_datalist2)
        Me.surpen_fai_group.Controls.Add(Me.surpen_fai_datalist1)
        Me.surpen_fai_group.Location = New System.Drawing.Point(3, 3)
        Me.surpen_fai_group.Name = "surpen_fai_group"
        Me.surpen_fai_group.Size = New System.Drawing.Size(975, 319)
        Me.surpen_fai_group.TabIndex = 0
        Me.surpen_fai_group.TabStop = False
        Me.surpen_fai_group.Text = " 障害＆遺族厚生年金計算用 "
        '
        'surpen_fai_chk
        '
        Me.surpen_fai_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "surpen_fai_chk", True))
        Me.surpen_fai_chk.AutoSize = True
        Me.surpen_fai_chk.Location = New System.Drawing.Point(6, 20)
        Me.surpen_fai_chk.Name = "surpen_fai_chk"
        Me.surpen_fai_chk.Size = New System.Drawing.Size(65, 16)
        Me.surpen_fai_chk.TabIndex = 0
        Me.surpen_fai_chk.Text = "該当なし"
        Me.surpen_fai_chk.UseVisualStyleBackColor = True
        '
        'retirement1_btn
        '
        Me.retirement1_btn.Location = New System.Drawing.Point(77, 18)
        Me.retirement1_btn.Name = "retirement1_btn"
        Me.retirement1_btn.Size = New System.Drawing.Size(110, 23)
        Me.retirement1_btn.TabIndex = 1
        Me.retirement1_btn.Text = "年金計算（本人）"
        Me.retirement1_btn.UseVisualStyleBackColor = True
        '
        'retirement2_btn
        '
        Me.retirement2_btn.Location = New System.Drawing.Point(77, 169)
        Me.retirement2_btn.Name = "retirement2_btn"
        Me.retirement2_btn.Size = New System.Drawing.Size(122, 23)
        Me.retirement2_btn.TabIndex = 3
        Me.retirement2_btn.Text = "年金計算（配偶者）"
        Me.retirement2_btn.UseVisualStyleBackColor = True
        '
        'surpen_fai_datalist2
        '
        Me.surpen_fai_datalist2.AllowUserToResizeRows = False
        Me.surpen_fai_datalist2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.surpen_fai_datalist2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.surpenfai_fsno_colum2, Me.surpenfai_monaveearn_colum2, Me.surpenfai_inspensionage_colum2, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.surpenfai_taxable_colum2, Me.DataGridViewTextBoxColumn29, Me.surpenfai_family_no_colum2, Me.surpenfai_fami_pat_no_colum2, Me.surpenfai_surpen_fai_no_colum2, Me.IdDataGridViewTextBoxColumn4})
        Me.surpen_fai_datalist2.DataSource = Me.Surpenfaitbl1BindingSource
        Me.surpen_fai_datalist2.Location = New System.Drawing.Point(6, 194)
        Me.surpen_fai_datalist2.Name = "surpen_fai_datalist2"
        Me.surpen_fai_datalist2.RowTemplate.Height = 21
        Me.surpen_fai_datalist2.Size = New System.Drawing.Size(963, 120)
        Me.surpen_fai_datalist2.TabIndex = 4
        '
        'surpenfai_fsno_colum2
        '
        Me.surpenfai_fsno_colum2.DataPropertyName = "surpen_fai_fs_no"
        Me.surpenfai_fsno_colum2.HeaderText = "対象者"
        Me.surpenfai_fsno_colum2.Name = "surpenfai_fsno_colum2"
        Me.surpenfai_fsno_colum2.Width = 90
        '
        'surpenfai_monaveearn_colum2
        '
        Me.surpenfai_monaveearn_colum2.DataPropertyName = "mon_ave_earn"
        Me.surpenfai_monaveearn_colum2.HeaderText = "平均標準報酬月額"
        Me.surpenfai_monaveearn_colum2.Name = "surpenfai_monaveearn_colum2"
        Me.surpenfai_monaveearn_colum2.Width = 110
        '
        'surpenfai_inspensionage_colum2
        '
        Me.surpenfai_inspensionage_colum2.DataPropertyName = "ins_pension_age"
        Me.surpenfai_inspensionage_colum2.HeaderText = "被保険者期間"
        Me.surpenfai_inspensionage_colum2.Name = "surpenfai_inspensionage_colum2"
        Me.surpenfai_inspensionage_colum2.Width = 90
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "mon_ave_earn2"
        Me.DataGridViewTextBoxColumn13.HeaderText = "平均標準報酬額"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 102
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ins_pension_age2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "被保険者期間２"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 102
        '
        'surpenfai_taxable_colum2
        '
        Me.surpenfai_taxable_colum2.DataSource = Me.YesnomstBindingSource
        Me.surpenfai_taxable_colum2.DataPropertyName = "taxable"
        Me.surpenfai_taxable_colum2.DisplayMember = "yesno"
        Me.surpenfai_taxable_colum2.HeaderText = "課税区分"
        Me.surpenfai_taxable_colum2.Name = "surpenfai_taxable_colum2"
        Me.surpenfai_taxable_colum2.ValueMember = "yesno"
        Me.surpenfai_taxable_colum2.Width = 66
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "slide_rate"
        Me.DataGridViewTextBoxColumn29.HeaderText = "スライド率"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 78
        '
        'surpenfai_family_no_colum2
        '
        Me.surpenfai_family_no_colum2.DataPropertyName = "family_no"
        Me.surpenfai_family_no_colum2.HeaderText = "family_no"
        Me.surpenfai_family_no_colum2.Name = "surpenfai_family_no_colum2"
        Me.surpenfai_family_no_colum2.Visible = False
        '
        'surpenfai_fami_pat_no_colum2
        '
        Me.surpenfai_fami_pat_no_colum2.DataPropertyName = "fami_pat_no"
        Me.surpenfai_fami_pat_no_colum2.HeaderText = "fami_pat_no"
        Me.surpenfai_fami_pat_no_colum2.Name = "surpenfai_fami_pat_no_colum2"
        Me.surpenfai_fami_pat_no_colum2.Visible = False
        '
        'surpenfai_surpen_fai_no_colum2
        '
        Me.surpenfai_surpen_fai_no_colum2.DataPropertyName = "surpen_fai_no"
        Me.surpenfai_surpen_fai_no_colum2.HeaderText = "surpen_fai_no"
        Me.surpenfai_surpen_fai_no_colum2.Name = "surpenfai_surpen_fai_no_colum2"
        Me.surpenfai_surpen_fai_no_colum2.Visible = False
        '
        'IdDataGridViewTextBoxColumn4
        '
        Me.IdDataGridViewTextBoxColumn4.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn4.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn4.Name = "IdDataGridViewTextBoxColumn4"
        Me.IdDataGridViewTextBoxColumn4.Visible = False
        '
        'surpen_fai_datalist1
        '
        Me.surpen_fai_datalist1.AllowUserToResizeRows = False
        Me.surpen_fai_datalist1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.surpen_fai_datalist1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.surpenfai_fsno_colum1, Me.surpenfai_monaveearn_colum1, Me.surpenfai_inspension_colum1, Me.mon_ave_earn2, Me.ins_pension_age2, Me.surpenfai_taxable_colum1, Me.DataGridViewTextBoxColumn28, Me.surpenfai_family_no_colum1, Me.surpenfai_fami_pat_no_colum1, Me.surpenfai_surpen_fai_no_colum1, Me.IdDataGridViewTextBoxColumn5})
        Me.surpen_fai_datalist1.DataSource = Me.SurpenfaitblBindingSource
        Me.surpen_fai_datalist1.Location = New System.Drawing.Point(6, 45)
        Me.surpen_fai_datalist1.Name = "surpen_fai_datalist1"
        Me.surpen_fai_datalist1.RowTemplate.Height = 21
        Me.surpen_fai_datalist1.Size = New System.Drawing.Size(963, 120)
        Me.surpen_fai_datalist1.TabIndex = 2
        '
        'surpenfai_fsno_colum1
        '
        Me.surpenfai_fsno_colum1.DataPropertyName = "surpen_fai_fs_no"
        Me.surpenfai_fsno_colum1.HeaderText = "対象者"
        Me.surpenfai_fsno_colum1.Name = "surpenfai_fsno_colum1"
        Me.surpenfai_fsno_colum1.Width = 90
        '
        'surpenfai_monaveearn_colum1
        '
        Me.surpenfai_monaveearn_colum1.DataPropertyName = "mon_ave_earn"
        Me.surpenfai_monaveearn_colum1.HeaderText = "平均標準報酬月額"
        Me.surpenfai_monaveearn_colum1.Name = "surpenfai_monaveearn_colum1"
        Me.surpenfai_monaveearn_colum1.Width = 110
        '
        'surpenfai_inspension_colum1
        '
        Me.surpenfai_inspension_colum1.DataPropertyName = "ins_pension_age"
        Me.surpenfai_inspension_colum1.HeaderText = "被保険者期間"
        Me.surpenfai_inspension_colum1.Name = "surpenfai_inspension_colum1"
        Me.surpenfai_inspension_colum1.Width = 90
        '
        'mon_ave_earn2
        '
        Me.mon_ave_earn2.DataPropertyName = "mon_ave_earn2"
        Me.mon_ave_earn2.HeaderText = "平均標準報酬額"
        Me.mon_ave_earn2.Name = "mon_ave_earn2"
        Me.mon_ave_earn2.Width = 102
        '
        'ins_pension_age2
        '
        Me.ins_pension_age2.DataPropertyName = "ins_pension_age2"
        Me.ins_pension_age2.HeaderText = "被保険者期間２"
        Me.ins_pension_age2.Name = "ins_pension_age2"
        Me.ins_pension_age2.Width = 102
        '
        'surpenfai_taxable_colum1
        '
        Me.surpenfai_taxable_colum1.DataSource = Me.YesnomstBindingSource
        Me.surpenfai_taxable_colum1.DataPropertyName = "taxable"
        Me.surpenfai_taxable_colum1.DisplayMember = "yesno"
        Me.surpenfai_taxable_colum1.HeaderText = "課税区分"
        Me.surpenfai_taxable_colum1.Name = "surpenfai_taxable_colum1"
        Me.surpenfai_taxable_colum1.ValueMember = "yesno"
        Me.surpenfai_taxable_colum1.Width = 66
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "slide_rate"
        Me.DataGridViewTextBoxColumn28.HeaderText = "スライド率"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 78
        '
        'surpenfai_family_no_colum1
        '
        Me.surpenfai_family_no_colum1.DataPropertyName = "family_no"
        Me.surpenfai_family_no_colum1.HeaderText = "family_no"
        Me.surpenfai_family_no_colum1.Name = "surpenfai_family_no_colum1"
        Me.surpenfai_family_no_colum1.Visible = False
        '
        'surpenfai_fami_pat_no_colum1
        '
        Me.surpenfai_fami_pat_no_colum1.DataPropertyName = "fami_pat_no"
        Me.surpenfai_fami_pat_no_colum1.HeaderText = "fami_pat_no"
        Me.surpenfai_fami_pat_no_colum1.Name = "surpenfai_fami_pat_no_colum1"
        Me.surpenfai_fami_pat_no_colum1.Visible = False
        '
        'surpenfai_surpen_fai_no_colum1
        '
        Me.surpenfai_surpen_fai_no_colum1.DataPropertyName = "surpen_fai_no"
        Me.surpenfai_surpen_fai_no_colum1.HeaderText = "surpen_fai_no"
        Me.surpenfai_surpen_fai_no_colum1.Name = "surpenfai_surpen_fai_no_colum1"
        Me.surpenfai_surpen_fai_no_colum1.Visible = False
        '
        'IdDataGridViewTextBoxColumn5
        '
        Me.IdDataGridViewTextBoxColumn5.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn5.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn5.Name = "IdDataGridViewTextBoxColumn5"
        Me.IdDataGridViewTextBoxColumn5.Visible = False
        '
        'surpen_fai_end_panel
        '
        Me.surpen_fai_end_panel.Location = New System.Drawing.Point(3, 326)
        Me.surpen_fai_end_panel.Name = "surpen_fai_end_panel"
        Me.surpen_fai_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.surpen_fai_end_panel.TabIndex = 1
        '
        'bus_bene_group
        '
        Me.bus_bene_group.Controls.Add(Me.bus_bene_chk)
        Me.bus_bene_group.Controls.Add(Me.TableLayoutPanel3)
        Me.bus_bene_group.Controls.Add(Me.Panel130)
        Me.bus_bene_group.Controls.Add(Me.bus_bene_panel)
        Me.bus_bene_group.Controls.Add(Me.bus_bene_panel2)
        Me.bus_bene_group.Location = New System.Drawing.Point(3, 332)
        Me.bus_bene_group.Name = "bus_bene_group"
        Me.bus_bene_group.Size = New System.Drawing.Size(975, 120)
        Me.bus_bene_group.TabIndex = 2
        Me.bus_bene_group.TabStop = False
        Me.bus_bene_group.Text = " 企業手当て "
        '
        'bus_bene_chk
        '
        Me.bus_bene_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "bus_bene_chk", True))
        Me.bus_bene_chk.AutoSize = True
        Me.bus_bene_chk.Location = New System.Drawing.Point(6, 20)
        Me.bus_bene_chk.Name = "bus_bene_chk"
        Me.bus_bene_chk.Size = New System.Drawing.Size(65, 16)
        Me.bus_bene_chk.TabIndex = 0
        Me.bus_bene_chk.Text = "該当なし"
        Me.bus_bene_chk.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 8
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.29!))
        Me.TableLayoutPanel3.Controls.Add(Me.Bus_bene_fs_no_label, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Death_retire_20_label, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Death_retire_30_label, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Death_retire_40_label, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Death_retire_50_label, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Bedrid_yea_val_label, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Bedrid_bene_year_label, 7, 0)
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 38)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(827, 16)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Bus_bene_fs_no_label
        '
        Me.Bus_bene_fs_no_label.AutoSize = True
        Me.Bus_bene_fs_no_label.Location = New System.Drawing.Point(60, 2)
        Me.Bus_bene_fs_no_label.Name = "Bus_bene_fs_no_label"
        Me.Bus_bene_fs_no_label.Size = New System.Drawing.Size(108, 12)
        Me.Bus_bene_fs_no_label.TabIndex = 0
        Me.Bus_bene_fs_no_label.Text = "対象者"
        '
        'Death_retire_20_label
        '
        Me.Death_retire_20_label.AutoSize = True
        Me.Death_retire_20_label.Location = New System.Drawing.Point(170, 2)
        Me.Death_retire_20_label.Name = "Death_retire_20_label"
        Me.Death_retire_20_label.Size = New System.Drawing.Size(108, 12)
        Me.Death_retire_20_label.TabIndex = 1
        Me.Death_retire_20_label.Text = "死亡退職金（20代）"
        '
        'Death_retire_30_label
        '
        Me.Death_retire_30_label.AutoSize = True
        Me.Death_retire_30_label.Location = New System.Drawing.Point(280, 2)
        Me.Death_retire_30_label.Name = "Death_retire_30_label"
        Me.Death_retire_30_label.Size = New System.Drawing.Size(108, 12)
        Me.Death_retire_30_label.TabIndex = 2
        Me.Death_retire_30_label.Text = "死亡退職金（30代）"
        '
        'Death_retire_40_label
        '
        Me.Death_retire_40_label.AutoSize = True
        Me.Death_retire_40_label.Location = New System.Drawing.Point(390, 2)
        Me.Death_retire_40_label.Name = "Death_retire_40_label"
        Me.Death_retire_40_label.Size = New System.Drawing.Size(108, 12)
        Me.Death_retire_40_label.TabIndex = 3
        Me.Death_retire_40_label.Text = "死亡退職金（40代）"
        '
        'Death_retire_50_label
        '
        Me.Death_retire_50_label.AutoSize = True
        Me.Death_retire_50_label.Location = New System.Drawing.Point(500, 2)
        Me.Death_retire_50_label.Name = "Death_retire_50_label"
        Me.Death_retire_50_label.Size = New System.Drawing.Size(108, 12)
        Me.Death_retire_50_label.TabIndex = 4
        Me.Death_retire_50_label.Text = "死亡退職金（50代）"
        '
        'Bedrid_yea_val_label
        '
        Me.Bedrid_yea_val_label.AutoSize = True
        Me.Bedrid_yea_val_label.Location = New System.Drawing.Point(610, 2)
        Me.Bedrid_yea_val_label.Name = "Bedrid_yea_val_label"
        Me.Bedrid_yea_val_label.Size = New System.Drawing.Size(108, 12)
        Me.Bedrid_yea_val_label.TabIndex = 5
        Me.Bedrid_yea_val_label.Text = "就業不能給付年額"
        '
        'Bedrid_bene_year_label
        '
        Me.Bedrid_bene_year_label.AutoSize = True
        Me.Bedrid_bene_year_label.Location = New System.Drawing.Point(720, 2)
        Me.Bedrid_bene_year_label.Name = "Bedrid_bene_year_label"
        Me.Bedrid_bene_year_label.Size = New System.Drawing.Size(108, 12)
        Me.Bedrid_bene_year_label.TabIndex = 6
        Me.Bedrid_bene_year_label.Text = "給付年数"
        '
        'Panel130
        '
        Me.Panel130.Location = New System.Drawing.Point(0, 0)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(1, 1)
        Me.Panel130.TabIndex = 2
        Me.Panel130.Visible = False
        '
        'bus_bene_panel
        '
        Me.bus_bene_panel.Controls.Add(Me.Bedrid_yea_valTextBox1)
        Me.bus_bene_panel.Controls.Add(Me.Bus_bene_fs_noTextBox1)
        Me.bus_bene_panel.Controls.Add(Me.Bedrid_bene_yearTextBox1)
        Me.bus_bene_panel.Controls.Add(Me.Death_retire_50TextBox1)
        Me.bus_bene_panel.Controls.Add(Me.Death_retire_40TextBox1)
        Me.bus_bene_panel.Controls.Add(Me.Death_retire_30TextBox1)
        Me.bus_bene_panel.Controls.Add(Me.Death_retire_20TextBox1)
        Me.bus_bene_panel.Controls.Add(Me.Bedrid_bene_val_label)
        Me.bus_bene_panel.Location = New System.Drawing.Point(6, 58)
        Me.bus_bene_panel.Name = "bus_bene_panel"
        Me.bus_bene_panel.Size = New System.Drawing.Size(963, 24)
        Me.bus_bene_panel.TabIndex = 3
        '
        'Bedrid_yea_valTextBox1
        '
        Me.Bedrid_yea_valTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BusbenetblBindingSource, "bedrid_yea_val", True))
        Me.Bedrid_yea_valTextBox1.Location = New System.Drawing.Point(610, 2)
        Me.Bedrid_yea_valTextBox1.Name = "Bedrid_yea_valTextBox1"
        Me.Bedrid_yea_valTextBox1.Size = New System.Drawing.Size(100, 19)
        Me.Bedrid_yea_valTextBox1.TabIndex = 0
        '
        'Bus_bene_fs_noTextBox1
        '
        Me.Bus_bene_fs_noTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BusbenetblBindingSource, "bus_bene_fs_no", True))
        Me.Bus_bene_fs_noTextBox1.Location = New System.Drawing.Point(60, 2)
        Me.Bus_bene_fs_noTextBox1.Name = "Bus_bene_fs_noTextBox1"
        Me.Bus_bene_fs_noTextBox1.Size = New System.Drawing.Size(100, 19)
        Me.Bus_bene_fs_noTextBox1.TabIndex = 1
        '
        'Bedrid_bene_yearTextBox1
        '
        Me.Bedrid_bene_yearTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BusbenetblBindingSource, "bedrid_bene_year", True))
        Me.Bedrid_bene_yearTextBox1.Location = New System.Drawing.Point(720, 2)
        Me.Bedrid_bene_yearTextBox1.Name = "Bedrid_bene_yearTextBox1"
        Me.Bedrid_bene_yearTextBox1.Size = New System.Drawing.Size(100, 19)
        Me.Bedrid_bene_yearTextBox1.TabIndex = 2
        '
        'Death_retire_50TextBox1
        '
        Me.Death_retire_50TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BusbenetblBindingSource, "death_retire_50", True))
        Me.Death_retire_50TextBox1.Location = New System.Drawing.Point(500, 2)
        Me.Death_retire_50TextBox1.Name = "Death_retire_50TextBox1"
        Me.Death_retire_50TextBox1.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_50TextBox1.TabIndex = 3
        '
        'Death_retire_40TextBox1
        '
        Me.Death_retire_40TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BusbenetblBindingSource, "death_retire_40", True))
        Me.Death_retire_40TextBox1.Location = New System.Drawing.Point(390, 2)
        Me.Death_retire_40TextBox1.Name = "Death_retire_40TextBox1"
        Me.Death_retire_40TextBox1.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_40TextBox1.TabIndex = 4
        '
        'Death_retire_30TextBox1
        '
        Me.Death_retire_30TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BusbenetblBindingSource, "death_retire_30", True))
        Me.Death_retire_30TextBox1.Location = New System.Drawing.Point(280, 2)
        Me.Death_retire_30TextBox1.Name = "Death_retire_30TextBox1"
        Me.Death_retire_30TextBox1.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_30TextBox1.TabIndex = 5
        '
        'Death_retire_20TextBox1
        '
        Me.Death_retire_20TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BusbenetblBindingSource, "death_retire_20", True))
        Me.Death_retire_20TextBox1.Location = New System.Drawing.Point(170, 2)
        Me.Death_retire_20TextBox1.Name = "Death_retire_20TextBox1"
        Me.Death_retire_20TextBox1.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_20TextBox1.TabIndex = 6
        '
        'Bedrid_bene_val_label
        '
        Me.Bedrid_bene_val_label.AutoSize = True
        Me.Bedrid_bene_val_label.Location = New System.Drawing.Point(3, 6)
        Me.Bedrid_bene_val_label.Name = "Bedrid_bene_val_label"
        Me.Bedrid_bene_val_label.Size = New System.Drawing.Size(50, 12)
        Me.Bedrid_bene_val_label.TabIndex = 7
        Me.Bedrid_bene_val_label.Text = "本人"
        '
        'bus_bene_panel2
        '
        Me.bus_bene_panel2.Controls.Add(Me.Bedrid_yea_yearTextBox2)
        Me.bus_bene_panel2.Controls.Add(Me.Death_retire_50TextBox2)
        Me.bus_bene_panel2.Controls.Add(Me.Death_retire_40TextBox2)
        Me.bus_bene_panel2.Controls.Add(Me.Death_retire_30TextBox2)
        Me.bus_bene_panel2.Controls.Add(Me.Bedrid_yea_valTextBox2)
        Me.bus_bene_panel2.Controls.Add(Me.Death_retire_20TextBox2)
        Me.bus_bene_panel2.Controls.Add(Me.Bus_bene_fs_noTextBox2)
        Me.bus_bene_panel2.Controls.Add(Me.Bedrid_bene_val_label2)
        Me.bus_bene_panel2.Location = New System.Drawing.Point(6, 86)
        Me.bus_bene_panel2.Name = "bus_bene_panel2"
        Me.bus_bene_panel2.Size = New System.Drawing.Size(963, 24)
        Me.bus_bene_panel2.TabIndex = 4
        '
        'Bedrid_yea_yearTextBox2
        '
        Me.Bedrid_yea_yearTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Busbenetbl1BindingSource, "bedrid_bene_year", True))
        Me.Bedrid_yea_yearTextBox2.Location = New System.Drawing.Point(720, 2)
        Me.Bedrid_yea_yearTextBox2.Name = "Bedrid_yea_yearTextBox2"
        Me.Bedrid_yea_yearTextBox2.Size = New System.Drawing.Size(100, 19)
        Me.Bedrid_yea_yearTextBox2.TabIndex = 0
        '
        'Death_retire_50TextBox2
        '
        Me.Death_retire_50TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Busbenetbl1BindingSource, "death_retire_50", True))
        Me.Death_retire_50TextBox2.Location = New System.Drawing.Point(500, 2)
        Me.Death_retire_50TextBox2.Name = "Death_retire_50TextBox2"
        Me.Death_retire_50TextBox2.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_50TextBox2.TabIndex = 1
        '
        'Death_retire_40TextBox2
        '
        Me.Death_retire_40TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Busbenetbl1BindingSource, "death_retire_40", True))
        Me.Death_retire_40TextBox2.Location = New System.Drawing.Point(390, 2)
        Me.Death_retire_40TextBox2.Name = "Death_retire_40TextBox2"
        Me.Death_retire_40TextBox2.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_40TextBox2.TabIndex = 2
        '
        'Death_retire_30TextBox2
        '
        Me.Death_retire_30TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Busbenetbl1BindingSource, "death_retire_30", True))
        Me.Death_retire_30TextBox2.Location = New System.Drawing.Point(280, 2)
        Me.Death_retire_30TextBox2.Name = "Death_retire_30TextBox2"
        Me.Death_retire_30TextBox2.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_30TextBox2.TabIndex = 3
        '
        'Bedrid_yea_valTextBox2
        '
        Me.Bedrid_yea_valTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Busbenetbl1BindingSource, "bedrid_yea_val", True))
        Me.Bedrid_yea_valTextBox2.Location = New System.Drawing.Point(610, 2)
        Me.Bedrid_yea_valTextBox2.Name = "Bedrid_yea_valTextBox2"
        Me.Bedrid_yea_valTextBox2.Size = New System.Drawing.Size(100, 19)
        Me.Bedrid_yea_valTextBox2.TabIndex = 4
        '
        'Death_retire_20TextBox2
        '
        Me.Death_retire_20TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Busbenetbl1BindingSource, "death_retire_20", True))
        Me.Death_retire_20TextBox2.Location = New System.Drawing.Point(170, 2)
        Me.Death_retire_20TextBox2.Name = "Death_retire_20TextBox2"
        Me.Death_retire_20TextBox2.Size = New System.Drawing.Size(100, 19)
        Me.Death_retire_20TextBox2.TabIndex = 5
        '
        'Bus_bene_fs_noTextBox2
        '
        Me.Bus_bene_fs_noTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Busbenetbl1BindingSource, "bus_bene_fs_no", True))
        Me.Bus_bene_fs_noTextBox2.Location = New System.Drawing.Point(60, 2)
        Me.Bus_bene_fs_noTextBox2.Name = "Bus_bene_fs_noTextBox2"
        Me.Bus_bene_fs_noTextBox2.Size = New System.Drawing.Size(100, 19)
        Me.Bus_bene_fs_noTextBox2.TabIndex = 6
        '
        'Bedrid_bene_val_label2
        '
        Me.Bedrid_bene_val_label2.AutoSize = True
        Me.Bedrid_bene_val_label2.Location = New System.Drawing.Point(3, 6)
        Me.Bedrid_bene_val_label2.Name = "Bedrid_bene_val_label2"
        Me.Bedrid_bene_val_label2.Size = New System.Drawing.Size(50, 12)
        Me.Bedrid_bene_val_label2.TabIndex = 7
        Me.Bedrid_bene_val_label2.Text = "配偶者"
        '
        'eme_loan_group
        '
        Me.eme_loan_group.Controls.Add(Me.eme_loan_chk)
        Me.eme_loan_group.Controls.Add(Me.eme_loan_label)
        Me.eme_loan_group.Controls.Add(Me.eme_loan_text)
        Me.eme_loan_group.Controls.Add(Me.eme_loan_datalist)
        Me.eme_loan_group.Location = New System.Drawing.Point(3, 456)
        Me.eme_loan_group.Name = "eme_loan_group"
        Me.eme_loan_group.Size = New System.Drawing.Size(975, 181)
        Me.eme_loan_group.TabIndex = 3
        Me.eme_loan_group.TabStop = False
        Me.eme_loan_group.Text = " 住宅ローン以外のローン "
        '
        'eme_loan_chk
        '
        Me.eme_loan_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_loan_chk", True))
        Me.eme_loan_chk.AutoSize = True
        Me.eme_loan_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_loan_chk.Name = "eme_loan_chk"
        Me.eme_loan_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_loan_chk.TabIndex = 0
        Me.eme_loan_chk.Text = "該当なし"
        Me.eme_loan_chk.UseVisualStyleBackColor = True
        '
        'eme_loan_label
        '
        Me.eme_loan_label.AutoSize = True
        Me.eme_loan_label.Location = New System.Drawing.Point(77, 22)
        Me.eme_loan_label.Name = "eme_loan_label"
        Me.eme_loan_label.Size = New System.Drawing.Size(62, 12)
        Me.eme_loan_label.TabIndex = 1
        Me.eme_loan_label.Text = "ローン合計"
        '
        'eme_loan_text
        '
        Me.eme_loan_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_loan_all", True))
        Me.eme_loan_text.Location = New System.Drawing.Point(141, 18)
        Me.eme_loan_text.Name = "eme_loan_text"
        Me.eme_loan_text.ReadOnly = True
        Me.eme_loan_text.Size = New System.Drawing.Size(90, 19)
        Me.eme_loan_text.TabIndex = 2
        '
        'eme_loan_datalist
        '
        Me.eme_loan_datalist.AllowUserToResizeRows = False
        Me.eme_loan_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_loan_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.emeloan_mno_colum, Me.emeloan_nominee_colum, Me.emeloan_originalloan_colum, Me.emeloan_lender_colum, Me.repayment_mno, Me.emeloan_borrowrate_colum, Me.emeloan_repaystart_colum, Me.emeloan_repayend_colum, Me.emeloan_annualpay_colum, Me.emeloan_selshouldselmno_colum, Me.emeloan_sposhouldselmno_colum, Me.emeloan_selincapselmno_colum, Me.emeloan_spoincapselmno_colum, Me.IdDataGridViewTextBoxColumn20, Me.emeloan_family_no_colum, Me.emeloan_fami_pat_no_colum, Me.EmeloannoDataGridViewTextBoxColumn})
        Me.eme_loan_datalist.DataSource = Me.EmeloantblBindingSource
        Me.eme_loan_datalist.Location = New System.Drawing.Point(6, 41)
        Me.eme_loan_datalist.Name = "eme_loan_datalist"
        Me.eme_loan_datalist.RowTemplate.Height = 21
        Me.eme_loan_datalist.Size = New System.Drawing.Size(963, 130)
        Me.eme_loan_datalist.TabIndex = 3
        '
        'emeloan_mno_colum
        '
        Me.emeloan_mno_colum.DataPropertyName = "loan_mno"
        Me.emeloan_mno_colum.HeaderText = "ローン種類"
        Me.emeloan_mno_colum.Name = "emeloan_mno_colum"
        Me.emeloan_mno_colum.Width = 78
        '
        'emeloan_nominee_colum
        '
        Me.emeloan_nominee_colum.DataPropertyName = "nominee"
        Me.emeloan_nominee_colum.HeaderText = "名義人"
        Me.emeloan_nominee_colum.Name = "emeloan_nominee_colum"
        Me.emeloan_nominee_colum.Width = 60
        '
        'emeloan_originalloan_colum
        '
        Me.emeloan_originalloan_colum.DataPropertyName = "original_loan"
        Me.emeloan_originalloan_colum.HeaderText = "当初借入額"
        Me.emeloan_originalloan_colum.Name = "emeloan_originalloan_colum"
        Me.emeloan_originalloan_colum.Width = 78
        '
        'emeloan_lender_colum
        '
        Me.emeloan_lender_colum.DataPropertyName = "lender"
        Me.emeloan_lender_colum.HeaderText = "借入先"
        Me.emeloan_lender_colum.Name = "emeloan_lender_colum"
        Me.emeloan_lender_colum.Width = 60
        '
        'repayment_mno
        '
        Me.repayment_mno.DataSource = Me.RepaymentmstBindingSource
        Me.repayment_mno.DataPropertyName = "repayment_mno"
        Me.repayment_mno.DisplayMember = "repayment"
        Me.repayment_mno.HeaderText = "返済方法"
        Me.repayment_mno.Name = "repayment_mno"
        Me.repayment_mno.ValueMember = "repayment"
        Me.repayment_mno.Width = 66
        '
        'emeloan_borrowrate_colum
        '
        Me.emeloan_borrowrate_colum.DataPropertyName = "borrow_rate"
        Me.emeloan_borrowrate_colum.HeaderText = "借入金利"
        Me.emeloan_borrowrate_colum.Name = "emeloan_borrowrate_colum"
        Me.emeloan_borrowrate_colum.Width = 66
        '
        'emeloan_repaystart_colum
        '
        Me.emeloan_repaystart_colum.DataPropertyName = "repay_start"
        Me.emeloan_repaystart_colum.HeaderText = "返済開始"
        Me.emeloan_repaystart_colum.Name = "emeloan_repaystart_colum"
        Me.emeloan_repaystart_colum.Width = 66
        '
        'emeloan_repayend_colum
        '
        Me.emeloan_repayend_colum.DataPropertyName = "repay_end"
        Me.emeloan_repayend_colum.HeaderText = "返済終了"
        Me.emeloan_repayend_colum.Name = "emeloan_repayend_colum"
        Me.emeloan_repayend_colum.Width = 66
        '
        'emeloan_annualpay_colum
        '
        Me.emeloan_annualpay_colum.DataPropertyName = "annual_pay"
        Me.emeloan_annualpay_colum.HeaderText = "年間返済額"
        Me.emeloan_annualpay_colum.Name = "emeloan_annualpay_colum"
        Me.emeloan_annualpay_colum.Width = 78
        '
        'emeloan_selshouldselmno_colum
        '
        Me.emeloan_selshouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emeloan_selshouldselmno_colum.DataPropertyName = "sel_should_sel_mno"
        Me.emeloan_selshouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emeloan_selshouldselmno_colum.HeaderText = "本人万が一"
        Me.emeloan_selshouldselmno_colum.Name = "emeloan_selshouldselmno_colum"
        Me.emeloan_selshouldselmno_colum.ValueMember = "if_sel_name"
        Me.emeloan_selshouldselmno_colum.Width = 78
        '
        'emeloan_sposhouldselmno_colum
        '
        Me.emeloan_sposhouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emeloan_sposhouldselmno_colum.DataPropertyName = "spo_should_sel_mno"
        Me.emeloan_sposhouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emeloan_sposhouldselmno_colum.HeaderText = "配偶者万が一"
        Me.emeloan_sposhouldselmno_colum.Name = "emeloan_sposhouldselmno_colum"
        Me.emeloan_sposhouldselmno_colum.ValueMember = "if_sel_name"
        Me.emeloan_sposhouldselmno_colum.Width = 90
        '
        'emeloan_selincapselmno_colum
        '
        Me.emeloan_selincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emeloan_selincapselmno_colum.DataPropertyName = "sel_incap_sel_mno"
        Me.emeloan_selincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emeloan_selincapselmno_colum.HeaderText = "本人就労不能"
        Me.emeloan_selincapselmno_colum.Name = "emeloan_selincapselmno_colum"
        Me.emeloan_selincapselmno_colum.ValueMember = "if_sel_name"
        Me.emeloan_selincapselmno_colum.Width = 90
        '
        'emeloan_spoincapselmno_colum
        '
        Me.emeloan_spoincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emeloan_spoincapselmno_colum.DataPropertyName = "spo_incap_sel_mno"
        Me.emeloan_spoincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emeloan_spoincapselmno_colum.HeaderText = "配偶者就労不能"
        Me.emeloan_spoincapselmno_colum.Name = "emeloan_spoincapselmno_colum"
        Me.emeloan_spoincapselmno_colum.ValueMember = "if_sel_name"
        Me.emeloan_spoincapselmno_colum.Width = 102
        '
        'IdDataGridViewTextBoxColumn20
        '
        Me.IdDataGridViewTextBoxColumn20.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn20.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn20.Name = "IdDataGridViewTextBoxColumn20"
        Me.IdDataGridViewTextBoxColumn20.Visible = False
        '
        'emeloan_family_no_colum
        '
        Me.emeloan_family_no_colum.DataPropertyName = "family_no"
        Me.emeloan_family_no_colum.HeaderText = "family_no"
        Me.emeloan_family_no_colum.Name = "emeloan_family_no_colum"
        Me.emeloan_family_no_colum.Visible = False
        '
        'emeloan_fami_pat_no_colum
        '
        Me.emeloan_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.emeloan_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.emeloan_fami_pat_no_colum.Name = "emeloan_fami_pat_no_colum"
        Me.emeloan_fami_pat_no_colum.Visible = False
        '
        'EmeloannoDataGridViewTextBoxColumn
        '
        Me.EmeloannoDataGridViewTextBoxColumn.DataPropertyName = "eme_loan_no"
        Me.EmeloannoDataGridViewTextBoxColumn.HeaderText = "eme_loan_no"
        Me.EmeloannoDataGridViewTextBoxColumn.Name = "EmeloannoDataGridViewTextBoxColumn"
        Me.EmeloannoDataGridViewTextBoxColumn.Visible = False
        '
        'eme_loan_end_panel
        '
        Me.eme_loan_end_panel.Location = New System.Drawing.Point(3, 641)
        Me.eme_loan_end_panel.Name = "eme_loan_end_panel"
        Me.eme_loan_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.eme_loan_end_panel.TabIndex = 4
        '
        'eme_life_ins_group
        '
        Me.eme_life_ins_group.Controls.Add(Me.eme_life_ins_chk)
        Me.eme_life_ins_group.Controls.Add(Me.eme_life_ins_datalist)
        Me.eme_life_ins_group.Controls.Add(Me.eme_life_ins_all_panel)
        Me.eme_life_ins_group.Location = New System.Drawing.Point(3, 647)
        Me.eme_life_ins_group.Name = "eme_life_ins_group"
        Me.eme_life_ins_group.Size = New System.Drawing.Size(975, 211)
        Me.eme_life_ins_group.TabIndex = 5
        Me.eme_life_ins_group.TabStop = False
        Me.eme_life_ins_group.Text = " もしもの時の生命保険 "
        '
        'eme_life_ins_chk
        '
        Me.eme_life_ins_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_life_ins_chk", True))
        Me.eme_life_ins_chk.AutoSize = True
        Me.eme_life_ins_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_life_ins_chk.Name = "eme_life_ins_chk"
        Me.eme_life_ins_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_life_ins_chk.TabIndex = 0
        Me.eme_life_ins_chk.Text = "該当なし"
        Me.eme_life_ins_chk.UseVisualStyleBackColor = True
        '
        'eme_life_ins_datalist
        '
        Me.eme_life_ins_datalist.AllowUserToResizeRows = False
        Me.eme_life_ins_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_life_ins_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.emelifeins_licompanymno_colum, Me.emelifeins_litypemno_colum, Me.emelifeins_contfsno_colum, Me.emelifeins_insurefsno_colum, Me.emelifeins_recipifsno_colum, Me.emelifeins_litaxmno_colum, Me.emelifeins_contyear_colum, Me.emelifeins_contage_colum, Me.emelifeins_paymentperiod_colum, Me.emelifeins_securityamount_colum, Me.emelifeins_annualpremium_colum, Me.emelifeins_selshouldselmno_colum, Me.emelifeins_sposhouldselmno_colum, Me.emelifeins_seleincapselmno_colum, Me.emelifeins_spoincapselmno_colum, Me.IdDataGridViewTextBoxColumn19, Me.emelifeins_family_no_colum, Me.emelifeins_fami_pat_no_colum, Me.EmelifeinsnoDataGridViewTextBoxColumn})
        Me.eme_life_ins_datalist.DataSource = Me.EmelifeinstblBindingSource
        Me.eme_life_ins_datalist.Location = New System.Drawing.Point(6, 38)
        Me.eme_life_ins_datalist.Name = "eme_life_ins_datalist"
        Me.eme_life_ins_datalist.RowTemplate.Height = 21
        Me.eme_life_ins_datalist.Size = New System.Drawing.Size(963, 130)
        Me.eme_life_ins_datalist.TabIndex = 1
        '
        'emelifeins_licompanymno_colum
        '
        Me.emelifeins_licompanymno_colum.DataPropertyName = "li_company_mno"
        Me.emelifeins_licompanymno_colum.HeaderText = "保険会社名"
        Me.emelifeins_licompanymno_colum.Name = "emelifeins_licompanymno_colum"
        Me.emelifeins_licompanymno_colum.Width = 78
        '
        'emelifeins_litypemno_colum
        '
        Me.emelifeins_litypemno_colum.DataSource = Me.LitypemstBindingSource
        Me.emelifeins_litypemno_colum.DataPropertyName = "li_type_mno"
        Me.emelifeins_litypemno_colum.DisplayMember = "li_type_name"
        Me.emelifeins_litypemno_colum.HeaderText = "保険種類"
        Me.emelifeins_litypemno_colum.Name = "emelifeins_litypemno_colum"
        Me.emelifeins_litypemno_colum.ValueMember = "li_type_name"
        Me.emelifeins_litypemno_colum.Width = 66
        '
        'emelifeins_contfsno_colum
        '
        Me.emelifeins_contfsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emelifeins_contfsno_colum.DataPropertyName = "cont_fs_no"
        Me.emelifeins_contfsno_colum.DisplayMember = "fam_name"
        Me.emelifeins_contfsno_colum.HeaderText = "契約者"
        Me.emelifeins_contfsno_colum.Name = "emelifeins_contfsno_colum"
        Me.emelifeins_contfsno_colum.ValueMember = "fam_name"
        Me.emelifeins_contfsno_colum.Width = 90
        '
        'emelifeins_insurefsno_colum
        '
        Me.emelifeins_insurefsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emelifeins_insurefsno_colum.DataPropertyName = "insure_fs_no"
        Me.emelifeins_insurefsno_colum.DisplayMember = "fam_name"
        Me.emelifeins_insurefsno_colum.HeaderText = "被保険者"
        Me.emelifeins_insurefsno_colum.Name = "emelifeins_insurefsno_colum"
        Me.emelifeins_insurefsno_colum.ValueMember = "fam_name"
        Me.emelifeins_insurefsno_colum.Width = 90
        '
        'emelifeins_recipifsno_colum
        '
        Me.emelifeins_recipifsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emelifeins_recipifsno_colum.DataPropertyName = "recipi_fs_no"
        Me.emelifeins_recipifsno_colum.DisplayMember = "fam_name"
        Me.emelifeins_recipifsno_colum.HeaderText = "受取人"
        Me.emelifeins_recipifsno_colum.Name = "emelifeins_recipifsno_colum"
        Me.emelifeins_recipifsno_colum.ValueMember = "fam_name"
        Me.emelifeins_recipifsno_colum.Width = 90
        '
        'emelifeins_litaxmno_colum
        '
        Me.emelifeins_litaxmno_colum.DataSource = Me.LitaxmstBindingSource
        Me.emelifeins_litaxmno_colum.DataPropertyName = "li_tax_mno"
        Me.emelifeins_litaxmno_colum.DisplayMember = "li_tax"
        Me.emelifeins_litaxmno_colum.HeaderText = "税区分"
        Me.emelifeins_litaxmno_colum.Name = "emelifeins_litaxmno_colum"
        Me.emelifeins_litaxmno_colum.ValueMember = "li_tax"
        Me.emelifeins_litaxmno_colum.Width = 60
        '
        'emelifeins_contyear_colum
        '
        Me.emelifeins_contyear_colum.DataPropertyName = "cont_year"
        Me.emelifeins_contyear_colum.HeaderText = "契約年"
        Me.emelifeins_contyear_colum.Name = "emelifeins_contyear_colum"
        Me.emelifeins_contyear_colum.Width = 60
        '
        'emelifeins_contage_colum
        '
        Me.emelifeins_contage_colum.DataPropertyName = "cont_age"
        Me.emelifeins_contage_colum.HeaderText = "契約年齢"
        Me.emelifeins_contage_colum.Name = "emelifeins_contage_colum"
        Me.emelifeins_contage_colum.Width = 66
        '
        'emelifeins_paymentperiod_colum
        '
        Me.emelifeins_paymentperiod_colum.DataPropertyName = "payment_period"
        Me.emelifeins_paymentperiod_colum.HeaderText = "払込期間"
        Me.emelifeins_paymentperiod_colum.Name = "emelifeins_paymentperiod_colum"
        Me.emelifeins_paymentperiod_colum.Width = 66
        '
        'emelifeins_securityamount_colum
        '
        Me.emelifeins_securityamount_colum.DataPropertyName = "security_amount"
        Me.emelifeins_securityamount_colum.HeaderText = "保険金額"
        Me.emelifeins_securityamount_colum.Name = "emelifeins_securityamount_colum"
        Me.emelifeins_securityamount_colum.Width = 66
        '
        'emelifeins_annualpremium_colum
        '
        Me.emelifeins_annualpremium_colum.DataPropertyName = "annual_premium"
        Me.emelifeins_annualpremium_colum.HeaderText = "年間保険料"
        Me.emelifeins_annualpremium_colum.Name = "emelifeins_annualpremium_colum"
        Me.emelifeins_annualpremium_colum.Width = 78
        '
        'emelifeins_selshouldselmno_colum
        '
        Me.emelifeins_selshouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emelifeins_selshouldselmno_colum.DataPropertyName = "sel_should_sel_mno"
        Me.emelifeins_selshouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emelifeins_selshouldselmno_colum.HeaderText = "本人万が一"
        Me.emelifeins_selshouldselmno_colum.Name = "emelifeins_selshouldselmno_colum"
        Me.emelifeins_selshouldselmno_colum.ValueMember = "if_sel_name"
        Me.emelifeins_selshouldselmno_colum.Width = 78
        '
        'emelifeins_sposhouldselmno_colum
        '
        Me.emelifeins_sposhouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emelifeins_sposhouldselmno_colum.DataPropertyName = "spo_should_sel_mno"
        Me.emelifeins_sposhouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emelifeins_sposhouldselmno_colum.HeaderText = "配偶者万が一"
        Me.emelifeins_sposhouldselmno_colum.Name = "emelifeins_sposhouldselmno_colum"
        Me.emelifeins_sposhouldselmno_colum.ValueMember = "if_sel_name"
        Me.emelifeins_sposhouldselmno_colum.Width = 90
        '
        'emelifeins_seleincapselmno_colum
        '
        Me.emelifeins_seleincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emelifeins_seleincapselmno_colum.DataPropertyName = "sel_incap_sel_mno"
        Me.emelifeins_seleincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emelifeins_seleincapselmno_colum.HeaderText = "本人就労不能"
        Me.emelifeins_seleincapselmno_colum.Name = "emelifeins_seleincapselmno_colum"
        Me.emelifeins_seleincapselmno_colum.ValueMember = "if_sel_name"
        Me.emelifeins_seleincapselmno_colum.Width = 90
        '
        'emelifeins_spoincapselmno_colum
        '
        Me.emelifeins_spoincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emelifeins_spoincapselmno_colum.DataPropertyName = "spo_incap_sel_mno"
        Me.emelifeins_spoincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emelifeins_spoincapselmno_colum.HeaderText = "配偶者就労不能"
        Me.emelifeins_spoincapselmno_colum.Name = "emelifeins_spoincapselmno_colum"
        Me.emelifeins_spoincapselmno_colum.ValueMember = "if_sel_name"
        Me.emelifeins_spoincapselmno_colum.Width = 102
        '
        'IdDataGridViewTextBoxColumn19
        '
        Me.IdDataGridViewTextBoxColumn19.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn19.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn19.Name = "IdDataGridViewTextBoxColumn19"
        Me.IdDataGridViewTextBoxColumn19.Visible = False
        '
        'emelifeins_family_no_colum
        '
        Me.emelifeins_family_no_colum.DataPropertyName = "family_no"
        Me.emelifeins_family_no_colum.HeaderText = "family_no"
        Me.emelifeins_family_no_colum.Name = "emelifeins_family_no_colum"
        Me.emelifeins_family_no_colum.Visible = False
        '
        'emelifeins_fami_pat_no_colum
        '
        Me.emelifeins_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.emelifeins_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.emelifeins_fami_pat_no_colum.Name = "emelifeins_fami_pat_no_colum"
        Me.emelifeins_fami_pat_no_colum.Visible = False
        '
        'EmelifeinsnoDataGridViewTextBoxColumn
        '
        Me.EmelifeinsnoDataGridViewTextBoxColumn.DataPropertyName = "eme_life_ins_no"
        Me.EmelifeinsnoDataGridViewTextBoxColumn.HeaderText = "eme_life_ins_no"
        Me.EmelifeinsnoDataGridViewTextBoxColumn.Name = "EmelifeinsnoDataGridViewTextBoxColumn"
        Me.EmelifeinsnoDataGridViewTextBoxColumn.Visible = False
        '
        'eme_life_ins_all_panel
        '
        Me.eme_life_ins_all_panel.Controls.Add(Me.eme_life_ins_yearall_label)
        Me.eme_life_ins_all_panel.Controls.Add(Me.eme_life_ins_yearall)
        Me.eme_life_ins_all_panel.Controls.Add(Me.eme_life_ins_allyear_label)
        Me.eme_life_ins_all_panel.Controls.Add(Me.eme_life_ins_allyear)
        Me.eme_life_ins_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.eme_life_ins_all_panel.Name = "eme_life_ins_all_panel"
        Me.eme_life_ins_all_panel.Size = New System.Drawing.Size(302, 29)
        Me.eme_life_ins_all_panel.TabIndex = 2
        '
        'eme_life_ins_yearall_label
        '
        Me.eme_life_ins_yearall_label.AutoSize = True
        Me.eme_life_ins_yearall_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_life_ins_yearall_label.Name = "eme_life_ins_yearall_label"
        Me.eme_life_ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_life_ins_yearall_label.TabIndex = 0
        Me.eme_life_ins_yearall_label.Text = "年間合計"
        '
        'eme_life_ins_yearall
        '
        Me.eme_life_ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_life_ins_yearall", True))
        Me.eme_life_ins_yearall.Location = New System.Drawing.Point(55, 3)
        Me.eme_life_ins_yearall.Name = "eme_life_ins_yearall"
        Me.eme_life_ins_yearall.ReadOnly = True
        Me.eme_life_ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_life_ins_yearall.TabIndex = 1
        '
        'eme_life_ins_allyear_label
        '
        Me.eme_life_ins_allyear_label.AutoSize = True
        Me.eme_life_ins_allyear_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_life_ins_allyear_label.Name = "eme_life_ins_allyear_label"
        Me.eme_life_ins_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_life_ins_allyear_label.TabIndex = 2
        Me.eme_life_ins_allyear_label.Text = "合計金額"
        '
        'eme_life_ins_allyear
        '
        Me.eme_life_ins_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_life_ins_all", True))
        Me.eme_life_ins_allyear.Location = New System.Drawing.Point(203, 3)
        Me.eme_life_ins_allyear.Name = "eme_life_ins_allyear"
        Me.eme_life_ins_allyear.ReadOnly = True
        Me.eme_life_ins_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_life_ins_allyear.TabIndex = 3
        '
        'eme_damage_ins_group
        '
        Me.eme_damage_ins_group.Controls.Add(Me.eme_damage_ins_chk)
        Me.eme_damage_ins_group.Controls.Add(Me.eme_damage_ins_datalist)
        Me.eme_damage_ins_group.Controls.Add(Me.eme_damage_ins_all)
        Me.eme_damage_ins_group.Location = New System.Drawing.Point(3, 862)
        Me.eme_damage_ins_group.Name = "eme_damage_ins_group"
        Me.eme_damage_ins_group.Size = New System.Drawing.Size(975, 211)
        Me.eme_damage_ins_group.TabIndex = 6
        Me.eme_damage_ins_group.TabStop = False
        Me.eme_damage_ins_group.Text = " もしもの時の損害保険 "
        '
        'eme_damage_ins_chk
        '
        Me.eme_damage_ins_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_damage_ins_chk", True))
        Me.eme_damage_ins_chk.AutoSize = True
        Me.eme_damage_ins_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_damage_ins_chk.Name = "eme_damage_ins_chk"
        Me.eme_damage_ins_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_damage_ins_chk.TabIndex = 0
        Me.eme_damage_ins_chk.Text = "該当なし"
        Me.eme_damage_ins_chk.UseVisualStyleBackColor = True
        '
        'eme_damage_ins_datalist
        '
        Me.eme_damage_ins_datalist.AllowUserToResizeRows = False
        Me.eme_damage_ins_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_damage_ins_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.emedamageins_dacompanymno_colum, Me.emedamageins_datypemno_colum, Me.emedamageins_contfsno_colum, Me.emedamageins_insurefsno_colum, Me.emedamageins_recipifsno_colum, Me.emedamageins_contyear_colum, Me.emedamageins_contage_colum, Me.emedamageins_paymentperiod_colum, Me.emedamageins_dataxmno_colum, Me.emedamageins_securityamount_colum, Me.emedamageins_annualpremium_colum, Me.emedamageins_selshouldselmno_colum, Me.emedamageins_sposhouldselmno_colum, Me.emedamageins_selincapselmno_colum, Me.emedamageins_spoincapselmno_colum, Me.emedamageins_family_no_colum, Me.emedamageins_fami_pat_no_colum, Me.IdDataGridViewTextBoxColumn17, Me.EmedamageinsnoDataGridViewTextBoxColumn})
        Me.eme_damage_ins_datalist.DataSource = Me.EmedamageinstblBindingSource
        Me.eme_damage_ins_datalist.Location = New System.Drawing.Point(6, 38)
        Me.eme_damage_ins_datalist.Name = "eme_damage_ins_datalist"
        Me.eme_damage_ins_datalist.RowTemplate.Height = 21
        Me.eme_damage_ins_datalist.Size = New System.Drawing.Size(963, 130)
        Me.eme_damage_ins_datalist.TabIndex = 1
        '
        'emedamageins_dacompanymno_colum
        '
        Me.emedamageins_dacompanymno_colum.DataPropertyName = "da_company_mno"
        Me.emedamageins_dacompanymno_colum.HeaderText = "保険会社名"
        Me.emedamageins_dacompanymno_colum.Name = "emedamageins_dacompanymno_colum"
        Me.emedamageins_dacompanymno_colum.Width = 78
        '
        'emedamageins_datypemno_colum
        '
        Me.emedamageins_datypemno_colum.DataSource = Me.DatypemstBindingSource
        Me.emedamageins_datypemno_colum.DataPropertyName = "da_type_mno"
        Me.emedamageins_datypemno_colum.DisplayMember = "da_type_name"
        Me.emedamageins_datypemno_colum.HeaderText = "保険種類"
        Me.emedamageins_datypemno_colum.Name = "emedamageins_datypemno_colum"
        Me.emedamageins_datypemno_colum.ValueMember = "da_type_name"
        Me.emedamageins_datypemno_colum.Width = 66
        '
        'emedamageins_contfsno_colum
        '
        Me.emedamageins_contfsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emedamageins_contfsno_colum.DataPropertyName = "cont_fs_no"
        Me.emedamageins_contfsno_colum.DisplayMember = "fam_name"
        Me.emedamageins_contfsno_colum.HeaderText = "契約者"
        Me.emedamageins_contfsno_colum.Name = "emedamageins_contfsno_colum"
        Me.emedamageins_contfsno_colum.ValueMember = "fam_name"
        Me.emedamageins_contfsno_colum.Width = 90
        '
        'emedamageins_insurefsno_colum
        '
        Me.emedamageins_insurefsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emedamageins_insurefsno_colum.DataPropertyName = "insure_fs_no"
        Me.emedamageins_insurefsno_colum.DisplayMember = "fam_name"
        Me.emedamageins_insurefsno_colum.HeaderText = "被保険者"
        Me.emedamageins_insurefsno_colum.Name = "emedamageins_insurefsno_colum"
        Me.emedamageins_insurefsno_colum.ValueMember = "fam_name"
        Me.emedamageins_insurefsno_colum.Width = 90
        '
        'emedamageins_recipifsno_colum
        '
        Me.emedamageins_recipifsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emedamageins_recipifsno_colum.DataPropertyName = "recipi_fs_no"
        Me.emedamageins_recipifsno_colum.DisplayMember = "fam_name"
        Me.emedamageins_recipifsno_colum.HeaderText = "受取人"
        Me.emedamageins_recipifsno_colum.Name = "emedamageins_recipifsno_colum"
        Me.emedamageins_recipifsno_colum.ValueMember = "fam_name"
        Me.emedamageins_recipifsno_colum.Width = 90
        '
        'emedamageins_contyear_colum
        '
        Me.emedamageins_contyear_colum.DataPropertyName = "cont_year"
        Me.emedamageins_contyear_colum.HeaderText = "契約年"
        Me.emedamageins_contyear_colum.Name = "emedamageins_contyear_colum"
        Me.emedamageins_contyear_colum.Width = 60
        '
        'emedamageins_contage_colum
        '
        Me.emedamageins_contage_colum.DataPropertyName = "cont_age"
        Me.emedamageins_contage_colum.HeaderText = "契約年齢"
        Me.emedamageins_contage_colum.Name = "emedamageins_contage_colum"
        Me.emedamageins_contage_colum.Width = 66
        '
        'emedamageins_paymentperiod_colum
        '
        Me.emedamageins_paymentperiod_colum.DataPropertyName = "payment_period"
        Me.emedamageins_paymentperiod_colum.HeaderText = "払込期間"
        Me.emedamageins_paymentperiod_colum.Name = "emedamageins_paymentperiod_colum"
        Me.emedamageins_paymentperiod_colum.Width = 66
        '
        'emedamageins_dataxmno_colum
        '
        Me.emedamageins_dataxmno_colum.DataPropertyName = "da_tax_mno"
        Me.emedamageins_dataxmno_colum.HeaderText = "税区分"
        Me.emedamageins_dataxmno_colum.Name = "emedamageins_dataxmno_colum"
        Me.emedamageins_dataxmno_colum.Width = 60
        '
        'emedamageins_securityamount_colum
        '
        Me.emedamageins_securityamount_colum.DataPropertyName = "security_amount"
        Me.emedamageins_securityamount_colum.HeaderText = "保険金額"
        Me.emedamageins_securityamount_colum.Name = "emedamageins_securityamount_colum"
        Me.emedamageins_securityamount_colum.Width = 66
        '
        'emedamageins_annualpremium_colum
        '
        Me.emedamageins_annualpremium_colum.DataPropertyName = "annual_premium"
        Me.emedamageins_annualpremium_colum.HeaderText = "年間保険料"
        Me.emedamageins_annualpremium_colum.Name = "emedamageins_annualpremium_colum"
        Me.emedamageins_annualpremium_colum.Width = 78
        '
        'emedamageins_selshouldselmno_colum
        '
        Me.emedamageins_selshouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emedamageins_selshouldselmno_colum.DataPropertyName = "sel_should_sel_mno"
        Me.emedamageins_selshouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emedamageins_selshouldselmno_colum.HeaderText = "本人万が一"
        Me.emedamageins_selshouldselmno_colum.Name = "emedamageins_selshouldselmno_colum"
        Me.emedamageins_selshouldselmno_colum.ValueMember = "if_sel_name"
        Me.emedamageins_selshouldselmno_colum.Width = 78
        '
        'emedamageins_sposhouldselmno_colum
        '
        Me.emedamageins_sposhouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emedamageins_sposhouldselmno_colum.DataPropertyName = "spo_should_sel_mno"
        Me.emedamageins_sposhouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emedamageins_sposhouldselmno_colum.HeaderText = "配偶者万が一"
        Me.emedamageins_sposhouldselmno_colum.Name = "emedamageins_sposhouldselmno_colum"
        Me.emedamageins_sposhouldselmno_colum.ValueMember = "if_sel_name"
        Me.emedamageins_sposhouldselmno_colum.Width = 90
        '
        'emedamageins_selincapselmno_colum
        '
        Me.emedamageins_selincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emedamageins_selincapselmno_colum.DataPropertyName = "sel_incap_sel_mno"
        Me.emedamageins_selincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emedamageins_selincapselmno_colum.HeaderText = "本人就労不能"
        Me.emedamageins_selincapselmno_colum.Name = "emedamageins_selincapselmno_colum"
        Me.emedamageins_selincapselmno_colum.ValueMember = "if_sel_name"
        Me.emedamageins_selincapselmno_colum.Width = 90
        '
        'emedamageins_spoincapselmno_colum
        '
        Me.emedamageins_spoincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emedamageins_spoincapselmno_colum.DataPropertyName = "spo_incap_sel_mno"
        Me.emedamageins_spoincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emedamageins_spoincapselmno_colum.HeaderText = "配偶者就労不能"
        Me.emedamageins_spoincapselmno_colum.Name = "emedamageins_spoincapselmno_colum"
        Me.emedamageins_spoincapselmno_colum.ValueMember = "if_sel_name"
        Me.emedamageins_spoincapselmno_colum.Width = 102
        '
        'emedamageins_family_no_colum
        '
        Me.emedamageins_family_no_colum.DataPropertyName = "family_no"
        Me.emedamageins_family_no_colum.HeaderText = "family_no"
        Me.emedamageins_family_no_colum.Name = "emedamageins_family_no_colum"
        Me.emedamageins_family_no_colum.Visible = False
        '
        'emedamageins_fami_pat_no_colum
        '
        Me.emedamageins_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.emedamageins_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.emedamageins_fami_pat_no_colum.Name = "emedamageins_fami_pat_no_colum"
        Me.emedamageins_fami_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn17
        '
        Me.IdDataGridViewTextBoxColumn17.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn17.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn17.Name = "IdDataGridViewTextBoxColumn17"
        Me.IdDataGridViewTextBoxColumn17.Visible = False
        '
        'EmedamageinsnoDataGridViewTextBoxColumn
        '
        Me.EmedamageinsnoDataGridViewTextBoxColumn.DataPropertyName = "eme_damage_ins_no"
        Me.EmedamageinsnoDataGridViewTextBoxColumn.HeaderText = "eme_damage_ins_no"
        Me.EmedamageinsnoDataGridViewTextBoxColumn.Name = "EmedamageinsnoDataGridViewTextBoxColumn"
        Me.EmedamageinsnoDataGridViewTextBoxColumn.Visible = False
        '
        'eme_damage_ins_all
        '
        Me.eme_damage_ins_all.Controls.Add(Me.eme_damage_ins_yearall_label)
        Me.eme_damage_ins_all.Controls.Add(Me.eme_damage_ins_yearall)
        Me.eme_damage_ins_all.Controls.Add(Me.eme_damage_ins_allyear_label)
        Me.eme_damage_ins_all.Controls.Add(Me.eme_damage_ins_allyear)
        Me.eme_damage_ins_all.Location = New System.Drawing.Point(6, 172)
        Me.eme_damage_ins_all.Name = "eme_damage_ins_all"
        Me.eme_damage_ins_all.Size = New System.Drawing.Size(302, 29)
        Me.eme_damage_ins_all.TabIndex = 2
        '
        'eme_damage_ins_yearall_label
        '
        Me.eme_damage_ins_yearall_label.AutoSize = True
        Me.eme_damage_ins_yearall_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_damage_ins_yearall_label.Name = "eme_damage_ins_yearall_label"
        Me.eme_damage_ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_damage_ins_yearall_label.TabIndex = 0
        Me.eme_damage_ins_yearall_label.Text = "年間合計"
        '
        'eme_damage_ins_yearall
        '
        Me.eme_damage_ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_damege_ins_yearall", True))
        Me.eme_damage_ins_yearall.Location = New System.Drawing.Point(55, 3)
        Me.eme_damage_ins_yearall.Name = "eme_damage_ins_yearall"
        Me.eme_damage_ins_yearall.ReadOnly = True
        Me.eme_damage_ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_damage_ins_yearall.TabIndex = 1
        '
        'eme_damage_ins_allyear_label
        '
        Me.eme_damage_ins_allyear_label.AutoSize = True
        Me.eme_damage_ins_allyear_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_damage_ins_allyear_label.Name = "eme_damage_ins_allyear_label"
        Me.eme_damage_ins_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_damage_ins_allyear_label.TabIndex = 2
        Me.eme_damage_ins_allyear_label.Text = "合計金額"
        '
        'eme_damage_ins_allyear
        '
        Me.eme_damage_ins_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_damega_ins_all", True))
        Me.eme_damage_ins_allyear.Location = New System.Drawing.Point(203, 3)
        Me.eme_damage_ins_allyear.Name = "eme_damage_ins_allyear"
        Me.eme_damage_ins_allyear.ReadOnly = True
        Me.eme_damage_ins_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_damage_ins_allyear.TabIndex = 3
        '
        'eme_damege_ins_end_panel
        '
        Me.eme_damege_ins_end_panel.Location = New System.Drawing.Point(3, 1077)
        Me.eme_damege_ins_end_panel.Name = "eme_damege_ins_end_panel"
        Me.eme_damege_ins_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.eme_damege_ins_end_panel.TabIndex = 7
        '
        'eme_ins_all_panel
        '
        Me.eme_ins_all_panel.Controls.Add(Me.eme_ins_allyearall_label)
        Me.eme_ins_all_panel.Controls.Add(Me.eme_ins_allyearall)
        Me.eme_ins_all_panel.Controls.Add(Me.eme_ins_yearall_label)
        Me.eme_ins_all_panel.Controls.Add(Me.eme_ins_yearall)
        Me.eme_ins_all_panel.Location = New System.Drawing.Point(3, 1083)
        Me.eme_ins_all_panel.Name = "eme_ins_all_panel"
        Me.eme_ins_all_panel.Size = New System.Drawing.Size(302, 29)
        Me.eme_ins_all_panel.TabIndex = 8
        '
        'eme_ins_allyearall_label
        '
        Me.eme_ins_allyearall_label.AutoSize = True
        Me.eme_ins_allyearall_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_ins_allyearall_label.Name = "eme_ins_allyearall_label"
        Me.eme_ins_allyearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_ins_allyearall_label.TabIndex = 0
        Me.eme_ins_allyearall_label.Text = "合計金額"
        '
        'eme_ins_allyearall
        '
        Me.eme_ins_allyearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_ins_all", True))
        Me.eme_ins_allyearall.Location = New System.Drawing.Point(55, 3)
        Me.eme_ins_allyearall.Name = "eme_ins_allyearall"
        Me.eme_ins_allyearall.ReadOnly = True
        Me.eme_ins_allyearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_ins_allyearall.TabIndex = 1
        '
        'eme_ins_yearall_label
        '
        Me.eme_ins_yearall_label.AutoSize = True
        Me.eme_ins_yearall_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_ins_yearall_label.Name = "eme_ins_yearall_label"
        Me.eme_ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_ins_yearall_label.TabIndex = 2
        Me.eme_ins_yearall_label.Text = "年間合計"
        '
        'eme_ins_yearall
        '
        Me.eme_ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_ins_yearall", True))
        Me.eme_ins_yearall.Location = New System.Drawing.Point(203, 3)
        Me.eme_ins_yearall.Name = "eme_ins_yearall"
        Me.eme_ins_yearall.ReadOnly = True
        Me.eme_ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_ins_yearall.TabIndex = 3
        '
        'eme_re_interd_panel
        '
        Me.eme_re_interd_panel.Controls.Add(Me.eme_re_interd_group)
        Me.eme_re_interd_panel.Location = New System.Drawing.Point(3, 1116)
        Me.eme_re_interd_panel.Name = "eme_re_interd_panel"
        Me.eme_re_interd_panel.Size = New System.Drawing.Size(975, 221)
        Me.eme_re_interd_panel.TabIndex = 9
        '
        'eme_re_interd_group
        '
        Me.eme_re_interd_group.Controls.Add(Me.eme_re_interd_chk)
        Me.eme_re_interd_group.Controls.Add(Me.eme_re_interd_datalist)
        Me.eme_re_interd_group.Controls.Add(Me.eme_re_interd_all_panel)
        Me.eme_re_interd_group.Location = New System.Drawing.Point(3, 3)
        Me.eme_re_interd_group.Name = "eme_re_interd_group"
        Me.eme_re_interd_group.Size = New System.Drawing.Size(969, 211)
        Me.eme_re_interd_group.TabIndex = 0
        Me.eme_re_interd_group.TabStop = False
        Me.eme_re_interd_group.Text = " 利子・配当・不動産 "
        '
        'eme_re_interd_chk
        '
        Me.eme_re_interd_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_re_interd_chk", True))
        Me.eme_re_interd_chk.AutoSize = True
        Me.eme_re_interd_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_re_interd_chk.Name = "eme_re_interd_chk"
        Me.eme_re_interd_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_re_interd_chk.TabIndex = 0
        Me.eme_re_interd_chk.Text = "該当なし"
        Me.eme_re_interd_chk.UseVisualStyleBackColor = True
        '
        'eme_re_interd_datalist
        '
        Me.eme_re_interd_datalist.AllowUserToResizeRows = False
        Me.eme_re_interd_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_re_interd_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eme_reinterd_mno_colum, Me.eme_reinterd_fsno_colum, Me.eme_reinterd_startage_colum, Me.eme_reinterd_dispincome_colum, Me.eme_reinterd_endage_colum, Me.eme_reinterd_memo_colum, Me.sel_should_sel_mno, Me.spo_should_sel_mno, Me.sel_incap_sel_mno, Me.spo_incap_sel_mno, Me.eme_reinterd_family_no_colum, Me.eme_reinterd_fami_pat_no_colum, Me.IdDataGridViewTextBoxColumn10, Me.ReinterdnoDataGridViewTextBoxColumn1})
        Me.eme_re_interd_datalist.DataSource = Me.EmereinterdtblBindingSource
        Me.eme_re_interd_datalist.Location = New System.Drawing.Point(6, 38)
        Me.eme_re_interd_datalist.Name = "eme_re_interd_datalist"
        Me.eme_re_interd_datalist.RowTemplate.Height = 21
        Me.eme_re_interd_datalist.Size = New System.Drawing.Size(957, 130)
        Me.eme_re_interd_datalist.TabIndex = 1
        '
        'eme_reinterd_mno_colum
        '
        Me.eme_reinterd_mno_colum.DataSource = Me.ReinterdmstBindingSource
        Me.eme_reinterd_mno_colum.DataPropertyName = "re_interd_mno"
        Me.eme_reinterd_mno_colum.DisplayMember = "re_interd_name"
        Me.eme_reinterd_mno_colum.HeaderText = "種類"
        Me.eme_reinterd_mno_colum.Name = "eme_reinterd_mno_colum"
        Me.eme_reinterd_mno_colum.ValueMember = "re_interd_name"
        Me.eme_reinterd_mno_colum.Width = 60
        '
        'eme_reinterd_fsno_colum
        '
        Me.eme_reinterd_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.eme_reinterd_fsno_colum.DataPropertyName = "re_interd_fs_no"
        Me.eme_reinterd_fsno_colum.DisplayMember = "fam_name"
        Me.eme_reinterd_fsno_colum.HeaderText = "対象者"
        Me.eme_reinterd_fsno_colum.Name = "eme_reinterd_fsno_colum"
        Me.eme_reinterd_fsno_colum.ValueMember = "fam_name"
        Me.eme_reinterd_fsno_colum.Width = 90
        '
        'eme_reinterd_startage_colum
        '
        Me.eme_reinterd_startage_colum.DataPropertyName = "start_age"
        Me.eme_reinterd_startage_colum.HeaderText = "開始年齢"
        Me.eme_reinterd_startage_colum.Name = "eme_reinterd_startage_colum"
        Me.eme_reinterd_startage_colum.Width = 66
        '
        'eme_reinterd_dispincome_colum
        '
        Me.eme_reinterd_dispincome_colum.DataPropertyName = "disp_income"
        Me.eme_reinterd_dispincome_colum.HeaderText = "可処分所得"
        Me.eme_reinterd_dispincome_colum.Name = "eme_reinterd_dispincome_colum"
        Me.eme_reinterd_dispincome_colum.Width = 78
        '
        'eme_reinterd_endage_colum
        '
        Me.eme_reinterd_endage_colum.DataPropertyName = "end_age"
        Me.eme_reinterd_endage_colum.HeaderText = "終了年齢"
        Me.eme_reinterd_endage_colum.Name = "eme_reinterd_endage_colum"
        Me.eme_reinterd_endage_colum.Width = 66
        '
        'eme_reinterd_memo_colum
        '
        Me.eme_reinterd_memo_colum.DataPropertyName = "memo"
        Me.eme_reinterd_memo_colum.HeaderText = "メモ"
        Me.eme_reinterd_memo_colum.Name = "eme_reinterd_memo_colum"
        Me.eme_reinterd_memo_colum.Width = 60
        '
        'sel_should_sel_mno
        '
        Me.sel_should_sel_mno.DataSource = Me.IfselmstBindingSource
        Me.sel_should_sel_mno.DataPropertyName = "sel_should_sel_mno"
        Me.sel_should_sel_mno.DisplayMember = "if_sel_name"
        Me.sel_should_sel_mno.HeaderText = "本人万が一"
        Me.sel_should_sel_mno.Name = "sel_should_sel_mno"
        Me.sel_should_sel_mno.ValueMember = "if_sel_name"
        Me.sel_should_sel_mno.Width = 78
        '
        'spo_should_sel_mno
        '
        Me.spo_should_sel_mno.DataSource = Me.IfselmstBindingSource
        Me.spo_should_sel_mno.DataPropertyName = "spo_should_sel_mno"
        Me.spo_should_sel_mno.DisplayMember = "if_sel_name"
        Me.spo_should_sel_mno.HeaderText = "配偶者万が一"
        Me.spo_should_sel_mno.Name = "spo_should_sel_mno"
        Me.spo_should_sel_mno.ValueMember = "if_sel_name"
        Me.spo_should_sel_mno.Width = 90
        '
        'sel_incap_sel_mno
        '
        Me.sel_incap_sel_mno.DataSource = Me.IfselmstBindingSource
        Me.sel_incap_sel_mno.DataPropertyName = "sel_incap_sel_mno"
        Me.sel_incap_sel_mno.DisplayMember = "if_sel_name"
        Me.sel_incap_sel_mno.HeaderText = "本人就労不能"
        Me.sel_incap_sel_mno.Name = "sel_incap_sel_mno"
        Me.sel_incap_sel_mno.ValueMember = "if_sel_name"
        Me.sel_incap_sel_mno.Width = 90
        '
        'spo_incap_sel_mno
        '
        Me.spo_incap_sel_mno.DataSource = Me.IfselmstBindingSource
        Me.spo_incap_sel_mno.DataPropertyName = "spo_incap_sel_mno"
        Me.spo_incap_sel_mno.DisplayMember = "if_sel_name"
        Me.spo_incap_sel_mno.HeaderText = "配偶者就労不能"
        Me.spo_incap_sel_mno.Name = "spo_incap_sel_mno"
        Me.spo_incap_sel_mno.ValueMember = "if_sel_name"
        Me.spo_incap_sel_mno.Width = 102
        '
        'eme_reinterd_family_no_colum
        '
        Me.eme_reinterd_family_no_colum.DataPropertyName = "family_no"
        Me.eme_reinterd_family_no_colum.HeaderText = "family_no"
        Me.eme_reinterd_family_no_colum.Name = "eme_reinterd_family_no_colum"
        Me.eme_reinterd_family_no_colum.Visible = False
        '
        'eme_reinterd_fami_pat_no_colum
        '
        Me.eme_reinterd_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.eme_reinterd_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.eme_reinterd_fami_pat_no_colum.Name = "eme_reinterd_fami_pat_no_colum"
        Me.eme_reinterd_fami_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn10
        '
        Me.IdDataGridViewTextBoxColumn10.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn10.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn10.Name = "IdDataGridViewTextBoxColumn10"
        Me.IdDataGridViewTextBoxColumn10.Visible = False
        '
        'ReinterdnoDataGridViewTextBoxColumn1
        '
        Me.ReinterdnoDataGridViewTextBoxColumn1.DataPropertyName = "re_interd_no"
        Me.ReinterdnoDataGridViewTextBoxColumn1.HeaderText = "re_interd_no"
        Me.ReinterdnoDataGridViewTextBoxColumn1.Name = "ReinterdnoDataGridViewTextBoxColumn1"
        Me.ReinterdnoDataGridViewTextBoxColumn1.Visible = False
        '
        'eme_re_interd_all_panel
        '
        Me.eme_re_interd_all_panel.Controls.Add(Me.eme_re_interd_allyear_label)
        Me.eme_re_interd_all_panel.Controls.Add(Me.eme_re_interd_allyear)
        Me.eme_re_interd_all_panel.Controls.Add(Me.eme_re_interd_allyear_yen_label)
        Me.eme_re_interd_all_panel.Controls.Add(Me.eme_re_interd_yearall_label)
        Me.eme_re_interd_all_panel.Controls.Add(Me.eme_re_interd_yearall)
        Me.eme_re_interd_all_panel.Controls.Add(Me.eme_re_interd_yearall_yen_label)
        Me.eme_re_interd_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.eme_re_interd_all_panel.Name = "eme_re_interd_all_panel"
        Me.eme_re_interd_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.eme_re_interd_all_panel.TabIndex = 2
        '
        'eme_re_interd_allyear_label
        '
        Me.eme_re_interd_allyear_label.AutoSize = True
        Me.eme_re_interd_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_re_interd_allyear_label.Name = "eme_re_interd_allyear_label"
        Me.eme_re_interd_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_re_interd_allyear_label.TabIndex = 0
        Me.eme_re_interd_allyear_label.Text = "合計金額"
        '
        'eme_re_interd_allyear
        '
        Me.eme_re_interd_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_re_int_all", True))
        Me.eme_re_interd_allyear.Location = New System.Drawing.Point(55, 3)
        Me.eme_re_interd_allyear.Name = "eme_re_interd_allyear"
        Me.eme_re_interd_allyear.ReadOnly = True
        Me.eme_re_interd_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_re_interd_allyear.TabIndex = 1
        '
        'eme_re_interd_allyear_yen_label
        '
        Me.eme_re_interd_allyear_yen_label.AutoSize = True
        Me.eme_re_interd_allyear_yen_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_re_interd_allyear_yen_label.Name = "eme_re_interd_allyear_yen_label"
        Me.eme_re_interd_allyear_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_re_interd_allyear_yen_label.TabIndex = 2
        Me.eme_re_interd_allyear_yen_label.Text = "万円"
        '
        'eme_re_interd_yearall_label
        '
        Me.eme_re_interd_yearall_label.AutoSize = True
        Me.eme_re_interd_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.eme_re_interd_yearall_label.Name = "eme_re_interd_yearall_label"
        Me.eme_re_interd_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_re_interd_yearall_label.TabIndex = 3
        Me.eme_re_interd_yearall_label.Text = "年間合計"
        '
        'eme_re_interd_yearall
        '
        Me.eme_re_interd_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_re_int_yearall", True))
        Me.eme_re_interd_yearall.Location = New System.Drawing.Point(235, 3)
        Me.eme_re_interd_yearall.Name = "eme_re_interd_yearall"
        Me.eme_re_interd_yearall.ReadOnly = True
        Me.eme_re_interd_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_re_interd_yearall.TabIndex = 4
        '
        'eme_re_interd_yearall_yen_label
        '
        Me.eme_re_interd_yearall_yen_label.AutoSize = True
        Me.eme_re_interd_yearall_yen_label.Location = New System.Drawing.Point(331, 7)
        Me.eme_re_interd_yearall_yen_label.Name = "eme_re_interd_yearall_yen_label"
        Me.eme_re_interd_yearall_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_re_interd_yearall_yen_label.TabIndex = 5
        Me.eme_re_interd_yearall_yen_label.Text = "万円"
        '
        'eme_tmp_income_panel
        '
        Me.eme_tmp_income_panel.Controls.Add(Me.eme_tmp_income_group)
        Me.eme_tmp_income_panel.Location = New System.Drawing.Point(3, 1341)
        Me.eme_tmp_income_panel.Name = "eme_tmp_income_panel"
        Me.eme_tmp_income_panel.Size = New System.Drawing.Size(975, 221)
        Me.eme_tmp_income_panel.TabIndex = 10
        '
        'eme_tmp_income_group
        '
        Me.eme_tmp_income_group.Controls.Add(Me.eme_tmp_income_chk)
        Me.eme_tmp_income_group.Controls.Add(Me.eme_tmp_income_datalist)
        Me.eme_tmp_income_group.Controls.Add(Me.eme_tmp_income_all_panel)
        Me.eme_tmp_income_group.Location = New System.Drawing.Point(3, 3)
        Me.eme_tmp_income_group.Name = "eme_tmp_income_group"
        Me.eme_tmp_income_group.Size = New System.Drawing.Size(969, 211)
        Me.eme_tmp_income_group.TabIndex = 0
        Me.eme_tmp_income_group.TabStop = False
        Me.eme_tmp_income_group.Text = " 一時的な収入 "
        '
        'eme_tmp_income_chk
        '
        Me.eme_tmp_income_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_tmp_income_chk", True))
        Me.eme_tmp_income_chk.AutoSize = True
        Me.eme_tmp_income_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_tmp_income_chk.Name = "eme_tmp_income_chk"
        Me.eme_tmp_income_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_tmp_income_chk.TabIndex = 0
        Me.eme_tmp_income_chk.Text = "該当なし"
        Me.eme_tmp_income_chk.UseVisualStyleBackColor = True
        '
        'eme_tmp_income_datalist
        '
        Me.eme_tmp_income_datalist.AllowUserToResizeRows = False
        Me.eme_tmp_income_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_tmp_income_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eme_tmpincome_mno_colum, Me.eme_tmpincome_fsno_colum, Me.eme_tmpincome_startage_colum, Me.eme_tmpincome_dispincome_colum, Me.eme_tmpincome_memo_colum, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn27, Me.eme_tmpincome_family_no_colum, Me.eme_tmpincome_fami_pat_no_colum, Me.TmpimcomenoDataGridViewTextBoxColumn1, Me.EndageDataGridViewTextBoxColumn1})
        Me.eme_tmp_income_datalist.DataSource = Me.EmetmpincometblBindingSource
        Me.eme_tmp_income_datalist.Location = New System.Drawing.Point(6, 38)
        Me.eme_tmp_income_datalist.Name = "eme_tmp_income_datalist"
        Me.eme_tmp_income_datalist.RowTemplate.Height = 21
        Me.eme_tmp_income_datalist.Size = New System.Drawing.Size(957, 130)
        Me.eme_tmp_income_datalist.TabIndex = 1
        '
        'eme_tmpincome_mno_colum
        '
        Me.eme_tmpincome_mno_colum.DataSource = Me.TmpincomemstBindingSource
        Me.eme_tmpincome_mno_colum.DataPropertyName = "tmp_imcome_mno"
        Me.eme_tmpincome_mno_colum.DisplayMember = "tmp_income"
        Me.eme_tmpincome_mno_colum.HeaderText = "種類"
        Me.eme_tmpincome_mno_colum.Name = "eme_tmpincome_mno_colum"
        Me.eme_tmpincome_mno_colum.ValueMember = "tmp_income"
        Me.eme_tmpincome_mno_colum.Width = 60
        '
        'eme_tmpincome_fsno_colum
        '
        Me.eme_tmpincome_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.eme_tmpincome_fsno_colum.DataPropertyName = "tmp_income_fs_no"
        Me.eme_tmpincome_fsno_colum.DisplayMember = "fam_name"
        Me.eme_tmpincome_fsno_colum.HeaderText = "対象者"
        Me.eme_tmpincome_fsno_colum.Name = "eme_tmpincome_fsno_colum"
        Me.eme_tmpincome_fsno_colum.ValueMember = "fam_name"
        Me.eme_tmpincome_fsno_colum.Width = 90
        '
        'eme_tmpincome_startage_colum
        '
        Me.eme_tmpincome_startage_colum.DataPropertyName = "start_age"
        Me.eme_tmpincome_startage_colum.HeaderText = "開始年齢"
        Me.eme_tmpincome_startage_colum.Name = "eme_tmpincome_startage_colum"
        Me.eme_tmpincome_startage_colum.Width = 66
        '
        'eme_tmpincome_dispincome_colum
        '
        Me.eme_tmpincome_dispincome_colum.DataPropertyName = "disp_income"
        Me.eme_tmpincome_dispincome_colum.HeaderText = "可処分所得"
        Me.eme_tmpincome_dispincome_colum.Name = "eme_tmpincome_dispincome_colum"
        Me.eme_tmpincome_dispincome_colum.Width = 78
        '
        'eme_tmpincome_memo_colum
        '
        Me.eme_tmpincome_memo_colum.DataPropertyName = "memo"
        Me.eme_tmpincome_memo_colum.HeaderText = "メモ"
        Me.eme_tmpincome_memo_colum.Name = "eme_tmpincome_memo_colum"
        Me.eme_tmpincome_memo_colum.Width = 60
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "sel_should_sel_mno"
        Me.DataGridViewTextBoxColumn15.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn15.HeaderText = "本人万が一"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn15.Width = 78
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "spo_should_sel_mno"
        Me.DataGridViewTextBoxColumn16.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn16.HeaderText = "配偶者万が一"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "sel_incap_sel_mno"
        Me.DataGridViewTextBoxColumn17.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn17.HeaderText = "本人就労不能"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn17.Width = 90
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "spo_incap_sel_mno"
        Me.DataGridViewTextBoxColumn18.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn18.HeaderText = "配偶者就労不能"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn18.Width = 102
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn27.HeaderText = "id"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'eme_tmpincome_family_no_colum
        '
        Me.eme_tmpincome_family_no_colum.DataPropertyName = "family_no"
        Me.eme_tmpincome_family_no_colum.HeaderText = "family_no"
        Me.eme_tmpincome_family_no_colum.Name = "eme_tmpincome_family_no_colum"
        Me.eme_tmpincome_family_no_colum.Visible = False
        '
        'eme_tmpincome_fami_pat_no_colum
        '
        Me.eme_tmpincome_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.eme_tmpincome_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.eme_tmpincome_fami_pat_no_colum.Name = "eme_tmpincome_fami_pat_no_colum"
        Me.eme_tmpincome_fami_pat_no_colum.Visible = False
        '
        'TmpimcomenoDataGridViewTextBoxColumn1
        '
        Me.TmpimcomenoDataGridViewTextBoxColumn1.DataPropertyName = "tmp_imcome_no"
        Me.TmpimcomenoDataGridViewTextBoxColumn1.HeaderText = "tmp_imcome_no"
        Me.TmpimcomenoDataGridViewTextBoxColumn1.Name = "TmpimcomenoDataGridViewTextBoxColumn1"
        Me.TmpimcomenoDataGridViewTextBoxColumn1.Visible = False
        '
        'EndageDataGridViewTextBoxColumn1
        '
        Me.EndageDataGridViewTextBoxColumn1.DataPropertyName = "end_age"
        Me.EndageDataGridViewTextBoxColumn1.HeaderText = "終了年齢"
        Me.EndageDataGridViewTextBoxColumn1.Name = "EndageDataGridViewTextBoxColumn1"
        Me.EndageDataGridViewTextBoxColumn1.Visible = False
        '
        'eme_tmp_income_all_panel
        '
        Me.eme_tmp_income_all_panel.Controls.Add(Me.eme_tmp_income_allyear_label)
        Me.eme_tmp_income_all_panel.Controls.Add(Me.eme_tmp_income_allyear)
        Me.eme_tmp_income_all_panel.Controls.Add(Me.eme_tmp_income_allyear_yen_label)
        Me.eme_tmp_income_all_panel.Controls.Add(Me.eme_tmp_income_yearall_label)
        Me.eme_tmp_income_all_panel.Controls.Add(Me.eme_tmp_income_yearall)
        Me.eme_tmp_income_all_panel.Controls.Add(Me.eme_tmp_income_yearall_yen_label)
        Me.eme_tmp_income_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.eme_tmp_income_all_panel.Name = "eme_tmp_income_all_panel"
        Me.eme_tmp_income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.eme_tmp_income_all_panel.TabIndex = 2
        '
        'eme_tmp_income_allyear_label
        '
        Me.eme_tmp_income_allyear_label.AutoSize = True
        Me.eme_tmp_income_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_tmp_income_allyear_label.Name = "eme_tmp_income_allyear_label"
        Me.eme_tmp_income_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_tmp_income_allyear_label.TabIndex = 0
        Me.eme_tmp_income_allyear_label.Text = "合計金額"
        '
        'eme_tmp_income_allyear
        '
        Me.eme_tmp_income_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_tmp_all", True))
        Me.eme_tmp_income_allyear.Location = New System.Drawing.Point(55, 3)
        Me.eme_tmp_income_allyear.Name = "eme_tmp_income_allyear"
        Me.eme_tmp_income_allyear.ReadOnly = True
        Me.eme_tmp_income_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_tmp_income_allyear.TabIndex = 1
        '
        'eme_tmp_income_allyear_yen_label
        '
        Me.eme_tmp_income_allyear_yen_label.AutoSize = True
        Me.eme_tmp_income_allyear_yen_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_tmp_income_allyear_yen_label.Name = "eme_tmp_income_allyear_yen_label"
        Me.eme_tmp_income_allyear_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_tmp_income_allyear_yen_label.TabIndex = 2
        Me.eme_tmp_income_allyear_yen_label.Text = "万円"
        '
        'eme_tmp_income_yearall_label
        '
        Me.eme_tmp_income_yearall_label.AutoSize = True
        Me.eme_tmp_income_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.eme_tmp_income_yearall_label.Name = "eme_tmp_income_yearall_label"
        Me.eme_tmp_income_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_tmp_income_yearall_label.TabIndex = 3
        Me.eme_tmp_income_yearall_label.Text = "年間合計"
        '
        'eme_tmp_income_yearall
        '
        Me.eme_tmp_income_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_tmp_yearall", True))
        Me.eme_tmp_income_yearall.Location = New System.Drawing.Point(235, 3)
        Me.eme_tmp_income_yearall.Name = "eme_tmp_income_yearall"
        Me.eme_tmp_income_yearall.ReadOnly = True
        Me.eme_tmp_income_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_tmp_income_yearall.TabIndex = 4
        '
        'eme_tmp_income_yearall_yen_label
        '
        Me.eme_tmp_income_yearall_yen_label.AutoSize = True
        Me.eme_tmp_income_yearall_yen_label.Location = New System.Drawing.Point(331, 7)
        Me.eme_tmp_income_yearall_yen_label.Name = "eme_tmp_income_yearall_yen_label"
        Me.eme_tmp_income_yearall_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_tmp_income_yearall_yen_label.TabIndex = 5
        Me.eme_tmp_income_yearall_yen_label.Text = "万円"
        '
        'eme_tmp_income_end_panel
        '
        Me.eme_tmp_income_end_panel.Location = New System.Drawing.Point(3, 1566)
        Me.eme_tmp_income_end_panel.Name = "eme_tmp_income_end_panel"
        Me.eme_tmp_income_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.eme_tmp_income_end_panel.TabIndex = 11
        '
        'eme_ano_income_panel
        '
        Me.eme_ano_income_panel.Controls.Add(Me.eme_ano_income_group)
        Me.eme_ano_income_panel.Location = New System.Drawing.Point(3, 1572)
        Me.eme_ano_income_panel.Name = "eme_ano_income_panel"
        Me.eme_ano_income_panel.Size = New System.Drawing.Size(975, 221)
        Me.eme_ano_income_panel.TabIndex = 12
        '
        'eme_ano_income_group
        '
        Me.eme_ano_income_group.Controls.Add(Me.eme_ano_income_chk)
        Me.eme_ano_income_group.Controls.Add(Me.eme_ano_income_datalist)
        Me.eme_ano_income_group.Controls.Add(Me.eme_ano_income_all_panel)
        Me.eme_ano_income_group.Location = New System.Drawing.Point(3, 3)
        Me.eme_ano_income_group.Name = "eme_ano_income_group"
        Me.eme_ano_income_group.Size = New System.Drawing.Size(969, 211)
        Me.eme_ano_income_group.TabIndex = 0
        Me.eme_ano_income_group.TabStop = False
        Me.eme_ano_income_group.Text = " その他収入 "
        '
        'eme_ano_income_chk
        '
        Me.eme_ano_income_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_ano_income_chk", True))
        Me.eme_ano_income_chk.AutoSize = True
        Me.eme_ano_income_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_ano_income_chk.Name = "eme_ano_income_chk"
        Me.eme_ano_income_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_ano_income_chk.TabIndex = 0
        Me.eme_ano_income_chk.Text = "該当なし"
        Me.eme_ano_income_chk.UseVisualStyleBackColor = True
        '
        'eme_ano_income_datalist
        '
        Me.eme_ano_income_datalist.AllowUserToResizeRows = False
        Me.eme_ano_income_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_ano_income_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.eme_anoincome_name_colum, Me.eme_anoincome_fsno_colum, Me.eme_anoincome_startage_colum, Me.eme_anoincome_dispincome_colum, Me.eme_anoincome_endage_colum, Me.eme_anoincome_memo_colum, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.eme_anoincome_family_no_colum, Me.eme_anoincome_fami_pat_no_colum, Me.IdDataGridViewTextBoxColumn23, Me.AnoimcomenoDataGridViewTextBoxColumn1})
        Me.eme_ano_income_datalist.DataSource = Me.EmeanoincometblBindingSource
        Me.eme_ano_income_datalist.Location = New System.Drawing.Point(6, 38)
        Me.eme_ano_income_datalist.Name = "eme_ano_income_datalist"
        Me.eme_ano_income_datalist.RowTemplate.Height = 21
        Me.eme_ano_income_datalist.Size = New System.Drawing.Size(957, 130)
        Me.eme_ano_income_datalist.TabIndex = 1
        '
        'eme_anoincome_name_colum
        '
        Me.eme_anoincome_name_colum.DataPropertyName = "ano_imcome_mno"
        Me.eme_anoincome_name_colum.HeaderText = "収入名"
        Me.eme_anoincome_name_colum.Name = "eme_anoincome_name_colum"
        Me.eme_anoincome_name_colum.Width = 60
        '
        'eme_anoincome_fsno_colum
        '
        Me.eme_anoincome_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.eme_anoincome_fsno_colum.DataPropertyName = "ano_income_fs_no"
        Me.eme_anoincome_fsno_colum.DisplayMember = "fam_name"
        Me.eme_anoincome_fsno_colum.HeaderText = "対象者"
        Me.eme_anoincome_fsno_colum.Name = "eme_anoincome_fsno_colum"
        Me.eme_anoincome_fsno_colum.ValueMember = "fam_name"
        Me.eme_anoincome_fsno_colum.Width = 90
        '
        'eme_anoincome_startage_colum
        '
        Me.eme_anoincome_startage_colum.DataPropertyName = "start_age"
        Me.eme_anoincome_startage_colum.HeaderText = "開始年齢"
        Me.eme_anoincome_startage_colum.Name = "eme_anoincome_startage_colum"
        Me.eme_anoincome_startage_colum.Width = 66
        '
        'eme_anoincome_dispincome_colum
        '
        Me.eme_anoincome_dispincome_colum.DataPropertyName = "disp_income"
        Me.eme_anoincome_dispincome_colum.HeaderText = "可処分所得"
        Me.eme_anoincome_dispincome_colum.Name = "eme_anoincome_dispincome_colum"
        Me.eme_anoincome_dispincome_colum.Width = 78
        '
        'eme_anoincome_endage_colum
        '
        Me.eme_anoincome_endage_colum.DataPropertyName = "end_age"
        Me.eme_anoincome_endage_colum.HeaderText = "終了年齢"
        Me.eme_anoincome_endage_colum.Name = "eme_anoincome_endage_colum"
        Me.eme_anoincome_endage_colum.Width = 66
        '
        'eme_anoincome_memo_colum
        '
        Me.eme_anoincome_memo_colum.DataPropertyName = "memo"
        Me.eme_anoincome_memo_colum.HeaderText = "メモ"
        Me.eme_anoincome_memo_colum.Name = "eme_anoincome_memo_colum"
        Me.eme_anoincome_memo_colum.Width = 60
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "sel_should_sel_mno"
        Me.DataGridViewTextBoxColumn23.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn23.HeaderText = "本人万が一"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn23.Width = 78
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "spo_should_sel_mno"
        Me.DataGridViewTextBoxColumn24.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn24.HeaderText = "配偶者万が一"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn24.Width = 90
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "sel_incap_sel_mno"
        Me.DataGridViewTextBoxColumn25.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn25.HeaderText = "本人就労不能"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn25.Width = 90
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataSource = Me.IfselmstBindingSource
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "spo_incap_sel_mno"
        Me.DataGridViewTextBoxColumn26.DisplayMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn26.HeaderText = "配偶者就労不能"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ValueMember = "if_sel_name"
        Me.DataGridViewTextBoxColumn26.Width = 102
        '
        'eme_anoincome_family_no_colum
        '
        Me.eme_anoincome_family_no_colum.DataPropertyName = "family_no"
        Me.eme_anoincome_family_no_colum.HeaderText = "family_no"
        Me.eme_anoincome_family_no_colum.Name = "eme_anoincome_family_no_colum"
        Me.eme_anoincome_family_no_colum.Visible = False
        '
        'eme_anoincome_fami_pat_no_colum
        '
        Me.eme_anoincome_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.eme_anoincome_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.eme_anoincome_fami_pat_no_colum.Name = "eme_anoincome_fami_pat_no_colum"
        Me.eme_anoincome_fami_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn23
        '
        Me.IdDataGridViewTextBoxColumn23.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn23.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn23.Name = "IdDataGridViewTextBoxColumn23"
        Me.IdDataGridViewTextBoxColumn23.Visible = False
        '
        'AnoimcomenoDataGridViewTextBoxColumn1
        '
        Me.AnoimcomenoDataGridViewTextBoxColumn1.DataPropertyName = "ano_imcome_no"
        Me.AnoimcomenoDataGridViewTextBoxColumn1.HeaderText = "ano_imcome_no"
        Me.AnoimcomenoDataGridViewTextBoxColumn1.Name = "AnoimcomenoDataGridViewTextBoxColumn1"
        Me.AnoimcomenoDataGridViewTextBoxColumn1.Visible = False
        '
        'eme_ano_income_all_panel
        '
        Me.eme_ano_income_all_panel.Controls.Add(Me.eme_ano_income_allyear_label)
        Me.eme_ano_income_all_panel.Controls.Add(Me.eme_ano_income_allyear)
        Me.eme_ano_income_all_panel.Controls.Add(Me.eme_ano_income_allyear_yen_label)
        Me.eme_ano_income_all_panel.Controls.Add(Me.eme_ano_income_yearall_label)
        Me.eme_ano_income_all_panel.Controls.Add(Me.eme_ano_income_yearall)
        Me.eme_ano_income_all_panel.Controls.Add(Me.eme_ano_income_yearall_yen_label)
        Me.eme_ano_income_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.eme_ano_income_all_panel.Name = "eme_ano_income_all_panel"
        Me.eme_ano_income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.eme_ano_income_all_panel.TabIndex = 2
        '
        'eme_ano_income_allyear_label
        '
        Me.eme_ano_income_allyear_label.AutoSize = True
        Me.eme_ano_income_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_ano_income_allyear_label.Name = "eme_ano_income_allyear_label"
        Me.eme_ano_income_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_ano_income_allyear_label.TabIndex = 0
        Me.eme_ano_income_allyear_label.Text = "合計金額"
        '
        'eme_ano_income_allyear
        '
        Me.eme_ano_income_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_ano_all", True))
        Me.eme_ano_income_allyear.Location = New System.Drawing.Point(55, 3)
        Me.eme_ano_income_allyear.Name = "eme_ano_income_allyear"
        Me.eme_ano_income_allyear.ReadOnly = True
        Me.eme_ano_income_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_ano_income_allyear.TabIndex = 1
        '
        'eme_ano_income_allyear_yen_label
        '
        Me.eme_ano_income_allyear_yen_label.AutoSize = True
        Me.eme_ano_income_allyear_yen_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_ano_income_allyear_yen_label.Name = "eme_ano_income_allyear_yen_label"
        Me.eme_ano_income_allyear_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_ano_income_allyear_yen_label.TabIndex = 2
        Me.eme_ano_income_allyear_yen_label.Text = "万円"
        '
        'eme_ano_income_yearall_label
        '
        Me.eme_ano_income_yearall_label.AutoSize = True
        Me.eme_ano_income_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.eme_ano_income_yearall_label.Name = "eme_ano_income_yearall_label"
        Me.eme_ano_income_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_ano_income_yearall_label.TabIndex = 3
        Me.eme_ano_income_yearall_label.Text = "年間合計"
        '
        'eme_ano_income_yearall
        '
        Me.eme_ano_income_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_ano_yearall", True))
        Me.eme_ano_income_yearall.Location = New System.Drawing.Point(235, 3)
        Me.eme_ano_income_yearall.Name = "eme_ano_income_yearall"
        Me.eme_ano_income_yearall.ReadOnly = True
        Me.eme_ano_income_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_ano_income_yearall.TabIndex = 4
        '
        'eme_ano_income_yearall_yen_label
        '
        Me.eme_ano_income_yearall_yen_label.AutoSize = True
        Me.eme_ano_income_yearall_yen_label.Location = New System.Drawing.Point(331, 7)
        Me.eme_ano_income_yearall_yen_label.Name = "eme_ano_income_yearall_yen_label"
        Me.eme_ano_income_yearall_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_ano_income_yearall_yen_label.TabIndex = 5
        Me.eme_ano_income_yearall_yen_label.Text = "万円"
        '
        'eme_ano_income_end_panel
        '
        Me.eme_ano_income_end_panel.Location = New System.Drawing.Point(3, 1797)
        Me.eme_ano_income_end_panel.Name = "eme_ano_income_end_panel"
        Me.eme_ano_income_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.eme_ano_income_end_panel.TabIndex = 13
        '
        'eme_soc_ins_panel
        '
        Me.eme_soc_ins_panel.Controls.Add(Me.eme_soc_ins_group)
        Me.eme_soc_ins_panel.Location = New System.Drawing.Point(3, 1803)
        Me.eme_soc_ins_panel.Name = "eme_soc_ins_panel"
        Me.eme_soc_ins_panel.Size = New System.Drawing.Size(975, 221)
        Me.eme_soc_ins_panel.TabIndex = 14
        '
        'eme_soc_ins_group
        '
        Me.eme_soc_ins_group.Controls.Add(Me.eme_soc_ins_chk)
        Me.eme_soc_ins_group.Controls.Add(Me.eme_soc_ins_datalist)
        Me.eme_soc_ins_group.Controls.Add(Me.eme_soc_ins_all_panel)
        Me.eme_soc_ins_group.Location = New System.Drawing.Point(3, 3)
        Me.eme_soc_ins_group.Name = "eme_soc_ins_group"
        Me.eme_soc_ins_group.Size = New System.Drawing.Size(969, 211)
        Me.eme_soc_ins_group.TabIndex = 0
        Me.eme_soc_ins_group.TabStop = False
        Me.eme_soc_ins_group.Text = " 社会保険 "
        '
        'eme_soc_ins_chk
        '
        Me.eme_soc_ins_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_soc_ins_chk", True))
        Me.eme_soc_ins_chk.AutoSize = True
        Me.eme_soc_ins_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_soc_ins_chk.Name = "eme_soc_ins_chk"
        Me.eme_soc_ins_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_soc_ins_chk.TabIndex = 0
        Me.eme_soc_ins_chk.Text = "該当なし"
        Me.eme_soc_ins_chk.UseVisualStyleBackColor = True
        '
        'eme_soc_ins_datalist
        '
        Me.eme_soc_ins_datalist.AllowUserToResizeRows = False
        Me.eme_soc_ins_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_soc_ins_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.emesocins_fsno_colum, Me.emesocins_socinsval_colum, Me.emesocins_growthrate_colum, Me.emesocins_startage_colum, Me.emesocins_endage_colum, Me.emesocins_selshouldselmno_colum, Me.emesocins_sposhouldselmno_colum, Me.emesocins_selincapselmno_colum, Me.emesocins_spoincapselmno_colum, Me.emesocins_family_no_colum, Me.emesocins_fami_pat_no_colum, Me.IdDataGridViewTextBoxColumn47, Me.SocinsnoDataGridViewTextBoxColumn1})
        Me.eme_soc_ins_datalist.DataSource = Me.EmesocinstblBindingSource
        Me.eme_soc_ins_datalist.Location = New System.Drawing.Point(6, 38)
        Me.eme_soc_ins_datalist.Name = "eme_soc_ins_datalist"
        Me.eme_soc_ins_datalist.RowTemplate.Height = 21
        Me.eme_soc_ins_datalist.Size = New System.Drawing.Size(957, 130)
        Me.eme_soc_ins_datalist.TabIndex = 1
        '
        'emesocins_fsno_colum
        '
        Me.emesocins_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emesocins_fsno_colum.DataPropertyName = "soc_ins_fs_no"
        Me.emesocins_fsno_colum.DisplayMember = "fam_name"
        Me.emesocins_fsno_colum.HeaderText = "対象者"
        Me.emesocins_fsno_colum.Name = "emesocins_fsno_colum"
        Me.emesocins_fsno_colum.ValueMember = "fam_name"
        Me.emesocins_fsno_colum.Width = 90
        '
        'emesocins_socinsval_colum
        '
        Me.emesocins_socinsval_colum.DataPropertyName = "soc_ins_val"
        Me.emesocins_socinsval_colum.HeaderText = "社会保険料"
        Me.emesocins_socinsval_colum.Name = "emesocins_socinsval_colum"
        Me.emesocins_socinsval_colum.Width = 78
        '
        'emesocins_growthrate_colum
        '
        Me.emesocins_growthrate_colum.DataPropertyName = "growth_rate"
        Me.emesocins_growthrate_colum.HeaderText = "上昇率"
        Me.emesocins_growthrate_colum.Name = "emesocins_growthrate_colum"
        Me.emesocins_growthrate_colum.Width = 60
        '
        'emesocins_startage_colum
        '
        Me.emesocins_startage_colum.DataPropertyName = "start_age"
        Me.emesocins_startage_colum.HeaderText = "開始年齢"
        Me.emesocins_startage_colum.Name = "emesocins_startage_colum"
        Me.emesocins_startage_colum.Width = 66
        '
        'emesocins_endage_colum
        '
        Me.emesocins_endage_colum.DataPropertyName = "end_age"
        Me.emesocins_endage_colum.HeaderText = "終了年齢"
        Me.emesocins_endage_colum.Name = "emesocins_endage_colum"
        Me.emesocins_endage_colum.Width = 66
        '
        'emesocins_selshouldselmno_colum
        '
        Me.emesocins_selshouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emesocins_selshouldselmno_colum.DataPropertyName = "sel_should_sel_mno"
        Me.emesocins_selshouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emesocins_selshouldselmno_colum.HeaderText = "本人万が一"
        Me.emesocins_selshouldselmno_colum.Name = "emesocins_selshouldselmno_colum"
        Me.emesocins_selshouldselmno_colum.ValueMember = "if_sel_name"
        Me.emesocins_selshouldselmno_colum.Width = 78
        '
        'emesocins_sposhouldselmno_colum
        '
        Me.emesocins_sposhouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emesocins_sposhouldselmno_colum.DataPropertyName = "spo_should_sel_mno"
        Me.emesocins_sposhouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emesocins_sposhouldselmno_colum.HeaderText = "配偶者万が一"
        Me.emesocins_sposhouldselmno_colum.Name = "emesocins_sposhouldselmno_colum"
        Me.emesocins_sposhouldselmno_colum.ValueMember = "if_sel_name"
        Me.emesocins_sposhouldselmno_colum.Width = 90
        '
        'emesocins_selincapselmno_colum
        '
        Me.emesocins_selincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emesocins_selincapselmno_colum.DataPropertyName = "sel_incap_sel_mno"
        Me.emesocins_selincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emesocins_selincapselmno_colum.HeaderText = "本人就労不能"
        Me.emesocins_selincapselmno_colum.Name = "emesocins_selincapselmno_colum"
        Me.emesocins_selincapselmno_colum.ValueMember = "if_sel_name"
        Me.emesocins_selincapselmno_colum.Width = 90
        '
        'emesocins_spoincapselmno_colum
        '
        Me.emesocins_spoincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emesocins_spoincapselmno_colum.DataPropertyName = "spo_incap_sel_mno"
        Me.emesocins_spoincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emesocins_spoincapselmno_colum.HeaderText = "配偶者就労不能"
        Me.emesocins_spoincapselmno_colum.Name = "emesocins_spoincapselmno_colum"
        Me.emesocins_spoincapselmno_colum.ValueMember = "if_sel_name"
        Me.emesocins_spoincapselmno_colum.Width = 102
        '
        'emesocins_family_no_colum
        '
        Me.emesocins_family_no_colum.DataPropertyName = "family_no"
        Me.emesocins_family_no_colum.HeaderText = "family_no"
        Me.emesocins_family_no_colum.Name = "emesocins_family_no_colum"
        Me.emesocins_family_no_colum.Visible = False
        '
        'emesocins_fami_pat_no_colum
        '
        Me.emesocins_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.emesocins_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.emesocins_fami_pat_no_colum.Name = "emesocins_fami_pat_no_colum"
        Me.emesocins_fami_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn47
        '
        Me.IdDataGridViewTextBoxColumn47.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn47.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn47.Name = "IdDataGridViewTextBoxColumn47"
        Me.IdDataGridViewTextBoxColumn47.Visible = False
        '
        'SocinsnoDataGridViewTextBoxColumn1
        '
        Me.SocinsnoDataGridViewTextBoxColumn1.DataPropertyName = "soc_ins_no"
        Me.SocinsnoDataGridViewTextBoxColumn1.HeaderText = "soc_ins_no"
        Me.SocinsnoDataGridViewTextBoxColumn1.Name = "SocinsnoDataGridViewTextBoxColumn1"
        Me.SocinsnoDataGridViewTextBoxColumn1.Visible = False
        '
        'eme_soc_ins_all_panel
        '
        Me.eme_soc_ins_all_panel.Controls.Add(Me.eme_soc_ins_allyear_label)
        Me.eme_soc_ins_all_panel.Controls.Add(Me.eme_soc_ins_allyear)
        Me.eme_soc_ins_all_panel.Controls.Add(Me.eme_soc_ins_allyear_yen_label)
        Me.eme_soc_ins_all_panel.Controls.Add(Me.eme_soc_ins_yearall_label)
        Me.eme_soc_ins_all_panel.Controls.Add(Me.eme_soc_ins_yearall)
        Me.eme_soc_ins_all_panel.Controls.Add(Me.eme_soc_incs_yearall_yen_label)
        Me.eme_soc_ins_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.eme_soc_ins_all_panel.Name = "eme_soc_ins_all_panel"
        Me.eme_soc_ins_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.eme_soc_ins_all_panel.TabIndex = 2
        '
        'eme_soc_ins_allyear_label
        '
        Me.eme_soc_ins_allyear_label.AutoSize = True
        Me.eme_soc_ins_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_soc_ins_allyear_label.Name = "eme_soc_ins_allyear_label"
        Me.eme_soc_ins_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_soc_ins_allyear_label.TabIndex = 0
        Me.eme_soc_ins_allyear_label.Text = "合計金額"
        '
        'eme_soc_ins_allyear
        '
        Me.eme_soc_ins_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_soc_ins_all", True))
        Me.eme_soc_ins_allyear.Location = New System.Drawing.Point(55, 3)
        Me.eme_soc_ins_allyear.Name = "eme_soc_ins_allyear"
        Me.eme_soc_ins_allyear.ReadOnly = True
        Me.eme_soc_ins_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_soc_ins_allyear.TabIndex = 1
        '
        'eme_soc_ins_allyear_yen_label
        '
        Me.eme_soc_ins_allyear_yen_label.AutoSize = True
        Me.eme_soc_ins_allyear_yen_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_soc_ins_allyear_yen_label.Name = "eme_soc_ins_allyear_yen_label"
        Me.eme_soc_ins_allyear_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_soc_ins_allyear_yen_label.TabIndex = 2
        Me.eme_soc_ins_allyear_yen_label.Text = "万円"
        '
        'eme_soc_ins_yearall_label
        '
        Me.eme_soc_ins_yearall_label.AutoSize = True
        Me.eme_soc_ins_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.eme_soc_ins_yearall_label.Name = "eme_soc_ins_yearall_label"
        Me.eme_soc_ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_soc_ins_yearall_label.TabIndex = 3
        Me.eme_soc_ins_yearall_label.Text = "年間合計"
        '
        'eme_soc_ins_yearall
        '
        Me.eme_soc_ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_soc_ins_yearall", True))
        Me.eme_soc_ins_yearall.Location = New System.Drawing.Point(235, 3)
        Me.eme_soc_ins_yearall.Name = "eme_soc_ins_yearall"
        Me.eme_soc_ins_yearall.ReadOnly = True
        Me.eme_soc_ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_soc_ins_yearall.TabIndex = 4
        '
        'eme_soc_incs_yearall_yen_label
        '
        Me.eme_soc_incs_yearall_yen_label.AutoSize = True
        Me.eme_soc_incs_yearall_yen_label.Location = New System.Drawing.Point(331, 7)
        Me.eme_soc_incs_yearall_yen_label.Name = "eme_soc_incs_yearall_yen_label"
        Me.eme_soc_incs_yearall_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_soc_incs_yearall_yen_label.TabIndex = 5
        Me.eme_soc_incs_yearall_yen_label.Text = "万円"
        '
        'eme_tax_panel
        '
        Me.eme_tax_panel.Controls.Add(Me.eme_tax_group)
        Me.eme_tax_panel.Location = New System.Drawing.Point(3, 2028)
        Me.eme_tax_panel.Name = "eme_tax_panel"
        Me.eme_tax_panel.Size = New System.Drawing.Size(975, 221)
        Me.eme_tax_panel.TabIndex = 15
        '
        'eme_tax_group
        '
        Me.eme_tax_group.Controls.Add(Me.eme_tax_chk)
        Me.eme_tax_group.Controls.Add(Me.eme_tax_datalist)
        Me.eme_tax_group.Controls.Add(Me.eme_tax_all_panel)
        Me.eme_tax_group.Location = New System.Drawing.Point(3, 3)
        Me.eme_tax_group.Name = "eme_tax_group"
        Me.eme_tax_group.Size = New System.Drawing.Size(969, 211)
        Me.eme_tax_group.TabIndex = 0
        Me.eme_tax_group.TabStop = False
        Me.eme_tax_group.Text = " 税金 "
        '
        'eme_tax_chk
        '
        Me.eme_tax_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "eme_tax_chk", True))
        Me.eme_tax_chk.AutoSize = True
        Me.eme_tax_chk.Location = New System.Drawing.Point(6, 20)
        Me.eme_tax_chk.Name = "eme_tax_chk"
        Me.eme_tax_chk.Size = New System.Drawing.Size(65, 16)
        Me.eme_tax_chk.TabIndex = 0
        Me.eme_tax_chk.Text = "該当なし"
        Me.eme_tax_chk.UseVisualStyleBackColor = True
        '
        'eme_tax_datalist
        '
        Me.eme_tax_datalist.AllowUserToResizeRows = False
        Me.eme_tax_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eme_tax_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.emetax_fsno_colum, Me.emetax_taxval_colum, Me.emetax_growthrate_colum, Me.emetax_startage_colum, Me.emetax_endage_colum, Me.emetax_selshouldselmno_colum, Me.emetax_sposhouldselmno_colum, Me.emetax_selincapselmno_colum, Me.emetax_spoincapselmno_colum, Me.emetax_family_no_colum, Me.emetax_fami_pat_no_colum, Me.IdDataGridViewTextBoxColumn48, Me.TaxnoDataGridViewTextBoxColumn1})
        Me.eme_tax_datalist.DataSource = Me.EmetaxtblBindingSource
        Me.eme_tax_datalist.Location = New System.Drawing.Point(6, 38)
        Me.eme_tax_datalist.Name = "eme_tax_datalist"
        Me.eme_tax_datalist.RowTemplate.Height = 21
        Me.eme_tax_datalist.Size = New System.Drawing.Size(957, 130)
        Me.eme_tax_datalist.TabIndex = 1
        '
        'emetax_fsno_colum
        '
        Me.emetax_fsno_colum.DataSource = Me.FamstrutblBindingSource
        Me.emetax_fsno_colum.DataPropertyName = "tax_fs_no"
        Me.emetax_fsno_colum.DisplayMember = "fam_name"
        Me.emetax_fsno_colum.HeaderText = "対象者"
        Me.emetax_fsno_colum.Name = "emetax_fsno_colum"
        Me.emetax_fsno_colum.ValueMember = "fam_name"
        Me.emetax_fsno_colum.Width = 90
        '
        'emetax_taxval_colum
        '
        Me.emetax_taxval_colum.DataPropertyName = "tax_val"
        Me.emetax_taxval_colum.HeaderText = "税金"
        Me.emetax_taxval_colum.Name = "emetax_taxval_colum"
        Me.emetax_taxval_colum.Width = 60
        '
        'emetax_growthrate_colum
        '
        Me.emetax_growthrate_colum.DataPropertyName = "growth_rate"
        Me.emetax_growthrate_colum.HeaderText = "上昇率"
        Me.emetax_growthrate_colum.Name = "emetax_growthrate_colum"
        Me.emetax_growthrate_colum.Width = 60
        '
        'emetax_startage_colum
        '
        Me.emetax_startage_colum.DataPropertyName = "start_age"
        Me.emetax_startage_colum.HeaderText = "開始年齢"
        Me.emetax_startage_colum.Name = "emetax_startage_colum"
        Me.emetax_startage_colum.Width = 66
        '
        'emetax_endage_colum
        '
        Me.emetax_endage_colum.DataPropertyName = "end_age"
        Me.emetax_endage_colum.HeaderText = "終了年齢"
        Me.emetax_endage_colum.Name = "emetax_endage_colum"
        Me.emetax_endage_colum.Width = 66
        '
        'emetax_selshouldselmno_colum
        '
        Me.emetax_selshouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emetax_selshouldselmno_colum.DataPropertyName = "sel_should_sel_mno"
        Me.emetax_selshouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emetax_selshouldselmno_colum.HeaderText = "本人万が一"
        Me.emetax_selshouldselmno_colum.Name = "emetax_selshouldselmno_colum"
        Me.emetax_selshouldselmno_colum.ValueMember = "if_sel_name"
        Me.emetax_selshouldselmno_colum.Width = 78
        '
        'emetax_sposhouldselmno_colum
        '
        Me.emetax_sposhouldselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emetax_sposhouldselmno_colum.DataPropertyName = "spo_should_sel_mno"
        Me.emetax_sposhouldselmno_colum.DisplayMember = "if_sel_name"
        Me.emetax_sposhouldselmno_colum.HeaderText = "配偶者万が一"
        Me.emetax_sposhouldselmno_colum.Name = "emetax_sposhouldselmno_colum"
        Me.emetax_sposhouldselmno_colum.ValueMember = "if_sel_name"
        Me.emetax_sposhouldselmno_colum.Width = 90
        '
        'emetax_selincapselmno_colum
        '
        Me.emetax_selincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emetax_selincapselmno_colum.DataPropertyName = "sel_incap_sel_mno"
        Me.emetax_selincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emetax_selincapselmno_colum.HeaderText = "本人就労不能"
        Me.emetax_selincapselmno_colum.Name = "emetax_selincapselmno_colum"
        Me.emetax_selincapselmno_colum.ValueMember = "if_sel_name"
        Me.emetax_selincapselmno_colum.Width = 90
        '
        'emetax_spoincapselmno_colum
        '
        Me.emetax_spoincapselmno_colum.DataSource = Me.IfselmstBindingSource
        Me.emetax_spoincapselmno_colum.DataPropertyName = "spo_incap_sel_mno"
        Me.emetax_spoincapselmno_colum.DisplayMember = "if_sel_name"
        Me.emetax_spoincapselmno_colum.HeaderText = "配偶者就労不能"
        Me.emetax_spoincapselmno_colum.Name = "emetax_spoincapselmno_colum"
        Me.emetax_spoincapselmno_colum.ValueMember = "if_sel_name"
        Me.emetax_spoincapselmno_colum.Width = 102
        '
        'emetax_family_no_colum
        '
        Me.emetax_family_no_colum.DataPropertyName = "family_no"
        Me.emetax_family_no_colum.HeaderText = "family_no"
        Me.emetax_family_no_colum.Name = "emetax_family_no_colum"
        Me.emetax_family_no_colum.Visible = False
        '
        'emetax_fami_pat_no_colum
        '
        Me.emetax_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.emetax_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.emetax_fami_pat_no_colum.Name = "emetax_fami_pat_no_colum"
        Me.emetax_fami_pat_no_colum.Visible = False
        '
        'IdDataGridViewTextBoxColumn48
        '
        Me.IdDataGridViewTextBoxColumn48.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn48.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn48.Name = "IdDataGridViewTextBoxColumn48"
        Me.IdDataGridViewTextBoxColumn48.Visible = False
        '
        'TaxnoDataGridViewTextBoxColumn1
        '
        Me.TaxnoDataGridViewTextBoxColumn1.DataPropertyName = "tax_no"
        Me.TaxnoDataGridViewTextBoxColumn1.HeaderText = "tax_no"
        Me.TaxnoDataGridViewTextBoxColumn1.Name = "TaxnoDataGridViewTextBoxColumn1"
        Me.TaxnoDataGridViewTextBoxColumn1.Visible = False
        '
        'eme_tax_all_panel
        '
        Me.eme_tax_all_panel.Controls.Add(Me.eme_tax_allyear_label)
        Me.eme_tax_all_panel.Controls.Add(Me.eme_tax_allyear)
        Me.eme_tax_all_panel.Controls.Add(Me.eme_tax_allyear_yen_label)
        Me.eme_tax_all_panel.Controls.Add(Me.eme_tax_yearall_label)
        Me.eme_tax_all_panel.Controls.Add(Me.eme_tax_yearall)
        Me.eme_tax_all_panel.Controls.Add(Me.eme_tax_yearall_yen_label)
        Me.eme_tax_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.eme_tax_all_panel.Name = "eme_tax_all_panel"
        Me.eme_tax_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.eme_tax_all_panel.TabIndex = 2
        '
        'eme_tax_allyear_label
        '
        Me.eme_tax_allyear_label.AutoSize = True
        Me.eme_tax_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_tax_allyear_label.Name = "eme_tax_allyear_label"
        Me.eme_tax_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_tax_allyear_label.TabIndex = 0
        Me.eme_tax_allyear_label.Text = "合計金額"
        '
        'eme_tax_allyear
        '
        Me.eme_tax_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_tax_all", True))
        Me.eme_tax_allyear.Location = New System.Drawing.Point(55, 3)
        Me.eme_tax_allyear.Name = "eme_tax_allyear"
        Me.eme_tax_allyear.ReadOnly = True
        Me.eme_tax_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_tax_allyear.TabIndex = 1
        '
        'eme_tax_allyear_yen_label
        '
        Me.eme_tax_allyear_yen_label.AutoSize = True
        Me.eme_tax_allyear_yen_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_tax_allyear_yen_label.Name = "eme_tax_allyear_yen_label"
        Me.eme_tax_allyear_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_tax_allyear_yen_label.TabIndex = 2
        Me.eme_tax_allyear_yen_label.Text = "万円"
        '
        'eme_tax_yearall_label
        '
        Me.eme_tax_yearall_label.AutoSize = True
        Me.eme_tax_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.eme_tax_yearall_label.Name = "eme_tax_yearall_label"
        Me.eme_tax_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_tax_yearall_label.TabIndex = 3
        Me.eme_tax_yearall_label.Text = "年間合計"
        '
        'eme_tax_yearall
        '
        Me.eme_tax_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_tax_yearall", True))
        Me.eme_tax_yearall.Location = New System.Drawing.Point(235, 3)
        Me.eme_tax_yearall.Name = "eme_tax_yearall"
        Me.eme_tax_yearall.ReadOnly = True
        Me.eme_tax_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_tax_yearall.TabIndex = 4
        '
        'eme_tax_yearall_yen_label
        '
        Me.eme_tax_yearall_yen_label.AutoSize = True
        Me.eme_tax_yearall_yen_label.Location = New System.Drawing.Point(331, 7)
        Me.eme_tax_yearall_yen_label.Name = "eme_tax_yearall_yen_label"
        Me.eme_tax_yearall_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_tax_yearall_yen_label.TabIndex = 5
        Me.eme_tax_yearall_yen_label.Text = "万円"
        '
        'eme_tax_end_panel
        '
        Me.eme_tax_end_panel.Location = New System.Drawing.Point(3, 2253)
        Me.eme_tax_end_panel.Name = "eme_tax_end_panel"
        Me.eme_tax_end_panel.Size = New System.Drawing.Size(975, 2)
        Me.eme_tax_end_panel.TabIndex = 16
        '
        'eme_income_all_panel
        '
        Me.eme_income_all_panel.Controls.Add(Me.eme_income_tab_allyear_label)
        Me.eme_income_all_panel.Controls.Add(Me.eme_income_tab_allyear)
        Me.eme_income_all_panel.Controls.Add(Me.eme_income_tab_allyear_yen_label)
        Me.eme_income_all_panel.Controls.Add(Me.eme_income_tab_yearall_label)
        Me.eme_income_all_panel.Controls.Add(Me.eme_income_tab_yearall)
        Me.eme_income_all_panel.Controls.Add(Me.eme_income_tab_yearall_yen_label)
        Me.eme_income_all_panel.Location = New System.Drawing.Point(3, 2259)
        Me.eme_income_all_panel.Name = "eme_income_all_panel"
        Me.eme_income_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.eme_income_all_panel.TabIndex = 17
        '
        'eme_income_tab_allyear_label
        '
        Me.eme_income_tab_allyear_label.AutoSize = True
        Me.eme_income_tab_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.eme_income_tab_allyear_label.Name = "eme_income_tab_allyear_label"
        Me.eme_income_tab_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_income_tab_allyear_label.TabIndex = 0
        Me.eme_income_tab_allyear_label.Text = "合計金額"
        '
        'eme_income_tab_allyear
        '
        Me.eme_income_tab_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_disp_all", True))
        Me.eme_income_tab_allyear.Location = New System.Drawing.Point(55, 3)
        Me.eme_income_tab_allyear.Name = "eme_income_tab_allyear"
        Me.eme_income_tab_allyear.ReadOnly = True
        Me.eme_income_tab_allyear.Size = New System.Drawing.Size(90, 19)
        Me.eme_income_tab_allyear.TabIndex = 1
        '
        'eme_income_tab_allyear_yen_label
        '
        Me.eme_income_tab_allyear_yen_label.AutoSize = True
        Me.eme_income_tab_allyear_yen_label.Location = New System.Drawing.Point(151, 7)
        Me.eme_income_tab_allyear_yen_label.Name = "eme_income_tab_allyear_yen_label"
        Me.eme_income_tab_allyear_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_income_tab_allyear_yen_label.TabIndex = 2
        Me.eme_income_tab_allyear_yen_label.Text = "万円"
        '
        'eme_income_tab_yearall_label
        '
        Me.eme_income_tab_yearall_label.AutoSize = True
        Me.eme_income_tab_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.eme_income_tab_yearall_label.Name = "eme_income_tab_yearall_label"
        Me.eme_income_tab_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.eme_income_tab_yearall_label.TabIndex = 3
        Me.eme_income_tab_yearall_label.Text = "年間合計"
        '
        'eme_income_tab_yearall
        '
        Me.eme_income_tab_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "eme_disp_yearall", True))
        Me.eme_income_tab_yearall.Location = New System.Drawing.Point(235, 3)
        Me.eme_income_tab_yearall.Name = "eme_income_tab_yearall"
        Me.eme_income_tab_yearall.ReadOnly = True
        Me.eme_income_tab_yearall.Size = New System.Drawing.Size(90, 19)
        Me.eme_income_tab_yearall.TabIndex = 4
        '
        'eme_income_tab_yearall_yen_label
        '
        Me.eme_income_tab_yearall_yen_label.AutoSize = True
        Me.eme_income_tab_yearall_yen_label.Location = New System.Drawing.Point(331, 7)
        Me.eme_income_tab_yearall_yen_label.Name = "eme_income_tab_yearall_yen_label"
        Me.eme_income_tab_yearall_yen_label.Size = New System.Drawing.Size(26, 12)
        Me.eme_income_tab_yearall_yen_label.TabIndex = 5
        Me.eme_income_tab_yearall_yen_label.Text = "万円"
        '
        'financial_assets_tab
        '
        Me.financial_assets_tab.Controls.Add(Me.financal_asset_tab_panel)
        Me.financial_assets_tab.Location = New System.Drawing.Point(4, 22)
        Me.financial_assets_tab.Name = "financial_assets_tab"
        Me.financial_assets_tab.Size = New System.Drawing.Size(1000, 474)
        Me.financial_assets_tab.TabIndex = 15
        Me.financial_assets_tab.Text = "金融資産"
        Me.financial_assets_tab.UseVisualStyleBackColor = True
        '
        'financal_asset_tab_panel
        '
        Me.financal_asset_tab_panel.Controls.Add(Me.financal_asset_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.real_estete_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.real_estete_end_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.loan_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.loan_end_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.life_ins_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.life_ins_end_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.damage_ins_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.damage_ins_end_panel)
        Me.financal_asset_tab_panel.Controls.Add(Me.ins_all_panel)
        Me.financal_asset_tab_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.financal_asset_tab_panel.AutoScroll = True
        Me.financal_asset_tab_panel.Name = "financal_asset_tab_panel"
        Me.financal_asset_tab_panel.TabIndex = 0
        '
        'financal_asset_panel
        '
        Me.financal_asset_panel.Controls.Add(Me.financal_asset_group)
        Me.financal_asset_panel.Location = New System.Drawing.Point(3, 3)
        Me.financal_asset_panel.Name = "financal_asset_panel"
        Me.financal_asset_panel.Size = New System.Drawing.Size(969, 221)
        Me.financal_asset_panel.TabIndex = 0
        '
        'financal_asset_group
        '
        Me.financal_asset_group.Controls.Add(Me.financal_asset_chk)
        Me.financal_asset_group.Controls.Add(Me.financal_asset_datalist)
        Me.financal_asset_group.Controls.Add(Me.financal_asset_all_panel)
        Me.financal_asset_group.Location = New System.Drawing.Point(3, 3)
        Me.financal_asset_group.Name = "financal_asset_group"
        Me.financal_asset_group.Size = New System.Drawing.Size(963, 211)
        Me.financal_asset_group.TabIndex = 0
        Me.financal_asset_group.TabStop = False
        Me.financal_asset_group.Text = " 金融資産 "
        '
        'financal_asset_chk
        '
        Me.financal_asset_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "financal_asset_chk", True))
        Me.financal_asset_chk.AutoSize = True
        Me.financal_asset_chk.Location = New System.Drawing.Point(6, 20)
        Me.financal_asset_chk.Name = "financal_asset_chk"
        Me.financal_asset_chk.Size = New System.Drawing.Size(65, 16)
        Me.financal_asset_chk.TabIndex = 0
        Me.financal_asset_chk.Text = "該当なし"
        Me.financal_asset_chk.UseVisualStyleBackColor = True
        '
        'financal_asset_datalist
        '
        Me.financal_asset_datalist.AllowUserToResizeRows = False
        Me.financal_asset_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.financal_asset_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.asset_mno_colum, Me.asset_product_name_colum, Me.asset_nominee_colum, Me.asset_buy_year_colum, Me.asset_rate_colum, Me.asset_maturity_colum, Me.asset_deposit_amount_colum, Me.asset_balance_colum, Me.asset_cf_assign_clum, Me.IdDataGridViewTextBoxColumn2, Me.finasset_family_no_colum, Me.finasset_fami_pat_no_colum, Me.FinassetnoDataGridViewTextBoxColumn})
        Me.financal_asset_datalist.DataSource = Me.FinassettblBindingSource
        Me.financal_asset_datalist.Location = New System.Drawing.Point(6, 38)
        Me.financal_asset_datalist.Name = "financal_asset_datalist"
        Me.financal_asset_datalist.RowTemplate.Height = 21
        Me.financal_asset_datalist.Size = New System.Drawing.Size(951, 130)
        Me.financal_asset_datalist.TabIndex = 1
        '
        'asset_mno_colum
        '
        Me.asset_mno_colum.DataSource = Me.AssetmstBindingSource
        Me.asset_mno_colum.DataPropertyName = "asset_mno"
        Me.asset_mno_colum.DisplayMember = "asset_name"
        Me.asset_mno_colum.HeaderText = "種類"
        Me.asset_mno_colum.Name = "asset_mno_colum"
        Me.asset_mno_colum.ValueMember = "asset_name"
        Me.asset_mno_colum.Width = 60
        '
        'asset_product_name_colum
        '
        Me.asset_product_name_colum.DataPropertyName = "product_name"
        Me.asset_product_name_colum.HeaderText = "商品名"
        Me.asset_product_name_colum.Name = "asset_product_name_colum"
        Me.asset_product_name_colum.Width = 60
        '
        'asset_nominee_colum
        '
        Me.asset_nominee_colum.DataPropertyName = "nominee"
        Me.asset_nominee_colum.HeaderText = "名義人"
        Me.asset_nominee_colum.Name = "asset_nominee_colum"
        Me.asset_nominee_colum.Width = 60
        '
        'asset_buy_year_colum
        '
        Me.asset_buy_year_colum.DataPropertyName = "buy_year"
        Me.asset_buy_year_colum.HeaderText = "購入年"
        Me.asset_buy_year_colum.Name = "asset_buy_year_colum"
        Me.asset_buy_year_colum.Width = 60
        '
        'asset_rate_colum
        '
        Me.asset_rate_colum.DataPropertyName = "rate"
        Me.asset_rate_colum.HeaderText = "利率"
        Me.asset_rate_colum.Name = "asset_rate_colum"
        Me.asset_rate_colum.Width = 60
        '
        'asset_maturity_colum
        '
        Me.asset_maturity_colum.DataPropertyName = "maturity"
        Me.asset_maturity_colum.HeaderText = "満期"
        Me.asset_maturity_colum.Name = "asset_maturity_colum"
        Me.asset_maturity_colum.Width = 60
        '
        'asset_deposit_amount_colum
        '
        Me.asset_deposit_amount_colum.DataPropertyName = "deposit_amount"
        Me.asset_deposit_amount_colum.HeaderText = "積立額"
        Me.asset_deposit_amount_colum.Name = "asset_deposit_amount_colum"
        Me.asset_deposit_amount_colum.Width = 60
        '
        'asset_balance_colum
        '
        Me.asset_balance_colum.DataPropertyName = "balance"
        Me.asset_balance_colum.HeaderText = "残高"
        Me.asset_balance_colum.Name = "asset_balance_colum"
        Me.asset_balance_colum.Width = 60
        '
        'asset_cf_assign_clum
        '
        Me.asset_cf_assign_clum.DataSource = Me.MovenummstBindingSource
        Me.asset_cf_assign_clum.DataPropertyName = "cf_assign_no"
        Me.asset_cf_assign_clum.DisplayMember = "move_num"
        Me.asset_cf_assign_clum.HeaderText = "資金移動"
        Me.asset_cf_assign_clum.Name = "asset_cf_assign_clum"
        Me.asset_cf_assign_clum.ValueMember = "move_num"
        Me.asset_cf_assign_clum.Width = 66
        '
        'IdDataGridViewTextBoxColumn2
        '
        Me.IdDataGridViewTextBoxColumn2.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn2.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn2.Name = "IdDataGridViewTextBoxColumn2"
        Me.IdDataGridViewTextBoxColumn2.Visible = False
        '
        'finasset_family_no_colum
        '
        Me.finasset_family_no_colum.DataPropertyName = "family_no"
        Me.finasset_family_no_colum.HeaderText = "family_no"
        Me.finasset_family_no_colum.Name = "finasset_family_no_colum"
        Me.finasset_family_no_colum.Visible = False
        '
        'finasset_fami_pat_no_colum
        '
        Me.finasset_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.finasset_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.finasset_fami_pat_no_colum.Name = "finasset_fami_pat_no_colum"
        Me.finasset_fami_pat_no_colum.Visible = False
        '
        'FinassetnoDataGridViewTextBoxColumn
        '
        Me.FinassetnoDataGridViewTextBoxColumn.DataPropertyName = "fin_asset_no"
        Me.FinassetnoDataGridViewTextBoxColumn.HeaderText = "fin_asset_no"
        Me.FinassetnoDataGridViewTextBoxColumn.Name = "FinassetnoDataGridViewTextBoxColumn"
        Me.FinassetnoDataGridViewTextBoxColumn.Visible = False
        '
        'financal_asset_all_panel
        '
        Me.financal_asset_all_panel.Controls.Add(Me.financal_asset_all_label)
        Me.financal_asset_all_panel.Controls.Add(Me.financal_asset_all)
        Me.financal_asset_all_panel.Controls.Add(Me.man_label1)
        Me.financal_asset_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.financal_asset_all_panel.Name = "financal_asset_all_panel"
        Me.financal_asset_all_panel.Size = New System.Drawing.Size(210, 29)
        Me.financal_asset_all_panel.TabIndex = 2
        '
        'financal_asset_all_label
        '
        Me.financal_asset_all_label.AutoSize = True
        Me.financal_asset_all_label.Location = New System.Drawing.Point(3, 7)
        Me.financal_asset_all_label.Name = "financal_asset_all_label"
        Me.financal_asset_all_label.Size = New System.Drawing.Size(74, 12)
        Me.financal_asset_all_label.TabIndex = 0
        Me.financal_asset_all_label.Text = "金融資産合計"
        '
        'financal_asset_all
        '
        Me.financal_asset_all.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "fin_all", True))
        Me.financal_asset_all.Location = New System.Drawing.Point(79, 3)
        Me.financal_asset_all.Name = "financal_asset_all"
        Me.financal_asset_all.ReadOnly = True
        Me.financal_asset_all.Size = New System.Drawing.Size(90, 19)
        Me.financal_asset_all.TabIndex = 1
        '
        'man_label1
        '
        Me.man_label1.AutoSize = True
        Me.man_label1.Location = New System.Drawing.Point(175, 7)
        Me.man_label1.Name = "man_label1"
        Me.man_label1.Size = New System.Drawing.Size(26, 12)
        Me.man_label1.TabIndex = 2
        Me.man_label1.Text = "万円"
        '
        'real_estete_panel
        '
        Me.real_estete_panel.Controls.Add(Me.real_estate_group)
        Me.real_estete_panel.Location = New System.Drawing.Point(3, 228)
        Me.real_estete_panel.Name = "real_estete_panel"
        Me.real_estete_panel.Size = New System.Drawing.Size(969, 228)
        Me.real_estete_panel.TabIndex = 1
        '
        'real_estate_group
        '
        Me.real_estate_group.Controls.Add(Me.real_estate_chk)
        Me.real_estate_group.Controls.Add(Me.real_estate_all_panels)
        Me.real_estate_group.Controls.Add(Me.real_estate_datalist)
        Me.real_estate_group.Location = New System.Drawing.Point(3, 3)
        Me.real_estate_group.Name = "real_estate_group"
        Me.real_estate_group.Size = New System.Drawing.Size(963, 218)
        Me.real_estate_group.TabIndex = 0
        Me.real_estate_group.TabStop = False
        Me.real_estate_group.Text = " 不動産 "
        '
        'real_estate_chk
        '
        Me.real_estate_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "real_estate_chk", True))
        Me.real_estate_chk.AutoSize = True
        Me.real_estate_chk.Location = New System.Drawing.Point(6, 20)
        Me.real_estate_chk.Name = "real_estate_chk"
        Me.real_estate_chk.Size = New System.Drawing.Size(65, 16)
        Me.real_estate_chk.TabIndex = 0
        Me.real_estate_chk.Text = "該当なし"
        Me.real_estate_chk.UseVisualStyleBackColor = True
        '
        'real_estate_all_panels
        '
        Me.real_estate_all_panels.Controls.Add(Me.real_estate_land_panel)
        Me.real_estate_all_panels.Controls.Add(Me.real_estate_build_panel)
        Me.real_estate_all_panels.Location = New System.Drawing.Point(6, 38)
        Me.real_estate_all_panels.Name = "real_estate_all_panels"
        Me.real_estate_all_panels.Size = New System.Drawing.Size(951, 36)
        Me.real_estate_all_panels.TabIndex = 1
        '
        'real_estate_land_panel
        '
        Me.real_estate_land_panel.Controls.Add(Me.real_estate_land_label)
        Me.real_estate_land_panel.Location = New System.Drawing.Point(3, 3)
        Me.real_estate_land_panel.Name = "real_estate_land_panel"
        Me.real_estate_land_panel.Size = New System.Drawing.Size(34, 26)
        Me.real_estate_land_panel.TabIndex = 0
        '
        'real_estate_land_label
        '
        Me.real_estate_land_label.AutoSize = True
        Me.real_estate_land_label.Location = New System.Drawing.Point(3, 7)
        Me.real_estate_land_label.Name = "real_estate_land_label"
        Me.real_estate_land_label.Size = New System.Drawing.Size(26, 12)
        Me.real_estate_land_label.TabIndex = 0
        Me.real_estate_land_label.Text = "土地"
        '
        'real_estate_build_panel
        '
        Me.real_estate_build_panel.Controls.Add(Me.real_estate_build_label)
        Me.real_estate_build_panel.Location = New System.Drawing.Point(43, 3)
        Me.real_estate_build_panel.Name = "real_estate_build_panel"
        Me.real_estate_build_panel.Size = New System.Drawing.Size(34, 26)
        Me.real_estate_build_panel.TabIndex = 1
        '
        'real_estate_build_label
        '
        Me.real_estate_build_label.AutoSize = True
        Me.real_estate_build_label.Location = New System.Drawing.Point(3, 7)
        Me.real_estate_build_label.Name = "real_estate_build_label"
        Me.real_estate_build_label.Size = New System.Drawing.Size(26, 12)
        Me.real_estate_build_label.TabIndex = 0
        Me.real_estate_build_label.Text = "建物"
        '
        'real_estate_datalist
        '
        Me.real_estate_datalist.AllowUserToResizeRows = False
        Me.real_estate_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.real_estate_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.real_estate_colum, Me.real_estate_house_inv_colum, Me.real_estate_nominee_colum, Me.real_estate_get_case_colum, Me.real_estate_land_address_colum, Me.real_estate_land_area_colum, Me.real_estate_get_year_colum, Me.real_estate_structure_colum, Me.real_estate_land_get_price_colum, Me.real_estate_lane_current_val_colum, Me.real_estate_land_tax_ass_colum, Me.real_estate_land_kotei_val_colum, Me.real_estate_build_get_price_colum, Me.real_estate_build_current_val_colum, Me.real_estate_build_souzoku_val_colum, Me.real_estate_build_kotei_val_colum, Me.IdDataGridViewTextBoxColumn3, Me.realestate_family_no_colum, Me.realestate_fami_pat_no_colum, Me.RealestatenoDataGridViewTextBoxColumn, Me.EramnoDataGridViewTextBoxColumn})
        Me.real_estate_datalist.DataSource = Me.RealestatetblBindingSource
        Me.real_estate_datalist.Location = New System.Drawing.Point(6, 78)
        Me.real_estate_datalist.Name = "real_estate_datalist"
        Me.real_estate_datalist.RowTemplate.Height = 21
        Me.real_estate_datalist.Size = New System.Drawing.Size(951, 130)
        Me.real_estate_datalist.TabIndex = 2
        '
        'real_estate_colum
        '
        Me.real_estate_colum.DataPropertyName = "real_estate_name"
        Me.real_estate_colum.HeaderText = "不動産名"
        Me.real_estate_colum.Name = "real_estate_colum"
        Me.real_estate_colum.Width = 66
        '
        'real_estate_house_inv_colum
        '
        Me.real_estate_house_inv_colum.DataSource = Me.HouseinvmstBindingSource
        Me.real_estate_house_inv_colum.DataPropertyName = "house_inv_mno"
        Me.real_estate_house_inv_colum.DisplayMember = "house_inv"
        Me.real_estate_house_inv_colum.HeaderText = "居住・投資"
        Me.real_estate_house_inv_colum.Name = "real_estate_house_inv_colum"
        Me.real_estate_house_inv_colum.ValueMember = "house_inv"
        Me.real_estate_house_inv_colum.Width = 78
        '
        'real_estate_nominee_colum
        '
        Me.real_estate_nominee_colum.DataPropertyName = "nominee"
        Me.real_estate_nominee_colum.HeaderText = "名義人"
        Me.real_estate_nominee_colum.Name = "real_estate_nominee_colum"
        Me.real_estate_nominee_colum.Width = 60
        '
        'real_estate_get_case_colum
        '
        Me.real_estate_get_case_colum.DataPropertyName = "get_case"
        Me.real_estate_get_case_colum.HeaderText = "取得事由"
        Me.real_estate_get_case_colum.Name = "real_estate_get_case_colum"
        Me.real_estate_get_case_colum.Width = 66
        '
        'real_estate_land_address_colum
        '
        Me.real_estate_land_address_colum.DataPropertyName = "land_address"
        Me.real_estate_land_address_colum.HeaderText = "所在地"
        Me.real_estate_land_address_colum.Name = "real_estate_land_address_colum"
        Me.real_estate_land_address_colum.Width = 60
        '
        'real_estate_land_area_colum
        '
        Me.real_estate_land_area_colum.DataPropertyName = "land_area"
        Me.real_estate_land_area_colum.HeaderText = "面積"
        Me.real_estate_land_area_colum.Name = "real_estate_land_area_colum"
        Me.real_estate_land_area_colum.Width = 60
        '
        'real_estate_get_year_colum
        '
        Me.real_estate_get_year_colum.DataPropertyName = "get_year"
        Me.real_estate_get_year_colum.HeaderText = "取得年"
        Me.real_estate_get_year_colum.Name = "real_estate_get_year_colum"
        Me.real_estate_get_year_colum.Width = 60
        '
        'real_estate_structure_colum
        '
        Me.real_estate_structure_colum.DataPropertyName = "structure"
        Me.real_estate_structure_colum.HeaderText = "構造"
        Me.real_estate_structure_colum.Name = "real_estate_structure_colum"
        Me.real_estate_structure_colum.Width = 60
        '
        'real_estate_land_get_price_colum
        '
        Me.real_estate_land_get_price_colum.DataPropertyName = "land_get_price"
        Me.real_estate_land_get_price_colum.HeaderText = "土地取得価格"
        Me.real_estate_land_get_price_colum.Name = "real_estate_land_get_price_colum"
        Me.real_estate_land_get_price_colum.Width = 90
        '
        'real_estate_lane_current_val_colum
        '
        Me.real_estate_lane_current_val_colum.DataPropertyName = "land_current_val"
        Me.real_estate_lane_current_val_colum.HeaderText = "土地時価"
        Me.real_estate_lane_current_val_colum.Name = "real_estate_lane_current_val_colum"
        Me.real_estate_lane_current_val_colum.Width = 66
        '
        'real_estate_land_tax_ass_colum
        '
        Me.real_estate_land_tax_ass_colum.DataPropertyName = "land_tax_ass"
        Me.real_estate_land_tax_ass_colum.HeaderText = "土地相続税評価額"
        Me.real_estate_land_tax_ass_colum.Name = "real_estate_land_tax_ass_colum"
        Me.real_estate_land_tax_ass_colum.Width = 110
        '
        'real_estate_land_kotei_val_colum
        '
        Me.real_estate_land_kotei_val_colum.DataPropertyName = "land_kotei_val"
        Me.real_estate_land_kotei_val_colum.HeaderText = "土地固定資産税評価額"
        Me.real_estate_land_kotei_val_colum.Name = "real_estate_land_kotei_val_colum"
        Me.real_estate_land_kotei_val_colum.Width = 110
        '
        'real_estate_build_get_price_colum
        '
        Me.real_estate_build_get_price_colum.DataPropertyName = "build_get_price"
        Me.real_estate_build_get_price_colum.HeaderText = "建物取得価格"
        Me.real_estate_build_get_price_colum.Name = "real_estate_build_get_price_colum"
        Me.real_estate_build_get_price_colum.Width = 90
        '
        'real_estate_build_current_val_colum
        '
        Me.real_estate_build_current_val_colum.DataPropertyName = "build_current_val"
        Me.real_estate_build_current_val_colum.HeaderText = "建物時価"
        Me.real_estate_build_current_val_colum.Name = "real_estate_build_current_val_colum"
        Me.real_estate_build_current_val_colum.Width = 66
        '
        'real_estate_build_souzoku_val_colum
        '
        Me.real_estate_build_souzoku_val_colum.DataPropertyName = "build_souzoku_val"
        Me.real_estate_build_souzoku_val_colum.HeaderText = "建物相続税評価額"
        Me.real_estate_build_souzoku_val_colum.Name = "real_estate_build_souzoku_val_colum"
        Me.real_estate_build_souzoku_val_colum.Width = 110
        '
        'real_estate_build_kotei_val_colum
        '
        Me.real_estate_build_kotei_val_colum.DataPropertyName = "build_kotei_val"
        Me.real_estate_build_kotei_val_colum.HeaderText = "建物固定資産税評価額"
        Me.real_estate_build_kotei_val_colum.Name = "real_estate_build_kotei_val_colum"
        Me.real_estate_build_kotei_val_colum.Width = 110
        '
        'IdDataGridViewTextBoxColumn3
        '
        Me.IdDataGridViewTextBoxColumn3.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn3.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn3.Name = "IdDataGridViewTextBoxColumn3"
        Me.IdDataGridViewTextBoxColumn3.Visible = False
        '
        'realestate_family_no_colum
        '
        Me.realestate_family_no_colum.DataPropertyName = "family_no"
        Me.realestate_family_no_colum.HeaderText = "family_no"
        Me.realestate_family_no_colum.Name = "realestate_family_no_colum"
        Me.realestate_family_no_colum.Visible = False
        '
        'realestate_fami_pat_no_colum
        '
        Me.realestate_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.realestate_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.realestate_fami_pat_no_colum.Name = "realestate_fami_pat_no_colum"
        Me.realestate_fami_pat_no_colum.Visible = False
        '
        'RealestatenoDataGridViewTextBoxColumn
        '
        Me.RealestatenoDataGridViewTextBoxColumn.DataPropertyName = "real_estate_no"
        Me.RealestatenoDataGridViewTextBoxColumn.HeaderText = "不動産"
        Me.RealestatenoDataGridViewTextBoxColumn.Name = "RealestatenoDataGridViewTextBoxColumn"
        Me.RealestatenoDataGridViewTextBoxColumn.Width = 60
        '
        'EramnoDataGridViewTextBoxColumn
        '
        Me.EramnoDataGridViewTextBoxColumn.DataPropertyName = "era_mno"
        Me.EramnoDataGridViewTextBoxColumn.HeaderText = "元号"
        Me.EramnoDataGridViewTextBoxColumn.Name = "EramnoDataGridViewTextBoxColumn"
        Me.EramnoDataGridViewTextBoxColumn.Visible = False
        '
        'real_estete_end_panel
        '
        Me.real_estete_end_panel.Location = New System.Drawing.Point(3, 460)
        Me.real_estete_end_panel.Name = "real_estete_end_panel"
        Me.real_estete_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.real_estete_end_panel.TabIndex = 2
        '
        'loan_panel
        '
        Me.loan_panel.Controls.Add(Me.loan_group)
        Me.loan_panel.Location = New System.Drawing.Point(3, 466)
        Me.loan_panel.Name = "loan_panel"
        Me.loan_panel.Size = New System.Drawing.Size(969, 191)
        Me.loan_panel.TabIndex = 3
        '
        'loan_group
        '
        Me.loan_group.Controls.Add(Me.loan_chk)
        Me.loan_group.Controls.Add(Me.loan_allyear_label)
        Me.loan_group.Controls.Add(Me.loan_allyear_text)
        Me.loan_group.Controls.Add(Me.loan_datalist)
        Me.loan_group.Location = New System.Drawing.Point(3, 3)
        Me.loan_group.Name = "loan_group"
        Me.loan_group.Size = New System.Drawing.Size(963, 181)
        Me.loan_group.TabIndex = 0
        Me.loan_group.TabStop = False
        Me.loan_group.Text = " ローン "
        '
        'loan_chk
        '
        Me.loan_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "loan_chk", True))
        Me.loan_chk.AutoSize = True
        Me.loan_chk.Location = New System.Drawing.Point(6, 20)
        Me.loan_chk.Name = "loan_chk"
        Me.loan_chk.Size = New System.Drawing.Size(65, 16)
        Me.loan_chk.TabIndex = 0
        Me.loan_chk.Text = "該当なし"
        Me.loan_chk.UseVisualStyleBackColor = True
        '
        'loan_allyear_label
        '
        Me.loan_allyear_label.AutoSize = True
        Me.loan_allyear_label.Location = New System.Drawing.Point(77, 22)
        Me.loan_allyear_label.Name = "loan_allyear_label"
        Me.loan_allyear_label.Size = New System.Drawing.Size(62, 12)
        Me.loan_allyear_label.TabIndex = 1
        Me.loan_allyear_label.Text = "ローン合計"
        '
        'loan_allyear_text
        '
        Me.loan_allyear_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "loan_all", True))
        Me.loan_allyear_text.Location = New System.Drawing.Point(141, 18)
        Me.loan_allyear_text.Name = "loan_allyear_text"
        Me.loan_allyear_text.ReadOnly = True
        Me.loan_allyear_text.Size = New System.Drawing.Size(90, 19)
        Me.loan_allyear_text.TabIndex = 2
        '
        'loan_datalist
        '
        Me.loan_datalist.AllowUserToResizeRows = False
        Me.loan_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.loan_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.loan_mno_colum, Me.loan_nominee_colum, Me.loan_originalloan_colum, Me.loan_lender_colum, Me.loan_repaymentmno_colum, Me.loan_borrowrate_colum, Me.loan_repaystart_colum, Me.loan_repayend_colum, Me.loan_annualpay_colum, Me.IdDataGridViewTextBoxColumn44, Me.loan_family_no_colum, Me.loan_fami_pat_no_colum, Me.LoannoDataGridViewTextBoxColumn})
        Me.loan_datalist.DataSource = Me.LoantblBindingSource
        Me.loan_datalist.Location = New System.Drawing.Point(6, 41)
        Me.loan_datalist.Name = "loan_datalist"
        Me.loan_datalist.RowTemplate.Height = 21
        Me.loan_datalist.Size = New System.Drawing.Size(951, 130)
        Me.loan_datalist.TabIndex = 3
        '
        'loan_mno_colum
        '
        Me.loan_mno_colum.DataPropertyName = "loan_mno"
        Me.loan_mno_colum.HeaderText = "ローン種類"
        Me.loan_mno_colum.Name = "loan_mno_colum"
        Me.loan_mno_colum.Width = 78
        '
        'loan_nominee_colum
        '
        Me.loan_nominee_colum.DataPropertyName = "nominee"
        Me.loan_nominee_colum.HeaderText = "名義人"
        Me.loan_nominee_colum.Name = "loan_nominee_colum"
        Me.loan_nominee_colum.Width = 60
        '
        'loan_originalloan_colum
        '
        Me.loan_originalloan_colum.DataPropertyName = "original_loan"
        Me.loan_originalloan_colum.HeaderText = "当初借入額"
        Me.loan_originalloan_colum.Name = "loan_originalloan_colum"
        Me.loan_originalloan_colum.Width = 78
        '
        'loan_lender_colum
        '
        Me.loan_lender_colum.DataPropertyName = "lender"
        Me.loan_lender_colum.HeaderText = "借入先"
        Me.loan_lender_colum.Name = "loan_lender_colum"
        Me.loan_lender_colum.Width = 60
        '
        'loan_repaymentmno_colum
        '
        Me.loan_repaymentmno_colum.DataSource = Me.RepaymentmstBindingSource
        Me.loan_repaymentmno_colum.DataPropertyName = "repayment_mno"
        Me.loan_repaymentmno_colum.DisplayMember = "repayment"
        Me.loan_repaymentmno_colum.HeaderText = "返済方法"
        Me.loan_repaymentmno_colum.Name = "loan_repaymentmno_colum"
        Me.loan_repaymentmno_colum.ValueMember = "repayment"
        Me.loan_repaymentmno_colum.Width = 66
        '
        'loan_borrowrate_colum
        '
        Me.loan_borrowrate_colum.DataPropertyName = "borrow_rate"
        Me.loan_borrowrate_colum.HeaderText = "借入金利"
        Me.loan_borrowrate_colum.Name = "loan_borrowrate_colum"
        Me.loan_borrowrate_colum.Width = 66
        '
        'loan_repaystart_colum
        '
        Me.loan_repaystart_colum.DataPropertyName = "repay_start"
        Me.loan_repaystart_colum.HeaderText = "返済開始"
        Me.loan_repaystart_colum.Name = "loan_repaystart_colum"
        Me.loan_repaystart_colum.Width = 66
        '
        'loan_repayend_colum
        '
        Me.loan_repayend_colum.DataPropertyName = "repay_end"
        Me.loan_repayend_colum.HeaderText = "返済終了"
        Me.loan_repayend_colum.Name = "loan_repayend_colum"
        Me.loan_repayend_colum.Width = 66
        '
        'loan_annualpay_colum
        '
        Me.loan_annualpay_colum.DataPropertyName = "annual_pay"
        Me.loan_annualpay_colum.HeaderText = "年間返済額"
        Me.loan_annualpay_colum.Name = "loan_annualpay_colum"
        Me.loan_annualpay_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn44
        '
        Me.IdDataGridViewTextBoxColumn44.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn44.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn44.Name = "IdDataGridViewTextBoxColumn44"
        Me.IdDataGridViewTextBoxColumn44.Visible = False
        '
        'loan_family_no_colum
        '
        Me.loan_family_no_colum.DataPropertyName = "family_no"
        Me.loan_family_no_colum.HeaderText = "family_no"
        Me.loan_family_no_colum.Name = "loan_family_no_colum"
        Me.loan_family_no_colum.Visible = False
        '
        'loan_fami_pat_no_colum
        '
        Me.loan_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.loan_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.loan_fami_pat_no_colum.Name = "loan_fami_pat_no_colum"
        Me.loan_fami_pat_no_colum.Visible = False
        '
        'LoannoDataGridViewTextBoxColumn
        '
        Me.LoannoDataGridViewTextBoxColumn.DataPropertyName = "loan_no"
        Me.LoannoDataGridViewTextBoxColumn.HeaderText = "loan_no"
        Me.LoannoDataGridViewTextBoxColumn.Name = "LoannoDataGridViewTextBoxColumn"
        Me.LoannoDataGridViewTextBoxColumn.Visible = False
        '
        'loan_end_panel
        '
        Me.loan_end_panel.Location = New System.Drawing.Point(3, 661)
        Me.loan_end_panel.Name = "loan_end_panel"
        Me.loan_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.loan_end_panel.TabIndex = 4
        '
        'life_ins_panel
        '
        Me.life_ins_panel.Controls.Add(Me.life_ins_group)
        Me.life_ins_panel.Location = New System.Drawing.Point(3, 667)
        Me.life_ins_panel.Name = "life_ins_panel"
        Me.life_ins_panel.Size = New System.Drawing.Size(969, 221)
        Me.life_ins_panel.TabIndex = 5
        '
        'life_ins_group
        '
        Me.life_ins_group.Controls.Add(Me.life_ins_chk)
        Me.life_ins_group.Controls.Add(Me.life_ins_datalist)
        Me.life_ins_group.Controls.Add(Me.life_ins_all_panel)
        Me.life_ins_group.Location = New System.Drawing.Point(3, 3)
        Me.life_ins_group.Name = "life_ins_group"
        Me.life_ins_group.Size = New System.Drawing.Size(963, 211)
        Me.life_ins_group.TabIndex = 0
        Me.life_ins_group.TabStop = False
        Me.life_ins_group.Text = " 生命保険 "
        '
        'life_ins_chk
        '
        Me.life_ins_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "life_ins_chk", True))
        Me.life_ins_chk.AutoSize = True
        Me.life_ins_chk.Location = New System.Drawing.Point(6, 20)
        Me.life_ins_chk.Name = "life_ins_chk"
        Me.life_ins_chk.Size = New System.Drawing.Size(65, 16)
        Me.life_ins_chk.TabIndex = 0
        Me.life_ins_chk.Text = "該当なし"
        Me.life_ins_chk.UseVisualStyleBackColor = True
        '
        'life_ins_datalist
        '
        Me.life_ins_datalist.AllowUserToResizeRows = False
        Me.life_ins_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.life_ins_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.life_ins_company_colum, Me.life_ins_type_colum, Me.life_ins_cont_colum, Me.life_ins_insure_colum, Me.life_ins_recipi_colum, Me.life_ins_tax_colum, Me.life_ins_cont_year_colum, Me.life_ins_cont_age_colum, Me.life_ins_pay_period_colum, Me.life_ins_security_amount_colum, Me.life_ins_annual_premium_colum, Me.IdDataGridViewTextBoxColumn1, Me.lifeins_family_no_colum1, Me.lifeins_fami_pat_no_colum1, Me.LifeinsnoDataGridViewTextBoxColumn})
        Me.life_ins_datalist.DataSource = Me.LifeinstblBindingSource
        Me.life_ins_datalist.Location = New System.Drawing.Point(6, 38)
        Me.life_ins_datalist.Name = "life_ins_datalist"
        Me.life_ins_datalist.RowTemplate.Height = 21
        Me.life_ins_datalist.Size = New System.Drawing.Size(951, 130)
        Me.life_ins_datalist.TabIndex = 1
        '
        'life_ins_company_colum
        '
        Me.life_ins_company_colum.DataPropertyName = "li_company_mno"
        Me.life_ins_company_colum.HeaderText = "保険会社名"
        Me.life_ins_company_colum.Name = "life_ins_company_colum"
        Me.life_ins_company_colum.Width = 78
        '
        'life_ins_type_colum
        '
        Me.life_ins_type_colum.DataSource = Me.LitypemstBindingSource
        Me.life_ins_type_colum.DataPropertyName = "li_type_mno"
        Me.life_ins_type_colum.DisplayMember = "li_type_name"
        Me.life_ins_type_colum.HeaderText = "保険種類"
        Me.life_ins_type_colum.Name = "life_ins_type_colum"
        Me.life_ins_type_colum.ValueMember = "li_type_name"
        Me.life_ins_type_colum.Width = 66
        '
        'life_ins_cont_colum
        '
        Me.life_ins_cont_colum.DataSource = Me.FamstrutblBindingSource
        Me.life_ins_cont_colum.DataPropertyName = "cont_fs_no"
        Me.life_ins_cont_colum.DisplayMember = "fam_name"
        Me.life_ins_cont_colum.HeaderText = "契約者"
        Me.life_ins_cont_colum.Name = "life_ins_cont_colum"
        Me.life_ins_cont_colum.ValueMember = "fam_name"
        Me.life_ins_cont_colum.Width = 90
        '
        'life_ins_insure_colum
        '
        Me.life_ins_insure_colum.DataSource = Me.FamstrutblBindingSource
        Me.life_ins_insure_colum.DataPropertyName = "insure_fs_no"
        Me.life_ins_insure_colum.DisplayMember = "fam_name"
        Me.life_ins_insure_colum.HeaderText = "被保険者"
        Me.life_ins_insure_colum.Name = "life_ins_insure_colum"
        Me.life_ins_insure_colum.ValueMember = "fam_name"
        Me.life_ins_insure_colum.Width = 90
        '
        'life_ins_recipi_colum
        '
        Me.life_ins_recipi_colum.DataSource = Me.FamstrutblBindingSource
        Me.life_ins_recipi_colum.DataPropertyName = "recipi_fs_no"
        Me.life_ins_recipi_colum.DisplayMember = "fam_name"
        Me.life_ins_recipi_colum.HeaderText = "受取人"
        Me.life_ins_recipi_colum.Name = "life_ins_recipi_colum"
        Me.life_ins_recipi_colum.ValueMember = "fam_name"
        Me.life_ins_recipi_colum.Width = 90
        '
        'life_ins_tax_colum
        '
        Me.life_ins_tax_colum.DataSource = Me.LitaxmstBindingSource
        Me.life_ins_tax_colum.DataPropertyName = "li_tax_mno"
        Me.life_ins_tax_colum.DisplayMember = "li_tax"
        Me.life_ins_tax_colum.HeaderText = "税区分"
        Me.life_ins_tax_colum.Name = "life_ins_tax_colum"
        Me.life_ins_tax_colum.ValueMember = "li_tax"
        Me.life_ins_tax_colum.Width = 60
        '
        'life_ins_cont_year_colum
        '
        Me.life_ins_cont_year_colum.DataPropertyName = "cont_year"
        Me.life_ins_cont_year_colum.HeaderText = "契約年"
        Me.life_ins_cont_year_colum.Name = "life_ins_cont_year_colum"
        Me.life_ins_cont_year_colum.Width = 60
        '
        'life_ins_cont_age_colum
        '
        Me.life_ins_cont_age_colum.DataPropertyName = "cont_age"
        Me.life_ins_cont_age_colum.HeaderText = "契約年齢"
        Me.life_ins_cont_age_colum.Name = "life_ins_cont_age_colum"
        Me.life_ins_cont_age_colum.Width = 66
        '
        'life_ins_pay_period_colum
        '
        Me.life_ins_pay_period_colum.DataPropertyName = "payment_period"
        Me.life_ins_pay_period_colum.HeaderText = "払込期間"
        Me.life_ins_pay_period_colum.Name = "life_ins_pay_period_colum"
        Me.life_ins_pay_period_colum.Width = 66
        '
        'life_ins_security_amount_colum
        '
        Me.life_ins_security_amount_colum.DataPropertyName = "security_amount"
        Me.life_ins_security_amount_colum.HeaderText = "保険金額"
        Me.life_ins_security_amount_colum.Name = "life_ins_security_amount_colum"
        Me.life_ins_security_amount_colum.Width = 66
        '
        'life_ins_annual_premium_colum
        '
        Me.life_ins_annual_premium_colum.DataPropertyName = "annual_premium"
        Me.life_ins_annual_premium_colum.HeaderText = "年間保険料"
        Me.life_ins_annual_premium_colum.Name = "life_ins_annual_premium_colum"
        Me.life_ins_annual_premium_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        '
        'lifeins_family_no_colum1
        '
        Me.lifeins_family_no_colum1.DataPropertyName = "family_no"
        Me.lifeins_family_no_colum1.HeaderText = "family_no"
        Me.lifeins_family_no_colum1.Name = "lifeins_family_no_colum1"
        Me.lifeins_family_no_colum1.Visible = False
        '
        'lifeins_fami_pat_no_colum1
        '
        Me.lifeins_fami_pat_no_colum1.DataPropertyName = "fami_pat_no"
        Me.lifeins_fami_pat_no_colum1.HeaderText = "fami_pat_no"
        Me.lifeins_fami_pat_no_colum1.Name = "lifeins_fami_pat_no_colum1"
        Me.lifeins_fami_pat_no_colum1.Visible = False
        '
        'LifeinsnoDataGridViewTextBoxColumn
        '
        Me.LifeinsnoDataGridViewTextBoxColumn.DataPropertyName = "life_ins_no"
        Me.LifeinsnoDataGridViewTextBoxColumn.HeaderText = "life_ins_no"
        Me.LifeinsnoDataGridViewTextBoxColumn.Name = "LifeinsnoDataGridViewTextBoxColumn"
        Me.LifeinsnoDataGridViewTextBoxColumn.Visible = False
        '
        'life_ins_all_panel
        '
        Me.life_ins_all_panel.Controls.Add(Me.life_ins_allyear_label)
        Me.life_ins_all_panel.Controls.Add(Me.life_ins_allyear)
        Me.life_ins_all_panel.Controls.Add(Me.life_ins_allyear_unit_label)
        Me.life_ins_all_panel.Controls.Add(Me.life_ins_yearall_label)
        Me.life_ins_all_panel.Controls.Add(Me.life_ins_yearall)
        Me.life_ins_all_panel.Controls.Add(Me.life_ins_yearall_unit_label)
        Me.life_ins_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.life_ins_all_panel.Name = "life_ins_all_panel"
        Me.life_ins_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.life_ins_all_panel.TabIndex = 2
        '
        'life_ins_allyear_label
        '
        Me.life_ins_allyear_label.AutoSize = True
        Me.life_ins_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.life_ins_allyear_label.Name = "life_ins_allyear_label"
        Me.life_ins_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.life_ins_allyear_label.TabIndex = 0
        Me.life_ins_allyear_label.Text = "合計金額"
        '
        'life_ins_allyear
        '
        Me.life_ins_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "li_ins_all", True))
        Me.life_ins_allyear.Location = New System.Drawing.Point(55, 3)
        Me.life_ins_allyear.Name = "life_ins_allyear"
        Me.life_ins_allyear.ReadOnly = True
        Me.life_ins_allyear.Size = New System.Drawing.Size(90, 19)
        Me.life_ins_allyear.TabIndex = 1
        '
        'life_ins_allyear_unit_label
        '
        Me.life_ins_allyear_unit_label.AutoSize = True
        Me.life_ins_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.life_ins_allyear_unit_label.Name = "life_ins_allyear_unit_label"
        Me.life_ins_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.life_ins_allyear_unit_label.TabIndex = 2
        Me.life_ins_allyear_unit_label.Text = "万円"
        '
        'life_ins_yearall_label
        '
        Me.life_ins_yearall_label.AutoSize = True
        Me.life_ins_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.life_ins_yearall_label.Name = "life_ins_yearall_label"
        Me.life_ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.life_ins_yearall_label.TabIndex = 3
        Me.life_ins_yearall_label.Text = "年間合計"
        '
        'life_ins_yearall
        '
        Me.life_ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "li_ins_yearall", True))
        Me.life_ins_yearall.Location = New System.Drawing.Point(235, 3)
        Me.life_ins_yearall.Name = "life_ins_yearall"
        Me.life_ins_yearall.ReadOnly = True
        Me.life_ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.life_ins_yearall.TabIndex = 4
        '
        'life_ins_yearall_unit_label
        '
        Me.life_ins_yearall_unit_label.AutoSize = True
        Me.life_ins_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.life_ins_yearall_unit_label.Name = "life_ins_yearall_unit_label"
        Me.life_ins_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.life_ins_yearall_unit_label.TabIndex = 5
        Me.life_ins_yearall_unit_label.Text = "万円"
        '
        'life_ins_end_panel
        '
        Me.life_ins_end_panel.Location = New System.Drawing.Point(3, 892)
        Me.life_ins_end_panel.Name = "life_ins_end_panel"
        Me.life_ins_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.life_ins_end_panel.TabIndex = 6
        '
        'damage_ins_panel
        '
        Me.damage_ins_panel.Controls.Add(Me.damage_ins_group)
        Me.damage_ins_panel.Location = New System.Drawing.Point(3, 898)
        Me.damage_ins_panel.Name = "damage_ins_panel"
        Me.damage_ins_panel.Size = New System.Drawing.Size(969, 221)
        Me.damage_ins_panel.TabIndex = 7
        '
        'damage_ins_group
        '
        Me.damage_ins_group.Controls.Add(Me.damage_ins_chk)
        Me.damage_ins_group.Controls.Add(Me.damage_ins_datalist)
        Me.damage_ins_group.Controls.Add(Me.damage_ins_all_panel)
        Me.damage_ins_group.Location = New System.Drawing.Point(3, 3)
        Me.damage_ins_group.Name = "damage_ins_group"
        Me.damage_ins_group.Size = New System.Drawing.Size(963, 211)
        Me.damage_ins_group.TabIndex = 0
        Me.damage_ins_group.TabStop = False
        Me.damage_ins_group.Text = " 損害保険 "
        '
        'damage_ins_chk
        '
        Me.damage_ins_chk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Fampattblf1BindingSource, "damage_ins_chk", True))
        Me.damage_ins_chk.AutoSize = True
        Me.damage_ins_chk.Location = New System.Drawing.Point(6, 20)
        Me.damage_ins_chk.Name = "damage_ins_chk"
        Me.damage_ins_chk.Size = New System.Drawing.Size(65, 16)
        Me.damage_ins_chk.TabIndex = 0
        Me.damage_ins_chk.Text = "該当なし"
        Me.damage_ins_chk.UseVisualStyleBackColor = True
        '
        'damage_ins_datalist
        '
        Me.damage_ins_datalist.AllowUserToResizeRows = False
        Me.damage_ins_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.damage_ins_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.damage_ins_company_colum, Me.damage_ins_type_colum, Me.damage_ins_cont_colum, Me.damage_ins_insure_colum, Me.damage_ins_recipi_colum, Me.damage_ins_cont_year_colum, Me.damage_ins_cont_age_colum, Me.damage_ins_pay_period_colum, Me.damage_ins_tax_colum, Me.damage_ins_security_amount_colum, Me.damage_ins_annual_premium_colum, Me.IdDataGridViewTextBoxColumn, Me.damageins_family_no_colum1, Me.damageins_fami_pat_no_colum1, Me.DamageinsnoDataGridViewTextBoxColumn})
        Me.damage_ins_datalist.DataSource = Me.DamageinstblBindingSource
        Me.damage_ins_datalist.Location = New System.Drawing.Point(6, 38)
        Me.damage_ins_datalist.Name = "damage_ins_datalist"
        Me.damage_ins_datalist.RowTemplate.Height = 21
        Me.damage_ins_datalist.Size = New System.Drawing.Size(951, 130)
        Me.damage_ins_datalist.TabIndex = 1
        '
        'damage_ins_company_colum
        '
        Me.damage_ins_company_colum.DataPropertyName = "da_company_mno"
        Me.damage_ins_company_colum.HeaderText = "保険会社名"
        Me.damage_ins_company_colum.Name = "damage_ins_company_colum"
        Me.damage_ins_company_colum.Width = 78
        '
        'damage_ins_type_colum
        '
        Me.damage_ins_type_colum.DataSource = Me.DatypemstBindingSource
        Me.damage_ins_type_colum.DataPropertyName = "da_type_mno"
        Me.damage_ins_type_colum.DisplayMember = "da_type_name"
        Me.damage_ins_type_colum.HeaderText = "保険種類"
        Me.damage_ins_type_colum.Name = "damage_ins_type_colum"
        Me.damage_ins_type_colum.ValueMember = "da_type_name"
        Me.damage_ins_type_colum.Width = 66
        '
        'damage_ins_cont_colum
        '
        Me.damage_ins_cont_colum.DataSource = Me.FamstrutblBindingSource
        Me.damage_ins_cont_colum.DataPropertyName = "cont_fs_no"
        Me.damage_ins_cont_colum.DisplayMember = "fam_name"
        Me.damage_ins_cont_colum.HeaderText = "契約者"
        Me.damage_ins_cont_colum.Name = "damage_ins_cont_colum"
        Me.damage_ins_cont_colum.ValueMember = "fam_name"
        Me.damage_ins_cont_colum.Width = 90
        '
        'damage_ins_insure_colum
        '
        Me.damage_ins_insure_colum.DataSource = Me.FamstrutblBindingSource
        Me.damage_ins_insure_colum.DataPropertyName = "insure_fs_no"
        Me.damage_ins_insure_colum.DisplayMember = "fam_name"
        Me.damage_ins_insure_colum.HeaderText = "被保険者"
        Me.damage_ins_insure_colum.Name = "damage_ins_insure_colum"
        Me.damage_ins_insure_colum.ValueMember = "fam_name"
        Me.damage_ins_insure_colum.Width = 90
        '
        'damage_ins_recipi_colum
        '
        Me.damage_ins_recipi_colum.DataSource = Me.FamstrutblBindingSource
        Me.damage_ins_recipi_colum.DataPropertyName = "recipi_fs_no"
        Me.damage_ins_recipi_colum.DisplayMember = "fam_name"
        Me.damage_ins_recipi_colum.HeaderText = "受取人"
        Me.damage_ins_recipi_colum.Name = "damage_ins_recipi_colum"
        Me.damage_ins_recipi_colum.ValueMember = "fam_name"
        Me.damage_ins_recipi_colum.Width = 90
        '
        'damage_ins_cont_year_colum
        '
        Me.damage_ins_cont_year_colum.DataPropertyName = "cont_year"
        Me.damage_ins_cont_year_colum.HeaderText = "契約年"
        Me.damage_ins_cont_year_colum.Name = "damage_ins_cont_year_colum"
        Me.damage_ins_cont_year_colum.Width = 60
        '
        'damage_ins_cont_age_colum
        '
        Me.damage_ins_cont_age_colum.DataPropertyName = "cont_age"
        Me.damage_ins_cont_age_colum.HeaderText = "契約年齢"
        Me.damage_ins_cont_age_colum.Name = "damage_ins_cont_age_colum"
        Me.damage_ins_cont_age_colum.Width = 66
        '
        'damage_ins_pay_period_colum
        '
        Me.damage_ins_pay_period_colum.DataPropertyName = "payment_period"
        Me.damage_ins_pay_period_colum.HeaderText = "払込期間"
        Me.damage_ins_pay_period_colum.Name = "damage_ins_pay_period_colum"
        Me.damage_ins_pay_period_colum.Width = 66
        '
        'damage_ins_tax_colum
        '
        Me.damage_ins_tax_colum.DataPropertyName = "da_tax_mno"
        Me.damage_ins_tax_colum.HeaderText = "税区分"
        Me.damage_ins_tax_colum.Name = "damage_ins_tax_colum"
        Me.damage_ins_tax_colum.Width = 60
        '
        'damage_ins_security_amount_colum
        '
        Me.damage_ins_security_amount_colum.DataPropertyName = "security_amount"
        Me.damage_ins_security_amount_colum.HeaderText = "保険金額"
        Me.damage_ins_security_amount_colum.Name = "damage_ins_security_amount_colum"
        Me.damage_ins_security_amount_colum.Width = 66
        '
        'damage_ins_annual_premium_colum
        '
        Me.damage_ins_annual_premium_colum.DataPropertyName = "annual_premium"
        Me.damage_ins_annual_premium_colum.HeaderText = "年間保険料"
        Me.damage_ins_annual_premium_colum.Name = "damage_ins_annual_premium_colum"
        Me.damage_ins_annual_premium_colum.Width = 78
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'damageins_family_no_colum1
        '
        Me.damageins_family_no_colum1.DataPropertyName = "family_no"
        Me.damageins_family_no_colum1.HeaderText = "family_no"
        Me.damageins_family_no_colum1.Name = "damageins_family_no_colum1"
        Me.damageins_family_no_colum1.Visible = False
        '
        'damageins_fami_pat_no_colum1
        '
        Me.damageins_fami_pat_no_colum1.DataPropertyName = "fami_pat_no"
        Me.damageins_fami_pat_no_colum1.HeaderText = "fami_pat_no"
        Me.damageins_fami_pat_no_colum1.Name = "damageins_fami_pat_no_colum1"
        Me.damageins_fami_pat_no_colum1.Visible = False
        '
        'DamageinsnoDataGridViewTextBoxColumn
        '
        Me.DamageinsnoDataGridViewTextBoxColumn.DataPropertyName = "damage_ins_no"
        Me.DamageinsnoDataGridViewTextBoxColumn.HeaderText = "damage_ins_no"
        Me.DamageinsnoDataGridViewTextBoxColumn.Name = "DamageinsnoDataGridViewTextBoxColumn"
        Me.DamageinsnoDataGridViewTextBoxColumn.Visible = False
        '
        'damage_ins_all_panel
        '
        Me.damage_ins_all_panel.Controls.Add(Me.damage_ins_allyear_label)
        Me.damage_ins_all_panel.Controls.Add(Me.damage_ins_allyear)
        Me.damage_ins_all_panel.Controls.Add(Me.damage_ins_allyear_unit_label)
        Me.damage_ins_all_panel.Controls.Add(Me.damage_ins_yearall_label)
        Me.damage_ins_all_panel.Controls.Add(Me.damage_ins_yearall)
        Me.damage_ins_all_panel.Controls.Add(Me.damage_ins_yearall_unit_label)
        Me.damage_ins_all_panel.Location = New System.Drawing.Point(6, 172)
        Me.damage_ins_all_panel.Name = "damage_ins_all_panel"
        Me.damage_ins_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.damage_ins_all_panel.TabIndex = 2
        '
        'damage_ins_allyear_label
        '
        Me.damage_ins_allyear_label.AutoSize = True
        Me.damage_ins_allyear_label.Location = New System.Drawing.Point(3, 7)
        Me.damage_ins_allyear_label.Name = "damage_ins_allyear_label"
        Me.damage_ins_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.damage_ins_allyear_label.TabIndex = 0
        Me.damage_ins_allyear_label.Text = "合計金額"
        '
        'damage_ins_allyear
        '
        Me.damage_ins_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "da_ins_all", True))
        Me.damage_ins_allyear.Location = New System.Drawing.Point(55, 3)
        Me.damage_ins_allyear.Name = "damage_ins_allyear"
        Me.damage_ins_allyear.ReadOnly = True
        Me.damage_ins_allyear.Size = New System.Drawing.Size(90, 19)
        Me.damage_ins_allyear.TabIndex = 1
        '
        'damage_ins_allyear_unit_label
        '
        Me.damage_ins_allyear_unit_label.AutoSize = True
        Me.damage_ins_allyear_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.damage_ins_allyear_unit_label.Name = "damage_ins_allyear_unit_label"
        Me.damage_ins_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.damage_ins_allyear_unit_label.TabIndex = 2
        Me.damage_ins_allyear_unit_label.Text = "万円"
        '
        'damage_ins_yearall_label
        '
        Me.damage_ins_yearall_label.AutoSize = True
        Me.damage_ins_yearall_label.Location = New System.Drawing.Point(183, 7)
        Me.damage_ins_yearall_label.Name = "damage_ins_yearall_label"
        Me.damage_ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.damage_ins_yearall_label.TabIndex = 3
        Me.damage_ins_yearall_label.Text = "年間合計"
        '
        'damage_ins_yearall
        '
        Me.damage_ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "da_ins_yearall", True))
        Me.damage_ins_yearall.Location = New System.Drawing.Point(235, 3)
        Me.damage_ins_yearall.Name = "damage_ins_yearall"
        Me.damage_ins_yearall.ReadOnly = True
        Me.damage_ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.damage_ins_yearall.TabIndex = 4
        '
        'damage_ins_yearall_unit_label
        '
        Me.damage_ins_yearall_unit_label.AutoSize = True
        Me.damage_ins_yearall_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.damage_ins_yearall_unit_label.Name = "damage_ins_yearall_unit_label"
        Me.damage_ins_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.damage_ins_yearall_unit_label.TabIndex = 5
        Me.damage_ins_yearall_unit_label.Text = "万円"
        '
        'damage_ins_end_panel
        '
        Me.damage_ins_end_panel.Location = New System.Drawing.Point(3, 1123)
        Me.damage_ins_end_panel.Name = "damage_ins_end_panel"
        Me.damage_ins_end_panel.Size = New System.Drawing.Size(969, 2)
        Me.damage_ins_end_panel.TabIndex = 8
        '
        'ins_all_panel
        '
        Me.ins_all_panel.Controls.Add(Me.ins_yearall_label)
        Me.ins_all_panel.Controls.Add(Me.ins_yearall)
        Me.ins_all_panel.Controls.Add(Me.ins_yearall_unit_label)
        Me.ins_all_panel.Controls.Add(Me.ins_allyear_label)
        Me.ins_all_panel.Controls.Add(Me.ins_allyear)
        Me.ins_all_panel.Controls.Add(Me.ins_allyear_unit_label)
        Me.ins_all_panel.Location = New System.Drawing.Point(3, 1129)
        Me.ins_all_panel.Name = "ins_all_panel"
        Me.ins_all_panel.Size = New System.Drawing.Size(366, 29)
        Me.ins_all_panel.TabIndex = 9
        '
        'ins_yearall_label
        '
        Me.ins_yearall_label.AutoSize = True
        Me.ins_yearall_label.Location = New System.Drawing.Point(3, 7)
        Me.ins_yearall_label.Name = "ins_yearall_label"
        Me.ins_yearall_label.Size = New System.Drawing.Size(50, 12)
        Me.ins_yearall_label.TabIndex = 0
        Me.ins_yearall_label.Text = "年間合計"
        '
        'ins_yearall
        '
        Me.ins_yearall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "ins_yearall", True))
        Me.ins_yearall.Location = New System.Drawing.Point(55, 3)
        Me.ins_yearall.Name = "ins_yearall"
        Me.ins_yearall.ReadOnly = True
        Me.ins_yearall.Size = New System.Drawing.Size(90, 19)
        Me.ins_yearall.TabIndex = 1
        '
        'ins_yearall_unit_label
        '
        Me.ins_yearall_unit_label.AutoSize = True
        Me.ins_yearall_unit_label.Location = New System.Drawing.Point(151, 7)
        Me.ins_yearall_unit_label.Name = "ins_yearall_unit_label"
        Me.ins_yearall_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.ins_yearall_unit_label.TabIndex = 2
        Me.ins_yearall_unit_label.Text = "万円"
        '
        'ins_allyear_label
        '
        Me.ins_allyear_label.AutoSize = True
        Me.ins_allyear_label.Location = New System.Drawing.Point(183, 7)
        Me.ins_allyear_label.Name = "ins_allyear_label"
        Me.ins_allyear_label.Size = New System.Drawing.Size(50, 12)
        Me.ins_allyear_label.TabIndex = 3
        Me.ins_allyear_label.Text = "合計金額"
        '
        'ins_allyear
        '
        Me.ins_allyear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "ins_all", True))
        Me.ins_allyear.Location = New System.Drawing.Point(235, 3)
        Me.ins_allyear.Name = "ins_allyear"
        Me.ins_allyear.ReadOnly = True
        Me.ins_allyear.Size = New System.Drawing.Size(90, 19)
        Me.ins_allyear.TabIndex = 4
        '
        'ins_allyear_unit_label
        '
        Me.ins_allyear_unit_label.AutoSize = True
        Me.ins_allyear_unit_label.Location = New System.Drawing.Point(331, 7)
        Me.ins_allyear_unit_label.Name = "ins_allyear_unit_label"
        Me.ins_allyear_unit_label.Size = New System.Drawing.Size(26, 12)
        Me.ins_allyear_unit_label.TabIndex = 5
        Me.ins_allyear_unit_label.Text = "万円"
        '
        'fund_transfer_tab
        '
        Me.fund_transfer_tab.AutoScroll = True
        Me.fund_transfer_tab.Location = New System.Drawing.Point(4, 22)
        Me.fund_transfer_tab.Name = "fund_transfer_tab"
        Me.fund_transfer_tab.Size = New System.Drawing.Size(1000, 474)
        Me.fund_transfer_tab.TabIndex = 16
        Me.fund_transfer_tab.Text = "資金移動"
        Me.fund_transfer_tab.UseVisualStyleBackColor = True
        '
        'last_up_date_text
        '
        Me.last_up_date_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "update_date", True))
        Me.last_up_date_text.Location = New System.Drawing.Point(94, 66)
        Me.last_up_date_text.Name = "last_up_date_text"
        Me.last_up_date_text.ReadOnly = True
        Me.last_up_date_text.Size = New System.Drawing.Size(80, 19)
        Me.last_up_date_text.TabIndex = 1
        '
        'base_date_text
        '
        Me.base_date_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "base_date", True))
        Me.base_date_text.Location = New System.Drawing.Point(8, 66)
        Me.base_date_text.Name = "base_date_text"
        Me.base_date_text.ReadOnly = True
        Me.base_date_text.Size = New System.Drawing.Size(80, 19)
        Me.base_date_text.TabIndex = 2
        '
        'closing_month
        '
        Me.closing_month.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "closing_month", True))
        Me.closing_month.Location = New System.Drawing.Point(180, 66)
        Me.closing_month.Name = "closing_month"
        Me.closing_month.ReadOnly = True
        Me.closing_month.Size = New System.Drawing.Size(40, 19)
        Me.closing_month.TabIndex = 3
        '
        'lifeplan_income_text
        '
        Me.lifeplan_income_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "all_income", True))
        Me.lifeplan_income_text.Location = New System.Drawing.Point(226, 66)
        Me.lifeplan_income_text.Name = "lifeplan_income_text"
        Me.lifeplan_income_text.ReadOnly = True
        Me.lifeplan_income_text.Size = New System.Drawing.Size(90, 19)
        Me.lifeplan_income_text.TabIndex = 4
        '
        'lifeplan_pay_text
        '
        Me.lifeplan_pay_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattblf1BindingSource, "all_pay", True))
        Me.lifeplan_pay_text.Location = New System.Drawing.Point(322, 66)
        Me.lifeplan_pay_text.Name = "lifeplan_pay_text"
        Me.lifeplan_pay_text.ReadOnly = True
        Me.lifeplan_pay_text.Size = New System.Drawing.Size(90, 19)
        Me.lifeplan_pay_text.TabIndex = 5
        '
        'back_menu_btn
        '
        Me.back_menu_btn.Location = New System.Drawing.Point(893, 28)
        Me.back_menu_btn.Name = "back_menu_btn"
        Me.back_menu_btn.Size = New System.Drawing.Size(116, 40)
        Me.back_menu_btn.TabIndex = 6
        Me.back_menu_btn.Text = "リストに戻る"
        Me.back_menu_btn.UseVisualStyleBackColor = True
        '
        'name_fam7
        '
        Me.name_fam7.AutoSize = True
        Me.name_fam7.Location = New System.Drawing.Point(776, 32)
        Me.name_fam7.Name = "name_fam7"
        Me.name_fam7.Size = New System.Drawing.Size(95, 12)
        Me.name_fam7.TabIndex = 7
        '
        'pic_fam7
        '
        Me.pic_fam7.Location = New System.Drawing.Point(758, 30)
        Me.pic_fam7.Name = "pic_fam7"
        Me.pic_fam7.Size = New System.Drawing.Size(16, 16)
        Me.pic_fam7.TabIndex = 8
        Me.pic_fam7.TabStop = False
        '
        'name_fam6
        '
        Me.name_fam6.AutoSize = True
        Me.name_fam6.Location = New System.Drawing.Point(651, 32)
        Me.name_fam6.Name = "name_fam6"
        Me.name_fam6.Size = New System.Drawing.Size(95, 12)
        Me.name_fam6.TabIndex = 9
        '
        'pic_fam6
        '
        Me.pic_fam6.Location = New System.Drawing.Point(633, 30)
        Me.pic_fam6.Name = "pic_fam6"
        Me.pic_fam6.Size = New System.Drawing.Size(16, 16)
        Me.pic_fam6.TabIndex = 10
        Me.pic_fam6.TabStop = False
        '
        'name_fam5
        '
        Me.name_fam5.AutoSize = True
        Me.name_fam5.Location = New System.Drawing.Point(526, 32)
        Me.name_fam5.Name = "name_fam5"
        Me.name_fam5.Size = New System.Drawing.Size(95, 12)
        Me.name_fam5.TabIndex = 11
        '
        'pic_fam5
        '
        Me.pic_fam5.Location = New System.Drawing.Point(508, 30)
        Me.pic_fam5.Name = "pic_fam5"
        Me.pic_fam5.Size = New System.Drawing.Size(16, 16)
        Me.pic_fam5.TabIndex = 12
        Me.pic_fam5.TabStop = False
        '
        'Cover_btn
        '
        Me.Cover_btn.Location = New System.Drawing.Point(110, 632)
        Me.Cover_btn.Name = "Cover_btn"
        Me.Cover_btn.Size = New System.Drawing.Size(100, 45)
        Me.Cover_btn.TabIndex = 13
        Me.Cover_btn.Text = "表紙"
        Me.Cover_btn.UseVisualStyleBackColor = True
        '
        'help_panel
        '
        Me.help_panel.Controls.Add(Me.help_label)
        Me.help_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.help_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.help_panel.Location = New System.Drawing.Point(4, 602)
        Me.help_panel.Name = "help_panel"
        Me.help_panel.Size = New System.Drawing.Size(1008, 25)
        Me.help_panel.TabIndex = 14
        '
        'help_label
        '
        Me.help_label.ForeColor = System.Drawing.Color.BlanchedAlmond
        Me.help_label.AutoSize = True
        Me.help_label.Location = New System.Drawing.Point(6, 6)
        Me.help_label.Name = "help_label"
        Me.help_label.Size = New System.Drawing.Size(33, 12)
        Me.help_label.TabIndex = 0
        Me.help_label.Text = "ヘルプ"
        '
        'sel_fami_pat_no
        '
        Me.sel_fami_pat_no.Location = New System.Drawing.Point(464, 66)
        Me.sel_fami_pat_no.Name = "sel_fami_pat_no"
        Me.sel_fami_pat_no.Size = New System.Drawing.Size(40, 19)
        Me.sel_fami_pat_no.TabIndex = 15
        Me.sel_fami_pat_no.Visible = False
        '
        'plan_sel_family_no
        '
        Me.plan_sel_family_no.Location = New System.Drawing.Point(418, 66)
        Me.plan_sel_family_no.Name = "plan_sel_family_no"
        Me.plan_sel_family_no.Size = New System.Drawing.Size(40, 19)
        Me.plan_sel_family_no.TabIndex = 16
        Me.plan_sel_family_no.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.編集ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1017, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'master_btn
        '
        Me.master_btn.Location = New System.Drawing.Point(4, 632)
        Me.master_btn.Name = "master_btn"
        Me.master_btn.Size = New System.Drawing.Size(100, 45)
        Me.master_btn.TabIndex = 18
        Me.master_btn.Text = "マスタ"
        Me.master_btn.UseVisualStyleBackColor = True
        '
        'cash_flow_btn
        '
        Me.cash_flow_btn.Location = New System.Drawing.Point(216, 632)
        Me.cash_flow_btn.Name = "cash_flow_btn"
        Me.cash_flow_btn.Size = New System.Drawing.Size(100, 45)
        Me.cash_flow_btn.TabIndex = 19
        Me.cash_flow_btn.Text = "全シート"
        Me.cash_flow_btn.UseVisualStyleBackColor = True
        '
        'saving_graph_btn
        '
        Me.saving_graph_btn.Location = New System.Drawing.Point(322, 632)
        Me.saving_graph_btn.Name = "saving_graph_btn"
        Me.saving_graph_btn.Size = New System.Drawing.Size(112, 45)
        Me.saving_graph_btn.TabIndex = 20
        Me.saving_graph_btn.Text = "キャシュフローと貯蓄残高推移グラフ"
        Me.saving_graph_btn.UseVisualStyleBackColor = True
        '
        'flow_stock_btn
        '
        Me.flow_stock_btn.Location = New System.Drawing.Point(440, 632)
        Me.flow_stock_btn.Name = "flow_stock_btn"
        Me.flow_stock_btn.Size = New System.Drawing.Size(100, 45)
        Me.flow_stock_btn.TabIndex = 21
        Me.flow_stock_btn.Text = "フローストック現状"
        Me.flow_stock_btn.UseVisualStyleBackColor = True
        '
        'reflect_btn
        '
        Me.reflect_btn.Location = New System.Drawing.Point(908, 632)
        Me.reflect_btn.Name = "reflect_btn"
        Me.reflect_btn.Size = New System.Drawing.Size(104, 45)
        Me.reflect_btn.TabIndex = 22
        Me.reflect_btn.Text = "反映"
        Me.reflect_btn.UseVisualStyleBackColor = True
        '
        'name_fam1
        '
        Me.name_fam1.AutoSize = True
        Me.name_fam1.Location = New System.Drawing.Point(26, 32)
        Me.name_fam1.Name = "name_fam1"
        Me.name_fam1.Size = New System.Drawing.Size(95, 12)
        Me.name_fam1.TabIndex = 23
        '
        'pic_fam1
        '
        Me.pic_fam1.Location = New System.Drawing.Point(8, 30)
        Me.pic_fam1.Name = "pic_fam1"
        Me.pic_fam1.Size = New System.Drawing.Size(16, 16)
        Me.pic_fam1.TabIndex = 24
        Me.pic_fam1.TabStop = False
        '
        'name_fam2
        '
        Me.name_fam2.AutoSize = True
        Me.name_fam2.Location = New System.Drawing.Point(151, 32)
        Me.name_fam2.Name = "name_fam2"
        Me.name_fam2.Size = New System.Drawing.Size(95, 12)
        Me.name_fam2.TabIndex = 25
        '
        'pic_fam2
        '
        Me.pic_fam2.Location = New System.Drawing.Point(133, 30)
        Me.pic_fam2.Name = "pic_fam2"
        Me.pic_fam2.Size = New System.Drawing.Size(16, 16)
        Me.pic_fam2.TabIndex = 26
        Me.pic_fam2.TabStop = False
        '
        'name_fam3
        '
        Me.name_fam3.AutoSize = True
        Me.name_fam3.Location = New System.Drawing.Point(276, 32)
        Me.name_fam3.Name = "name_fam3"
        Me.name_fam3.Size = New System.Drawing.Size(95, 12)
        Me.name_fam3.TabIndex = 27
        '
        'pic_fam3
        '
        Me.pic_fam3.Location = New System.Drawing.Point(258, 30)
        Me.pic_fam3.Name = "pic_fam3"
        Me.pic_fam3.Size = New System.Drawing.Size(16, 16)
        Me.pic_fam3.TabIndex = 28
        Me.pic_fam3.TabStop = False
        '
        'name_fam4
        '
        Me.name_fam4.AutoSize = True
        Me.name_fam4.Location = New System.Drawing.Point(401, 32)
        Me.name_fam4.Name = "name_fam4"
        Me.name_fam4.Size = New System.Drawing.Size(95, 12)
        Me.name_fam4.TabIndex = 29
        '
        'pic_fam4
        '
        Me.pic_fam4.Location = New System.Drawing.Point(383, 30)
        Me.pic_fam4.Name = "pic_fam4"
        Me.pic_fam4.Size = New System.Drawing.Size(16, 16)
        Me.pic_fam4.TabIndex = 30
        Me.pic_fam4.TabStop = False
        '
        'base_date_label
        '
        Me.base_date_label.AutoSize = True
        Me.base_date_label.Location = New System.Drawing.Point(8, 52)
        Me.base_date_label.Name = "base_date_label"
        Me.base_date_label.Size = New System.Drawing.Size(80, 12)
        Me.base_date_label.TabIndex = 31
        Me.base_date_label.Text = "基準日"
        '
        'last_up_date_label
        '
        Me.last_up_date_label.AutoSize = True
        Me.last_up_date_label.Location = New System.Drawing.Point(94, 52)
        Me.last_up_date_label.Name = "last_up_date_label"
        Me.last_up_date_label.Size = New System.Drawing.Size(80, 12)
        Me.last_up_date_label.TabIndex = 32
        Me.last_up_date_label.Text = "最終更新日"
        '
        'closing_month_label
        '
        Me.closing_month_label.AutoSize = True
        Me.closing_month_label.Location = New System.Drawing.Point(180, 52)
        Me.closing_month_label.Name = "closing_month_label"
        Me.closing_month_label.Size = New System.Drawing.Size(40, 12)
        Me.closing_month_label.TabIndex = 33
        Me.closing_month_label.Text = "決算月"
        '
        'lifeplan_income_label
        '
        Me.lifeplan_income_label.AutoSize = True
        Me.lifeplan_income_label.Location = New System.Drawing.Point(226, 52)
        Me.lifeplan_income_label.Name = "lifeplan_income_label"
        Me.lifeplan_income_label.Size = New System.Drawing.Size(90, 12)
        Me.lifeplan_income_label.TabIndex = 34
        Me.lifeplan_income_label.Text = "総収入"
        '
        'lifeplan_pay_label
        '
        Me.lifeplan_pay_label.AutoSize = True
        Me.lifeplan_pay_label.Location = New System.Drawing.Point(322, 52)
        Me.lifeplan_pay_label.Name = "lifeplan_pay_label"
        Me.lifeplan_pay_label.Size = New System.Drawing.Size(90, 12)
        Me.lifeplan_pay_label.TabIndex = 35
        Me.lifeplan_pay_label.Text = "総支出"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.データを吐き出すToolStripMenuItem, Me.データを読み込むToolStripMenuItem, Me.閉じるToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        'データを吐き出すToolStripMenuItem
        '
        Me.データを吐き出すToolStripMenuItem.Name = "データを吐き出すToolStripMenuItem"
        Me.データを吐き出すToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.データを吐き出すToolStripMenuItem.Text = "データを吐き出す"
        '
        'データを読み込むToolStripMenuItem
        '
        Me.データを読み込むToolStripMenuItem.Name = "データを読み込むToolStripMenuItem"
        Me.データを読み込むToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.データを読み込むToolStripMenuItem.Text = "データを読み込む"
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.閉じるToolStripMenuItem.Text = "閉じる"
        '
        '編集ToolStripMenuItem
        '
        Me.編集ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.コピーToolStripMenuItem, Me.切り取りToolStripMenuItem, Me.貼り付けToolStripMenuItem})
        Me.編集ToolStripMenuItem.Name = "編集ToolStripMenuItem"
        Me.編集ToolStripMenuItem.Size = New System.Drawing.Size(86, 22)
        Me.編集ToolStripMenuItem.Text = "編集"
        '
        'コピーToolStripMenuItem
        '
        Me.コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        Me.コピーToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.コピーToolStripMenuItem.Text = "コピー"
        '
        '切り取りToolStripMenuItem
        '
        Me.切り取りToolStripMenuItem.Name = "切り取りToolStripMenuItem"
        Me.切り取りToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.切り取りToolStripMenuItem.Text = "切り取り"
        '
        '貼り付けToolStripMenuItem
        '
        Me.貼り付けToolStripMenuItem.Name = "貼り付けToolStripMenuItem"
        Me.貼り付けToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.貼り付けToolStripMenuItem.Text = "貼り付け"
        '
        'Eme_chi_edu_tbl4_4BindingSource
        '
        Me.Eme_chi_edu_tbl4_4BindingSource.DataMember = "eme_chi_edu_tbl4_4"
        Me.Eme_chi_edu_tbl4_4BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_4TableAdapter
        '
        Me.Eme_chi_edu_tbl4_4TableAdapter.ClearBeforeFill = True
        '
        'Loan_tblTableAdapter
        '
        Me.Loan_tblTableAdapter.ClearBeforeFill = True
        '
        'FinassettblBindingSource
        '
        Me.FinassettblBindingSource.DataMember = "fin_asset_tbl"
        Me.FinassettblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fin_asset_tblTableAdapter
        '
        Me.Fin_asset_tblTableAdapter.ClearBeforeFill = True
        '
        'AssetmstBindingSource
        '
        Me.AssetmstBindingSource.DataMember = "asset_mst"
        Me.AssetmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrdfoundtbl3BindingSource
        '
        Me.Arrdfoundtbl3BindingSource.DataMember = "arrd_found_tbl3"
        Me.Arrdfoundtbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_1BindingSource
        '
        Me.Eme_chi_edu_tbl4_1BindingSource.DataMember = "eme_chi_edu_tbl4_1"
        Me.Eme_chi_edu_tbl4_1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_1TableAdapter
        '
        Me.Eme_chi_edu_tbl4_1TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl4_2BindingSource
        '
        Me.Eme_chi_edu_tbl4_2BindingSource.DataMember = "eme_chi_edu_tbl4_2"
        Me.Eme_chi_edu_tbl4_2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_2TableAdapter
        '
        Me.Eme_chi_edu_tbl4_2TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl4_3BindingSource
        '
        Me.Eme_chi_edu_tbl4_3BindingSource.DataMember = "eme_chi_edu_tbl4_3"
        Me.Eme_chi_edu_tbl4_3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_5BindingSource
        '
        Me.Eme_chi_edu_tbl4_5BindingSource.DataMember = "eme_chi_edu_tbl4_5"
        Me.Eme_chi_edu_tbl4_5BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_7BindingSource
        '
        Me.Eme_chi_edu_tbl4_7BindingSource.DataMember = "eme_chi_edu_tbl4_7"
        Me.Eme_chi_edu_tbl4_7BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_8BindingSource
        '
        Me.Eme_chi_edu_tbl4_8BindingSource.DataMember = "eme_chi_edu_tbl4_8"
        Me.Eme_chi_edu_tbl4_8BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_3TableAdapter
        '
        Me.Eme_chi_edu_tbl4_3TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl4_5TableAdapter
        '
        Me.Eme_chi_edu_tbl4_5TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl4_7TableAdapter
        '
        Me.Eme_chi_edu_tbl4_7TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl4_8TableAdapter
        '
        Me.Eme_chi_edu_tbl4_8TableAdapter.ClearBeforeFill = True
        '
        'Asset_mstTableAdapter
        '
        Me.Asset_mstTableAdapter.ClearBeforeFill = True
        '
        'RealestatetblBindingSource
        '
        Me.RealestatetblBindingSource.DataMember = "real_estate_tbl"
        Me.RealestatetblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Real_estate_tblTableAdapter
        '
        Me.Real_estate_tblTableAdapter.ClearBeforeFill = True
        '
        'EramstBindingSource
        '
        Me.EramstBindingSource.DataMember = "era_mst"
        Me.EramstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Era_mstTableAdapter
        '
        Me.Era_mstTableAdapter.ClearBeforeFill = True
        '
        'MovenummstBindingSource
        '
        Me.MovenummstBindingSource.DataMember = "move_num_mst"
        Me.MovenummstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Move_num_mstTableAdapter
        '
        Me.Move_num_mstTableAdapter.ClearBeforeFill = True
        '
        'LicompanymstBindingSource
        '
        Me.LicompanymstBindingSource.DataMember = "li_company_mst"
        Me.LicompanymstBindingSource.DataSource = Me.MoneyDataSet
        '
        'AllincometblBindingSource
        '
        Me.AllincometblBindingSource.DataMember = "all_income_tbl"
        Me.AllincometblBindingSource.DataSource = Me.MoneyDataSet
        '
        'All_income_tblTableAdapter
        '
        Me.All_income_tblTableAdapter.ClearBeforeFill = True
        '
        'OthincometblBindingSource
        '
        Me.OthincometblBindingSource.DataMember = "oth_income_tbl"
        Me.OthincometblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Oth_income_tblTableAdapter
        '
        Me.Oth_income_tblTableAdapter.ClearBeforeFill = True
        '
        'ReinterdtblBindingSource
        '
        Me.ReinterdtblBindingSource.DataMember = "re_interd_tbl"
        Me.ReinterdtblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Re_interd_tblTableAdapter
        '
        Me.Re_interd_tblTableAdapter.ClearBeforeFill = True
        '
        'ReinterdmstBindingSource
        '
        Me.ReinterdmstBindingSource.DataMember = "re_interd_mst"
        Me.ReinterdmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Re_interd_mstTableAdapter
        '
        Me.Re_interd_mstTableAdapter.ClearBeforeFill = True
        '
        'TmpimcometblBindingSource
        '
        Me.TmpimcometblBindingSource.DataMember = "tmp_imcome_tbl"
        Me.TmpimcometblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Tmp_imcome_tblTableAdapter
        '
        Me.Tmp_imcome_tblTableAdapter.ClearBeforeFill = True
        '
        'TmpincomemstBindingSource
        '
        Me.TmpincomemstBindingSource.DataMember = "tmp_income_mst"
        Me.TmpincomemstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Tmp_income_mstTableAdapter
        '
        Me.Tmp_income_mstTableAdapter.ClearBeforeFill = True
        '
        'AnoimcometblBindingSource
        '
        Me.AnoimcometblBindingSource.DataMember = "ano_imcome_tbl"
        Me.AnoimcometblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Ano_imcome_tblTableAdapter
        '
        Me.Ano_imcome_tblTableAdapter.ClearBeforeFill = True
        '
        'SocinstblBindingSource
        '
        Me.SocinstblBindingSource.DataMember = "soc_ins_tbl"
        Me.SocinstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Soc_ins_tblTableAdapter
        '
        Me.Soc_ins_tblTableAdapter.ClearBeforeFill = True
        '
        'TaxtblBindingSource
        '
        Me.TaxtblBindingSource.DataMember = "tax_tbl"
        Me.TaxtblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Tax_tblTableAdapter
        '
        Me.Tax_tblTableAdapter.ClearBeforeFill = True
        '
        'PaymenttblBindingSource
        '
        Me.PaymenttblBindingSource.DataMember = "payment_tbl"
        Me.PaymenttblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Payment_tblTableAdapter
        '
        Me.Payment_tblTableAdapter.ClearBeforeFill = True
        '
        'HctypemstBindingSource
        '
        Me.HctypemstBindingSource.DataMember = "hc_type_mst"
        Me.HctypemstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Hc_type_mstTableAdapter
        '
        Me.Hc_type_mstTableAdapter.ClearBeforeFill = True
        '
        'HhitemmstBindingSource
        '
        Me.HhitemmstBindingSource.DataMember = "hh_item_mst"
        Me.HhitemmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Hh_item_mstTableAdapter
        '
        Me.Hh_item_mstTableAdapter.ClearBeforeFill = True
        '
        'Buildtypemst1BindingSource
        '
        Me.Buildtypemst1BindingSource.DataMember = "build_type_mst1"
        Me.Buildtypemst1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Build_type_mst1TableAdapter
        '
        Me.Build_type_mst1TableAdapter.ClearBeforeFill = True
        '
        'Buildtypemst2BindingSource
        '
        Me.Buildtypemst2BindingSource.DataMember = "build_type_mst2"
        Me.Buildtypemst2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Build_type_mst2TableAdapter
        '
        Me.Build_type_mst2TableAdapter.ClearBeforeFill = True
        '
        'HouserepmstBindingSource
        '
        Me.HouserepmstBindingSource.DataMember = "house_rep_mst"
        Me.HouserepmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'House_rep_mstTableAdapter
        '
        Me.House_rep_mstTableAdapter.ClearBeforeFill = True
        '
        'HouyctblBindingSource
        '
        Me.HouyctblBindingSource.DataMember = "hou_yc_tbl"
        Me.HouyctblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Hou_yc_tblTableAdapter
        '
        Me.Hou_yc_tblTableAdapter.ClearBeforeFill = True
        '
        'DurablegoodstblBindingSource
        '
        Me.DurablegoodstblBindingSource.DataMember = "durable_goods_tbl"
        Me.DurablegoodstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Durable_goods_tblTableAdapter
        '
        Me.Durable_goods_tblTableAdapter.ClearBeforeFill = True
        '
        'LeisuretblBindingSource
        '
        Me.LeisuretblBindingSource.DataMember = "leisure_tbl"
        Me.LeisuretblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Leisure_tblTableAdapter
        '
        Me.Leisure_tblTableAdapter.ClearBeforeFill = True
        '
        'LeisuremstBindingSource
        '
        Me.LeisuremstBindingSource.DataMember = "leisure_mst"
        Me.LeisuremstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Leisure_mstTableAdapter
        '
        Me.Leisure_mstTableAdapter.ClearBeforeFill = True
        '
        'SecondlifetblBindingSource
        '
        Me.SecondlifetblBindingSource.DataMember = "second_life_tbl"
        Me.SecondlifetblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Second_life_tblTableAdapter
        '
        Me.Second_life_tblTableAdapter.ClearBeforeFill = True
        '
        'DurablegoodsmstBindingSource
        '
        Me.DurablegoodsmstBindingSource.DataMember = "durable_goods_mst"
        Me.DurablegoodsmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Durable_goods_mstTableAdapter
        '
        Me.Durable_goods_mstTableAdapter.ClearBeforeFill = True
        '
        'ChildmartblBindingSource
        '
        Me.ChildmartblBindingSource.DataMember = "child_mar_tbl"
        Me.ChildmartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_mar_tblTableAdapter
        '
        Me.Child_mar_tblTableAdapter.ClearBeforeFill = True
        '
        'BusbenetblBindingSource
        '
        Me.BusbenetblBindingSource.DataMember = "bus_bene_tbl"
        Me.BusbenetblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Bus_bene_tblTableAdapter
        '
        Me.Bus_bene_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_fut_inc_tblTableAdapter
        '
        Me.Eme_fut_inc_tblTableAdapter.ClearBeforeFill = True
        '
        'EmeloantblBindingSource
        '
        Me.EmeloantblBindingSource.DataMember = "eme_loan_tbl"
        Me.EmeloantblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_loan_tblTableAdapter
        '
        Me.Eme_loan_tblTableAdapter.ClearBeforeFill = True
        '
        'EmelifeinstblBindingSource
        '
        Me.EmelifeinstblBindingSource.DataMember = "eme_life_ins_tbl"
        Me.EmelifeinstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_life_ins_tblTableAdapter
        '
        Me.Eme_life_ins_tblTableAdapter.ClearBeforeFill = True
        '
        'IfselmstBindingSource
        '
        Me.IfselmstBindingSource.DataMember = "if_sel_mst"
        Me.IfselmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'If_sel_mstTableAdapter
        '
        Me.If_sel_mstTableAdapter.ClearBeforeFill = True
        '
        'EmedamageinstblBindingSource
        '
        Me.EmedamageinstblBindingSource.DataMember = "eme_damage_ins_tbl"
        Me.EmedamageinstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_damage_ins_tblTableAdapter
        '
        Me.Eme_damage_ins_tblTableAdapter.ClearBeforeFill = True
        '
        'SettingmstBindingSource
        '
        Me.SettingmstBindingSource.DataMember = "setting_mst"
        Me.SettingmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Setting_mstTableAdapter
        '
        Me.Setting_mstTableAdapter.ClearBeforeFill = True
        '
        'EmechimartblBindingSource
        '
        Me.EmechimartblBindingSource.DataMember = "eme_chi_mar_tbl"
        Me.EmechimartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_mar_tblTableAdapter
        '
        Me.Eme_chi_mar_tblTableAdapter.ClearBeforeFill = True
        '
        'HctypemnoDataGridViewTextBoxColumn
        '
        Me.HctypemnoDataGridViewTextBoxColumn.HeaderText = "HctypemnoDataGridViewTextBoxColumn"
        Me.HctypemnoDataGridViewTextBoxColumn.Name = "HctypemnoDataGridViewTextBoxColumn"
        Me.HctypemnoDataGridViewTextBoxColumn.Width = 110
        '
        'RealestatenoDataGridViewTextBoxColumn1
        '
        Me.RealestatenoDataGridViewTextBoxColumn1.HeaderText = "RealestatenoDataGridViewTextBoxColumn1"
        Me.RealestatenoDataGridViewTextBoxColumn1.Name = "RealestatenoDataGridViewTextBoxColumn1"
        Me.RealestatenoDataGridViewTextBoxColumn1.Width = 110
        '
        'HhitemmnoDataGridViewTextBoxColumn
        '
        Me.HhitemmnoDataGridViewTextBoxColumn.HeaderText = "HhitemmnoDataGridViewTextBoxColumn"
        Me.HhitemmnoDataGridViewTextBoxColumn.Name = "HhitemmnoDataGridViewTextBoxColumn"
        Me.HhitemmnoDataGridViewTextBoxColumn.Width = 110
        '
        'ScheyearDataGridViewTextBoxColumn
        '
        Me.ScheyearDataGridViewTextBoxColumn.HeaderText = "ScheyearDataGridViewTextBoxColumn"
        Me.ScheyearDataGridViewTextBoxColumn.Name = "ScheyearDataGridViewTextBoxColumn"
        Me.ScheyearDataGridViewTextBoxColumn.Width = 110
        '
        'SchelocDataGridViewTextBoxColumn
        '
        Me.SchelocDataGridViewTextBoxColumn.HeaderText = "SchelocDataGridViewTextBoxColumn"
        Me.SchelocDataGridViewTextBoxColumn.Name = "SchelocDataGridViewTextBoxColumn"
        Me.SchelocDataGridViewTextBoxColumn.Width = 110
        '
        'Buildtypemno1DataGridViewTextBoxColumn
        '
        Me.Buildtypemno1DataGridViewTextBoxColumn.HeaderText = "Buildtypemno1DataGridViewTextBoxColumn"
        Me.Buildtypemno1DataGridViewTextBoxColumn.Name = "Buildtypemno1DataGridViewTextBoxColumn"
        Me.Buildtypemno1DataGridViewTextBoxColumn.Width = 110
        '
        'Buildtypemno2DataGridViewTextBoxColumn
        '
        Me.Buildtypemno2DataGridViewTextBoxColumn.HeaderText = "Buildtypemno2DataGridViewTextBoxColumn"
        Me.Buildtypemno2DataGridViewTextBoxColumn.Name = "Buildtypemno2DataGridViewTextBoxColumn"
        Me.Buildtypemno2DataGridViewTextBoxColumn.Width = 110
        '
        'SchevalDataGridViewTextBoxColumn
        '
        Me.SchevalDataGridViewTextBoxColumn.HeaderText = "SchevalDataGridViewTextBoxColumn"
        Me.SchevalDataGridViewTextBoxColumn.Name = "SchevalDataGridViewTextBoxColumn"
        Me.SchevalDataGridViewTextBoxColumn.Width = 110
        '
        'DownpaymentDataGridViewTextBoxColumn
        '
        Me.DownpaymentDataGridViewTextBoxColumn.HeaderText = "DownpaymentDataGridViewTextBoxColumn"
        Me.DownpaymentDataGridViewTextBoxColumn.Name = "DownpaymentDataGridViewTextBoxColumn"
        Me.DownpaymentDataGridViewTextBoxColumn.Width = 110
        '
        'HouserepmnoDataGridViewTextBoxColumn
        '
        Me.HouserepmnoDataGridViewTextBoxColumn.HeaderText = "HouserepmnoDataGridViewTextBoxColumn"
        Me.HouserepmnoDataGridViewTextBoxColumn.Name = "HouserepmnoDataGridViewTextBoxColumn"
        Me.HouserepmnoDataGridViewTextBoxColumn.Width = 110
        '
        'PayyearDataGridViewTextBoxColumn
        '
        Me.PayyearDataGridViewTextBoxColumn.HeaderText = "PayyearDataGridViewTextBoxColumn"
        Me.PayyearDataGridViewTextBoxColumn.Name = "PayyearDataGridViewTextBoxColumn"
        Me.PayyearDataGridViewTextBoxColumn.Width = 110
        '
        'InterestrateDataGridViewTextBoxColumn
        '
        Me.InterestrateDataGridViewTextBoxColumn.HeaderText = "InterestrateDataGridViewTextBoxColumn"
        Me.InterestrateDataGridViewTextBoxColumn.Name = "InterestrateDataGridViewTextBoxColumn"
        Me.InterestrateDataGridViewTextBoxColumn.Width = 110
        '
        'WhoaidDataGridViewTextBoxColumn
        '
        Me.WhoaidDataGridViewTextBoxColumn.HeaderText = "WhoaidDataGridViewTextBoxColumn"
        Me.WhoaidDataGridViewTextBoxColumn.Name = "WhoaidDataGridViewTextBoxColumn"
        Me.WhoaidDataGridViewTextBoxColumn.Width = 110
        '
        'AidvalDataGridViewTextBoxColumn
        '
        Me.AidvalDataGridViewTextBoxColumn.HeaderText = "AidvalDataGridViewTextBoxColumn"
        Me.AidvalDataGridViewTextBoxColumn.Name = "AidvalDataGridViewTextBoxColumn"
        Me.AidvalDataGridViewTextBoxColumn.Width = 110
        '
        'Y20deathretireDataGridViewTextBoxColumn
        '
        Me.Y20deathretireDataGridViewTextBoxColumn.HeaderText = "Y20deathretireDataGridViewTextBoxColumn"
        Me.Y20deathretireDataGridViewTextBoxColumn.Name = "Y20deathretireDataGridViewTextBoxColumn"
        Me.Y20deathretireDataGridViewTextBoxColumn.Width = 110
        '
        'Y30deathretireDataGridViewTextBoxColumn
        '
        Me.Y30deathretireDataGridViewTextBoxColumn.HeaderText = "Y30deathretireDataGridViewTextBoxColumn"
        Me.Y30deathretireDataGridViewTextBoxColumn.Name = "Y30deathretireDataGridViewTextBoxColumn"
        Me.Y30deathretireDataGridViewTextBoxColumn.Width = 110
        '
        'Y40deathretireDataGridViewTextBoxColumn
        '
        Me.Y40deathretireDataGridViewTextBoxColumn.HeaderText = "Y40deathretireDataGridViewTextBoxColumn"
        Me.Y40deathretireDataGridViewTextBoxColumn.Name = "Y40deathretireDataGridViewTextBoxColumn"
        Me.Y40deathretireDataGridViewTextBoxColumn.Width = 110
        '
        'Y50deathretireDataGridViewTextBoxColumn
        '
        Me.Y50deathretireDataGridViewTextBoxColumn.HeaderText = "Y50deathretireDataGridViewTextBoxColumn"
        Me.Y50deathretireDataGridViewTextBoxColumn.Name = "Y50deathretireDataGridViewTextBoxColumn"
        Me.Y50deathretireDataGridViewTextBoxColumn.Width = 110
        '
        'Y20deathretireDataGridViewTextBoxColumn1
        '
        Me.Y20deathretireDataGridViewTextBoxColumn1.HeaderText = "Y20deathretireDataGridViewTextBoxColumn1"
        Me.Y20deathretireDataGridViewTextBoxColumn1.Name = "Y20deathretireDataGridViewTextBoxColumn1"
        Me.Y20deathretireDataGridViewTextBoxColumn1.Width = 110
        '
        'Y30deathretireDataGridViewTextBoxColumn1
        '
        Me.Y30deathretireDataGridViewTextBoxColumn1.HeaderText = "Y30deathretireDataGridViewTextBoxColumn1"
        Me.Y30deathretireDataGridViewTextBoxColumn1.Name = "Y30deathretireDataGridViewTextBoxColumn1"
        Me.Y30deathretireDataGridViewTextBoxColumn1.Width = 110
        '
        'Y40deathretireDataGridViewTextBoxColumn1
        '
        Me.Y40deathretireDataGridViewTextBoxColumn1.HeaderText = "Y40deathretireDataGridViewTextBoxColumn1"
        Me.Y40deathretireDataGridViewTextBoxColumn1.Name = "Y40deathretireDataGridViewTextBoxColumn1"
        Me.Y40deathretireDataGridViewTextBoxColumn1.Width = 110
        '
        'Y50deathretireDataGridViewTextBoxColumn1
        '
        Me.Y50deathretireDataGridViewTextBoxColumn1.HeaderText = "Y50deathretireDataGridViewTextBoxColumn1"
        Me.Y50deathretireDataGridViewTextBoxColumn1.Name = "Y50deathretireDataGridViewTextBoxColumn1"
        Me.Y50deathretireDataGridViewTextBoxColumn1.Width = 110
        '
        'EmefutinctblBindingSource
        '
        Me.EmefutinctblBindingSource.DataMember = "eme_fut_inc_tbl"
        Me.EmefutinctblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Da_company_mstTableAdapter1
        '
        Me.Da_company_mstTableAdapter1.ClearBeforeFill = True
        '
        'RelationmstBindingSource
        '
        Me.RelationmstBindingSource.DataMember = "relation_mst"
        Me.RelationmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'HouseinvmstBindingSource
        '
        Me.HouseinvmstBindingSource.DataMember = "house_inv_mst"
        Me.HouseinvmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'House_inv_mstTableAdapter
        '
        Me.House_inv_mstTableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn11
        '
        Me.IdDataGridViewTextBoxColumn11.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn11.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn11.Name = "IdDataGridViewTextBoxColumn11"
        Me.IdDataGridViewTextBoxColumn11.Visible = False
        '
        'FamilynoDataGridViewTextBoxColumn12
        '
        Me.FamilynoDataGridViewTextBoxColumn12.DataPropertyName = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn12.HeaderText = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn12.Name = "FamilynoDataGridViewTextBoxColumn12"
        Me.FamilynoDataGridViewTextBoxColumn12.Visible = False
        '
        'FamipatnoDataGridViewTextBoxColumn11
        '
        Me.FamipatnoDataGridViewTextBoxColumn11.DataPropertyName = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn11.HeaderText = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn11.Name = "FamipatnoDataGridViewTextBoxColumn11"
        Me.FamipatnoDataGridViewTextBoxColumn11.Visible = False
        '
        'PaymentnoDataGridViewTextBoxColumn
        '
        Me.PaymentnoDataGridViewTextBoxColumn.HeaderText = "PaymentnoDataGridViewTextBoxColumn"
        Me.PaymentnoDataGridViewTextBoxColumn.Name = "PaymentnoDataGridViewTextBoxColumn"
        Me.PaymentnoDataGridViewTextBoxColumn.Width = 110
        '
        'HousetblBindingSource
        '
        Me.HousetblBindingSource.DataMember = "house_tbl"
        Me.HousetblBindingSource.DataSource = Me.MoneyDataSet
        '
        'House_tblTableAdapter
        '
        Me.House_tblTableAdapter.ClearBeforeFill = True
        '
        'Emechimartbl1BindingSource
        '
        Me.Emechimartbl1BindingSource.DataMember = "eme_chi_mar_tbl1"
        Me.Emechimartbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_mar_tbl1TableAdapter
        '
        Me.Eme_chi_mar_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Emechimartbl2BindingSource
        '
        Me.Emechimartbl2BindingSource.DataMember = "eme_chi_mar_tbl2"
        Me.Emechimartbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Emechimartbl3BindingSource
        '
        Me.Emechimartbl3BindingSource.DataMember = "eme_chi_mar_tbl3"
        Me.Emechimartbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_mar_tbl2TableAdapter
        '
        Me.Eme_chi_mar_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_mar_tbl3TableAdapter
        '
        Me.Eme_chi_mar_tbl3TableAdapter.ClearBeforeFill = True
        '
        'Emehousetbl3BindingSource
        '
        Me.Emehousetbl3BindingSource.DataMember = "eme_house_tbl3"
        Me.Emehousetbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_house_tbl3TableAdapter
        '
        Me.Eme_house_tbl3TableAdapter.ClearBeforeFill = True
        '
        'EmeduragoodstblBindingSource
        '
        Me.EmeduragoodstblBindingSource.DataMember = "eme_dura_goods_tbl"
        Me.EmeduragoodstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_dura_goods_tblTableAdapter
        '
        Me.Eme_dura_goods_tblTableAdapter.ClearBeforeFill = True
        '
        'Emeduragoodstbl3BindingSource
        '
        Me.Emeduragoodstbl3BindingSource.DataMember = "eme_dura_goods_tbl3"
        Me.Emeduragoodstbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_dura_goods_tbl3TableAdapter
        '
        Me.Eme_dura_goods_tbl3TableAdapter.ClearBeforeFill = True
        '
        'EmeleisuretblBindingSource
        '
        Me.EmeleisuretblBindingSource.DataMember = "eme_leisure_tbl"
        Me.EmeleisuretblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_leisure_tblTableAdapter
        '
        Me.Eme_leisure_tblTableAdapter.ClearBeforeFill = True
        '
        'Emeleisuretbl1BindingSource
        '
        Me.Emeleisuretbl1BindingSource.DataMember = "eme_leisure_tbl1"
        Me.Emeleisuretbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Emeleisuretbl2BindingSource
        '
        Me.Emeleisuretbl2BindingSource.DataMember = "eme_leisure_tbl2"
        Me.Emeleisuretbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_leisure_tbl1TableAdapter
        '
        Me.Eme_leisure_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Eme_leisure_tbl2TableAdapter
        '
        Me.Eme_leisure_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Emeleisuretbl3BindingSource
        '
        Me.Emeleisuretbl3BindingSource.DataMember = "eme_leisure_tbl3"
        Me.Emeleisuretbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_leisure_tbl3TableAdapter
        '
        Me.Eme_leisure_tbl3TableAdapter.ClearBeforeFill = True
        '
        'EmesecondlifetblBindingSource
        '
        Me.EmesecondlifetblBindingSource.DataMember = "eme_second_life_tbl"
        Me.EmesecondlifetblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_second_life_tblTableAdapter
        '
        Me.Eme_second_life_tblTableAdapter.ClearBeforeFill = True
        '
        'Emesecondlifetbl1BindingSource
        '
        Me.Emesecondlifetbl1BindingSource.DataMember = "eme_second_life_tbl1"
        Me.Emesecondlifetbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Emesecondlifetbl2BindingSource
        '
        Me.Emesecondlifetbl2BindingSource.DataMember = "eme_second_life_tbl2"
        Me.Emesecondlifetbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Emesecondlifetbl3BindingSource
        '
        Me.Emesecondlifetbl3BindingSource.DataMember = "eme_second_life_tbl3"
        Me.Emesecondlifetbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_second_life_tbl1TableAdapter
        '
        Me.Eme_second_life_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Eme_second_life_tbl2TableAdapter
        '
        Me.Eme_second_life_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Eme_second_life_tbl3TableAdapter
        '
        Me.Eme_second_life_tbl3TableAdapter.ClearBeforeFill = True
        '
        'Busbenetbl1BindingSource
        '
        Me.Busbenetbl1BindingSource.DataMember = "bus_bene_tbl1"
        Me.Busbenetbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Bus_bene_tbl1TableAdapter
        '
        Me.Bus_bene_tbl1TableAdapter.ClearBeforeFill = True
        '
        'EmergencypattblBindingSource
        '
        Me.EmergencypattblBindingSource.DataMember = "emergency_pat_tbl"
        Me.EmergencypattblBindingSource.DataSource = Me.MoneyDataSet
        '
        'ArrdfoundtblBindingSource
        '
        Me.ArrdfoundtblBindingSource.DataMember = "arrd_found_tbl"
        Me.ArrdfoundtblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrd_found_tblTableAdapter
        '
        Me.Arrd_found_tblTableAdapter.ClearBeforeFill = True
        '
        'Emergencypattbl1BindingSource
        '
        Me.Emergencypattbl1BindingSource.DataMember = "emergency_pat_tbl1"
        Me.Emergencypattbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrdfoundtbl1BindingSource
        '
        Me.Arrdfoundtbl1BindingSource.DataMember = "arrd_found_tbl1"
        Me.Arrdfoundtbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrd_found_tbl1TableAdapter
        '
        Me.Arrd_found_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Emergencypattbl2BindingSource
        '
        Me.Emergencypattbl2BindingSource.DataMember = "emergency_pat_tbl2"
        Me.Emergencypattbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrd_found_tbl2TableAdapter
        '
        Me.Arrd_found_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Emergencypattbl3BindingSource
        '
        Me.Emergencypattbl3BindingSource.DataMember = "emergency_pat_tbl3"
        Me.Emergencypattbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Emergency_pat_tbl3TableAdapter
        '
        Me.Emergency_pat_tbl3TableAdapter.ClearBeforeFill = True
        '
        'Arrd_found_tbl3TableAdapter
        '
        Me.Arrd_found_tbl3TableAdapter.ClearBeforeFill = True
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChangemstBindingSource
        '
        Me.ChangemstBindingSource.DataMember = "change_mst"
        Me.ChangemstBindingSource.DataSource = Me.DataSet1
        '
        'Change_mstTableAdapter
        '
        Me.Change_mstTableAdapter.ClearBeforeFill = True
        '
        'Changemst1BindingSource
        '
        Me.Changemst1BindingSource.DataMember = "change_mst1"
        Me.Changemst1BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst1TableAdapter
        '
        Me.Change_mst1TableAdapter.ClearBeforeFill = True
        '
        'Changemst2BindingSource
        '
        Me.Changemst2BindingSource.DataMember = "change_mst2"
        Me.Changemst2BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst2TableAdapter
        '
        Me.Change_mst2TableAdapter.ClearBeforeFill = True
        '
        'PreparamstBindingSource
        '
        Me.PreparamstBindingSource.DataMember = "prepara_mst"
        Me.PreparamstBindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mstTableAdapter
        '
        Me.Prepara_mstTableAdapter.ClearBeforeFill = True
        '
        'Changemst3BindingSource
        '
        Me.Changemst3BindingSource.DataMember = "change_mst3"
        Me.Changemst3BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst3TableAdapter
        '
        Me.Change_mst3TableAdapter.ClearBeforeFill = True
        '
        'Changemst4BindingSource
        '
        Me.Changemst4BindingSource.DataMember = "change_mst4"
        Me.Changemst4BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst4TableAdapter
        '
        Me.Change_mst4TableAdapter.ClearBeforeFill = True
        '
        'Changemst5BindingSource
        '
        Me.Changemst5BindingSource.DataMember = "change_mst5"
        Me.Changemst5BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst5TableAdapter
        '
        Me.Change_mst5TableAdapter.ClearBeforeFill = True
        '
        'Preparamst1BindingSource
        '
        Me.Preparamst1BindingSource.DataMember = "prepara_mst1"
        Me.Preparamst1BindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mst1TableAdapter
        '
        Me.Prepara_mst1TableAdapter.ClearBeforeFill = True
        '
        'Changemst6BindingSource
        '
        Me.Changemst6BindingSource.DataMember = "change_mst6"
        Me.Changemst6BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst6TableAdapter
        '
        Me.Change_mst6TableAdapter.ClearBeforeFill = True
        '
        'Changemst7BindingSource
        '
        Me.Changemst7BindingSource.DataMember = "change_mst7"
        Me.Changemst7BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst7TableAdapter
        '
        Me.Change_mst7TableAdapter.ClearBeforeFill = True
        '
        'Changemst8BindingSource
        '
        Me.Changemst8BindingSource.DataMember = "change_mst8"
        Me.Changemst8BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst8TableAdapter
        '
        Me.Change_mst8TableAdapter.ClearBeforeFill = True
        '
        'Preparamst2BindingSource
        '
        Me.Preparamst2BindingSource.DataMember = "prepara_mst2"
        Me.Preparamst2BindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mst2TableAdapter
        '
        Me.Prepara_mst2TableAdapter.ClearBeforeFill = True
        '
        'Preparamst3BindingSource
        '
        Me.Preparamst3BindingSource.DataMember = "prepara_mst3"
        Me.Preparamst3BindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mst3TableAdapter
        '
        Me.Prepara_mst3TableAdapter.ClearBeforeFill = True
        '
        'Preparamst4BindingSource
        '
        Me.Preparamst4BindingSource.DataMember = "prepara_mst4"
        Me.Preparamst4BindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mst4TableAdapter
        '
        Me.Prepara_mst4TableAdapter.ClearBeforeFill = True
        '
        'Changemst9BindingSource
        '
        Me.Changemst9BindingSource.DataMember = "change_mst9"
        Me.Changemst9BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst9TableAdapter
        '
        Me.Change_mst9TableAdapter.ClearBeforeFill = True
        '
        'Changemst10BindingSource
        '
        Me.Changemst10BindingSource.DataMember = "change_mst10"
        Me.Changemst10BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst10TableAdapter
        '
        Me.Change_mst10TableAdapter.ClearBeforeFill = True
        '
        'Changemst11BindingSource
        '
        Me.Changemst11BindingSource.DataMember = "change_mst11"
        Me.Changemst11BindingSource.DataSource = Me.DataSet1
        '
        'Change_mst11TableAdapter
        '
        Me.Change_mst11TableAdapter.ClearBeforeFill = True
        '
        'Preparamst5BindingSource
        '
        Me.Preparamst5BindingSource.DataMember = "prepara_mst5"
        Me.Preparamst5BindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mst5TableAdapter
        '
        Me.Prepara_mst5TableAdapter.ClearBeforeFill = True
        '
        'Preparamst6BindingSource
        '
        Me.Preparamst6BindingSource.DataMember = "prepara_mst6"
        Me.Preparamst6BindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mst6TableAdapter
        '
        Me.Prepara_mst6TableAdapter.ClearBeforeFill = True
        '
        'Preparamst7BindingSource
        '
        Me.Preparamst7BindingSource.DataMember = "prepara_mst7"
        Me.Preparamst7BindingSource.DataSource = Me.DataSet1
        '
        'Prepara_mst7TableAdapter
        '
        Me.Prepara_mst7TableAdapter.ClearBeforeFill = True
        '
        'CollengemstBindingSource
        '
        Me.CollengemstBindingSource.DataMember = "collenge_mst"
        Me.CollengemstBindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mstTableAdapter
        '
        Me.Collenge_mstTableAdapter.ClearBeforeFill = True
        '
        'StudymstBindingSource
        '
        Me.StudymstBindingSource.DataMember = "study_mst"
        Me.StudymstBindingSource.DataSource = Me.DataSet1
        '
        'Study_mstTableAdapter
        '
        Me.Study_mstTableAdapter.ClearBeforeFill = True
        '
        'AreamstBindingSource
        '
        Me.AreamstBindingSource.DataMember = "area_mst"
        Me.AreamstBindingSource.DataSource = Me.DataSet1
        '
        'Area_mstTableAdapter
        '
        Me.Area_mstTableAdapter.ClearBeforeFill = True
        '
        'SchstatusmstBindingSource
        '
        Me.SchstatusmstBindingSource.DataMember = "sch_status_mst"
        Me.SchstatusmstBindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mstTableAdapter
        '
        Me.Sch_status_mstTableAdapter.ClearBeforeFill = True
        '
        'SchoolmstBindingSource
        '
        Me.SchoolmstBindingSource.DataMember = "school_mst"
        Me.SchoolmstBindingSource.DataSource = Me.DataSet1
        '
        'School_mstTableAdapter
        '
        Me.School_mstTableAdapter.ClearBeforeFill = True
        '
        'Schoolmst1BindingSource
        '
        Me.Schoolmst1BindingSource.DataMember = "school_mst1"
        Me.Schoolmst1BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1TableAdapter
        '
        Me.School_mst1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst2BindingSource
        '
        Me.Schoolmst2BindingSource.DataMember = "school_mst2"
        Me.Schoolmst2BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2TableAdapter
        '
        Me.School_mst2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst3BindingSource
        '
        Me.Schoolmst3BindingSource.DataMember = "school_mst3"
        Me.Schoolmst3BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3TableAdapter
        '
        Me.School_mst3TableAdapter.ClearBeforeFill = True
        '
        'TransferfundtblBindingSource
        '
        Me.TransferfundtblBindingSource.DataMember = "transfer_fund_tbl"
        Me.TransferfundtblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Transfer_fund_tblTableAdapter
        '
        Me.Transfer_fund_tblTableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn18
        '
        Me.IdDataGridViewTextBoxColumn18.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn18.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn18.Name = "IdDataGridViewTextBoxColumn18"
        Me.IdDataGridViewTextBoxColumn18.Visible = False
        '
        'profile_family_no_colum
        '
        Me.profile_family_no_colum.DataPropertyName = "family_no"
        Me.profile_family_no_colum.HeaderText = "family_no"
        Me.profile_family_no_colum.Name = "profile_family_no_colum"
        Me.profile_family_no_colum.Visible = False
        '
        'profile_fami_pat_no_colum
        '
        Me.profile_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.profile_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.profile_fami_pat_no_colum.Name = "profile_fami_pat_no_colum"
        Me.profile_fami_pat_no_colum.Visible = False
        '
        'FamstrunoDataGridViewTextBoxColumn
        '
        Me.FamstrunoDataGridViewTextBoxColumn.HeaderText = "FamstrunoDataGridViewTextBoxColumn"
        Me.FamstrunoDataGridViewTextBoxColumn.Name = "FamstrunoDataGridViewTextBoxColumn"
        Me.FamstrunoDataGridViewTextBoxColumn.Width = 110
        '
        'All_incomeyear_tblBindingSource
        '
        Me.All_incomeyear_tblBindingSource.DataMember = "all_incomeyear_tbl"
        Me.All_incomeyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'All_incomeyear_tblTableAdapter
        '
        Me.All_incomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'FamstrutblBindingSource
        '
        Me.FamstrutblBindingSource.DataMember = "fam_stru_tbl"
        Me.FamstrutblBindingSource.DataSource = Me.MoneyDataSet
        '
        'IdDataGridViewTextBoxColumn45
        '
        Me.IdDataGridViewTextBoxColumn45.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn45.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn45.Name = "IdDataGridViewTextBoxColumn45"
        Me.IdDataGridViewTextBoxColumn45.Visible = False
        '
        'profile_family_no_colum1
        '
        Me.profile_family_no_colum1.DataPropertyName = "family_no"
        Me.profile_family_no_colum1.HeaderText = "family_no"
        Me.profile_family_no_colum1.Name = "profile_family_no_colum1"
        Me.profile_family_no_colum1.Visible = False
        '
        'profile_fami_pat_no_colum1
        '
        Me.profile_fami_pat_no_colum1.DataPropertyName = "fami_pat_no"
        Me.profile_fami_pat_no_colum1.HeaderText = "fami_pat_no"
        Me.profile_fami_pat_no_colum1.Name = "profile_fami_pat_no_colum1"
        Me.profile_fami_pat_no_colum1.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 110
        '
        'Relation_mstTableAdapter
        '
        Me.Relation_mstTableAdapter.ClearBeforeFill = True
        '
        'EmergencyinmstBindingSource
        '
        Me.EmergencyinmstBindingSource.DataMember = "emergency_in_mst"
        Me.EmergencyinmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Emergency_in_mstTableAdapter
        '
        Me.Emergency_in_mstTableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn46
        '
        Me.IdDataGridViewTextBoxColumn46.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn46.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn46.Name = "IdDataGridViewTextBoxColumn46"
        Me.IdDataGridViewTextBoxColumn46.Visible = False
        '
        'profile_family_no_colum2
        '
        Me.profile_family_no_colum2.DataPropertyName = "family_no"
        Me.profile_family_no_colum2.HeaderText = "family_no"
        Me.profile_family_no_colum2.Name = "profile_family_no_colum2"
        Me.profile_family_no_colum2.Visible = False
        '
        'profile_fami_pat_no_colum2
        '
        Me.profile_fami_pat_no_colum2.DataPropertyName = "fami_pat_no"
        Me.profile_fami_pat_no_colum2.HeaderText = "fami_pat_no"
        Me.profile_fami_pat_no_colum2.Name = "profile_fami_pat_no_colum2"
        Me.profile_fami_pat_no_colum2.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'damageins_family_no_colum
        '
        Me.damageins_family_no_colum.DataPropertyName = "family_no"
        Me.damageins_family_no_colum.HeaderText = "family_no"
        Me.damageins_family_no_colum.Name = "damageins_family_no_colum"
        Me.damageins_family_no_colum.Visible = False
        '
        'damageins_fami_pat_no_colum
        '
        Me.damageins_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.damageins_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.damageins_fami_pat_no_colum.Name = "damageins_fami_pat_no_colum"
        Me.damageins_fami_pat_no_colum.Visible = False
        '
        'lifeins_family_no_colum
        '
        Me.lifeins_family_no_colum.DataPropertyName = "family_no"
        Me.lifeins_family_no_colum.HeaderText = "family_no"
        Me.lifeins_family_no_colum.Name = "lifeins_family_no_colum"
        Me.lifeins_family_no_colum.Visible = False
        '
        'lifeins_fami_pat_no_colum
        '
        Me.lifeins_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.lifeins_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.lifeins_fami_pat_no_colum.Name = "lifeins_fami_pat_no_colum"
        Me.lifeins_fami_pat_no_colum.Visible = False
        '
        'Increase_budget_ain_tblTableAdapter
        '
        Me.Increase_budget_ain_tblTableAdapter.ClearBeforeFill = True
        '
        'IncreasebudgetaintblBindingSource
        '
        Me.IncreasebudgetaintblBindingSource.DataMember = "increase_budget_ain_tbl"
        Me.IncreasebudgetaintblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Oth_incomeyear_tblBindingSource
        '
        Me.Oth_incomeyear_tblBindingSource.DataMember = "oth_incomeyear_tbl"
        Me.Oth_incomeyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Oth_incomeyear_tblTableAdapter
        '
        Me.Oth_incomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Increase_budget_in_tblTableAdapter
        '
        Me.Increase_budget_in_tblTableAdapter.ClearBeforeFill = True
        '
        'IncreasebudgetintblBindingSource
        '
        Me.IncreasebudgetintblBindingSource.DataMember = "increase_budget_in_tbl"
        Me.IncreasebudgetintblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Re_interdyear_tblBindingSource
        '
        Me.Re_interdyear_tblBindingSource.DataMember = "re_interdyear_tbl"
        Me.Re_interdyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Re_interdyear_tblTableAdapter
        '
        Me.Re_interdyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Tmp_imcomeyear_tblTableAdapter
        '
        Me.Tmp_imcomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Tmp_imcomeyear_tblBindingSource
        '
        Me.Tmp_imcomeyear_tblBindingSource.DataMember = "tmp_imcomeyear_tbl"
        Me.Tmp_imcomeyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Ano_imcomeyear_tblBindingSource
        '
        Me.Ano_imcomeyear_tblBindingSource.DataMember = "ano_imcomeyear_tbl"
        Me.Ano_imcomeyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Ano_imcomeyear_tblTableAdapter
        '
        Me.Ano_imcomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Soc_insyear_tblTableAdapter
        '
        Me.Soc_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Soc_insyear_tblBindingSource
        '
        Me.Soc_insyear_tblBindingSource.DataMember = "soc_insyear_tbl"
        Me.Soc_insyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'IncreasebudgetpaytblBindingSource
        '
        Me.IncreasebudgetpaytblBindingSource.DataMember = "increase_budget_pay_tbl"
        Me.IncreasebudgetpaytblBindingSource.DataSource = Me.MoneyDataSet
        '
        'MoneyDataSet1
        '
        Me.MoneyDataSet1.DataSetName = "moneyDataSet"
        Me.MoneyDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Taxyear_tblBindingSource
        '
        Me.Taxyear_tblBindingSource.DataMember = "taxyear_tbl"
        Me.Taxyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Taxyear_tblTableAdapter
        '
        Me.Taxyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Paymentyear_tblBindingSource
        '
        Me.Paymentyear_tblBindingSource.DataMember = "paymentyear_tbl"
        Me.Paymentyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Paymentyear_tblTableAdapter
        '
        Me.Paymentyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Second_lifyear_tblTableAdapter
        '
        Me.Second_lifyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Second_lifyear_tblBindingSource
        '
        Me.Second_lifyear_tblBindingSource.DataMember = "second_lifyear_tbl"
        Me.Second_lifyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Leisureyear_tblTableAdapter
        '
        Me.Leisureyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Leisureyear_tblBindingSource
        '
        Me.Leisureyear_tblBindingSource.DataMember = "leisureyear_tbl"
        Me.Leisureyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Durable_goodsyear_tblTableAdapter
        '
        Me.Durable_goodsyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Durable_goodsyear_tblBindingSource
        '
        Me.Durable_goodsyear_tblBindingSource.DataMember = "durable_goodsyear_tbl"
        Me.Durable_goodsyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Life_insyear_tblTableAdapter
        '
        Me.Life_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Life_insyear_tblBindingSource
        '
        Me.Life_insyear_tblBindingSource.DataMember = "life_insyear_tbl"
        Me.Life_insyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Loanyear_tblTableAdapter
        '
        Me.Loanyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Damage_insyear_tblTableAdapter
        '
        Me.Damage_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Damage_insyear_tblBindingSource
        '
        Me.Damage_insyear_tblBindingSource.DataMember = "damage_insyear_tbl"
        Me.Damage_insyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Loanyear_tblBindingSource
        '
        Me.Loanyear_tblBindingSource.DataMember = "loanyear_tbl"
        Me.Loanyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'DacompanymstBindingSource
        '
        Me.DacompanymstBindingSource.DataMember = "da_company_mst"
        Me.DacompanymstBindingSource.DataSource = Me.MoneyDataSet
        '
        'DamageinstblBindingSource
        '
        Me.DamageinstblBindingSource.DataMember = "damage_ins_tbl"
        Me.DamageinstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Damage_ins_tblTableAdapter
        '
        Me.Damage_ins_tblTableAdapter.ClearBeforeFill = True
        '
        'DatypemstBindingSource
        '
        Me.DatypemstBindingSource.DataMember = "da_type_mst"
        Me.DatypemstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Da_type_mstTableAdapter
        '
        Me.Da_type_mstTableAdapter.ClearBeforeFill = True
        '
        'DataxmstBindingSource
        '
        Me.DataxmstBindingSource.DataMember = "da_tax_mst"
        Me.DataxmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Da_tax_mstTableAdapter
        '
        Me.Da_tax_mstTableAdapter.ClearBeforeFill = True
        '
        'LifeinstblBindingSource
        '
        Me.LifeinstblBindingSource.DataMember = "life_ins_tbl"
        Me.LifeinstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Life_ins_tblTableAdapter
        '
        Me.Life_ins_tblTableAdapter.ClearBeforeFill = True
        '
        'LicompanymstBindingSource4
        '
        Me.LicompanymstBindingSource4.DataMember = "li_company_mst"
        Me.LicompanymstBindingSource4.DataSource = Me.MoneyDataSet
        '
        'Li_company_mstTableAdapter
        '
        Me.Li_company_mstTableAdapter.ClearBeforeFill = True
        '
        'LitypemstBindingSource
        '
        Me.LitypemstBindingSource.DataMember = "li_type_mst"
        Me.LitypemstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Li_type_mstTableAdapter
        '
        Me.Li_type_mstTableAdapter.ClearBeforeFill = True
        '
        'LitaxmstBindingSource
        '
        Me.LitaxmstBindingSource.DataMember = "li_tax_mst"
        Me.LitaxmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Li_tax_mstTableAdapter
        '
        Me.Li_tax_mstTableAdapter.ClearBeforeFill = True
        '
        'LoantblBindingSource
        '
        Me.LoantblBindingSource.DataMember = "loan_tbl"
        Me.LoantblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Loan_tblTableAdapter1
        '
        Me.Loan_tblTableAdapter1.ClearBeforeFill = True
        '
        'Loan_mstTableAdapter
        '
        Me.Loan_mstTableAdapter.ClearBeforeFill = True
        '
        'RepaymentmstBindingSource
        '
        Me.RepaymentmstBindingSource.DataMember = "repayment_mst"
        Me.RepaymentmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Repayment_mstTableAdapter
        '
        Me.Repayment_mstTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        '
        'SexmstBindingSource
        '
        Me.SexmstBindingSource.DataMember = "sex_mst"
        Me.SexmstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Sex_mstTableAdapter
        '
        Me.Sex_mstTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 110
        '
        'FamilynoDataGridViewTextBoxColumn4
        '
        Me.FamilynoDataGridViewTextBoxColumn4.DataPropertyName = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn4.HeaderText = "family_no"
        Me.FamilynoDataGridViewTextBoxColumn4.Name = "FamilynoDataGridViewTextBoxColumn4"
        Me.FamilynoDataGridViewTextBoxColumn4.Visible = False
        '
        'FamipatnoDataGridViewTextBoxColumn4
        '
        Me.FamipatnoDataGridViewTextBoxColumn4.DataPropertyName = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn4.HeaderText = "fami_pat_no"
        Me.FamipatnoDataGridViewTextBoxColumn4.Name = "FamipatnoDataGridViewTextBoxColumn4"
        Me.FamipatnoDataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 110
        '
        'Child_maryear_tblBindingSource
        '
        Me.Child_maryear_tblBindingSource.DataMember = "child_maryear_tbl"
        Me.Child_maryear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_maryear_tblTableAdapter
        '
        Me.Child_maryear_tblTableAdapter.ClearBeforeFill = True
        '
        'Houseyear_tblBindingSource
        '
        Me.Houseyear_tblBindingSource.DataMember = "houseyear_tbl"
        Me.Houseyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Houseyear_tblTableAdapter
        '
        Me.Houseyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Disurv_mstBindingSource
        '
        Me.Disurv_mstBindingSource.DataMember = "disurv_mst"
        Me.Disurv_mstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Disurv_mstTableAdapter
        '
        Me.Disurv_mstTableAdapter.ClearBeforeFill = True
        '
        'Surpen_faiyear_tblBindingSource
        '
        Me.Surpen_faiyear_tblBindingSource.DataMember = "surpen_faiyear_tbl"
        Me.Surpen_faiyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Surpen_faiyear_tblTableAdapter
        '
        Me.Surpen_faiyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Child_eduyear_tblBindingSource
        '
        Me.Child_eduyear_tblBindingSource.DataMember = "child_eduyear_tbl"
        Me.Child_eduyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_eduyear_tblTableAdapter
        '
        Me.Child_eduyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Relation_mstBindingSource
        '
        Me.Relation_mstBindingSource.DataMember = "relation_mst"
        Me.Relation_mstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fin_assetyear_tblBindingSource
        '
        Me.Fin_assetyear_tblBindingSource.DataMember = "fin_assetyear_tbl"
        Me.Fin_assetyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fin_assetyear_tblTableAdapter
        '
        Me.Fin_assetyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Increase_budget_dep_tblBindingSource
        '
        Me.Increase_budget_dep_tblBindingSource.DataMember = "increase_budget_dep_tbl"
        Me.Increase_budget_dep_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Increase_budget_dep_tblTableAdapter
        '
        Me.Increase_budget_dep_tblTableAdapter.ClearBeforeFill = True
        '
        'Edu_mstBindingSource
        '
        Me.Edu_mstBindingSource.DataMember = "edu_mst"
        Me.Edu_mstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_loanyear_tblBindingSource
        '
        Me.Eme_loanyear_tblBindingSource.DataMember = "eme_loanyear_tbl"
        Me.Eme_loanyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_loanyear_tblTableAdapter
        '
        Me.Eme_loanyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_life_insyear_tblBindingSource
        '
        Me.Eme_life_insyear_tblBindingSource.DataMember = "eme_life_insyear_tbl"
        Me.Eme_life_insyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_life_insyear_tblTableAdapter
        '
        Me.Eme_life_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_damage_insyear_tblBindingSource
        '
        Me.Eme_damage_insyear_tblBindingSource.DataMember = "eme_damage_insyear_tbl"
        Me.Eme_damage_insyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_damage_insyear_tblTableAdapter
        '
        Me.Eme_damage_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_child_maryear_tblBindingSource
        '
        Me.Eme_child_maryear_tblBindingSource.DataMember = "eme_child_maryear_tbl"
        Me.Eme_child_maryear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_child_maryear_tblTableAdapter
        '
        Me.Eme_child_maryear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_houseyear_tblBindingSource
        '
        Me.Eme_houseyear_tblBindingSource.DataMember = "eme_houseyear_tbl"
        Me.Eme_houseyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_houseyear_tblTableAdapter
        '
        Me.Eme_houseyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_durable_goodsyear_tblBindingSource
        '
        Me.Eme_durable_goodsyear_tblBindingSource.DataMember = "eme_durable_goodsyear_tbl"
        Me.Eme_durable_goodsyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_durable_goodsyear_tblTableAdapter
        '
        Me.Eme_durable_goodsyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_leisureyear_tblBindingSource
        '
        Me.Eme_leisureyear_tblBindingSource.DataMember = "eme_leisureyear_tbl"
        Me.Eme_leisureyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_leisureyear_tblTableAdapter
        '
        Me.Eme_leisureyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_second_lifeyear_tblBindingSource
        '
        Me.Eme_second_lifeyear_tblBindingSource.DataMember = "eme_second_lifeyear_tbl"
        Me.Eme_second_lifeyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_second_lifeyear_tblTableAdapter
        '
        Me.Eme_second_lifeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Bus_bene_dyear_tblBindingSource
        '
        Me.Bus_bene_dyear_tblBindingSource.DataMember = "bus_bene_dyear_tbl"
        Me.Bus_bene_dyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Bus_bene_dyear_tblTableAdapter
        '
        Me.Bus_bene_dyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Bus_bene_cyear_tblBindingSource
        '
        Me.Bus_bene_cyear_tblBindingSource.DataMember = "bus_bene_cyear_tbl"
        Me.Bus_bene_cyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Bus_bene_cyear_tblTableAdapter
        '
        Me.Bus_bene_cyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Arrd_found_dyear_tblBindingSource
        '
        Me.Arrd_found_dyear_tblBindingSource.DataMember = "arrd_found_dyear_tbl"
        Me.Arrd_found_dyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrd_found_dyear_tblTableAdapter
        '
        Me.Arrd_found_dyear_tblTableAdapter.ClearBeforeFill = True
        '
        'EmeanoincometblBindingSource
        '
        Me.EmeanoincometblBindingSource.DataMember = "eme_ano_income_tbl"
        Me.EmeanoincometblBindingSource.DataSource = Me.MoneyDataSet
        '
        'EmetmpincometblBindingSource
        '
        Me.EmetmpincometblBindingSource.DataMember = "eme_tmp_income_tbl"
        Me.EmetmpincometblBindingSource.DataSource = Me.MoneyDataSet
        '
        'EmereinterdtblBindingSource
        '
        Me.EmereinterdtblBindingSource.DataMember = "eme_re_interd_tbl"
        Me.EmereinterdtblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_re_interd_tblTableAdapter
        '
        Me.Eme_re_interd_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_tmp_income_tblTableAdapter
        '
        Me.Eme_tmp_income_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_ano_income_tblTableAdapter
        '
        Me.Eme_ano_income_tblTableAdapter.ClearBeforeFill = True
        '
        'EmetaxtblBindingSource
        '
        Me.EmetaxtblBindingSource.DataMember = "eme_tax_tbl"
        Me.EmetaxtblBindingSource.DataSource = Me.MoneyDataSet
        '
        'EmesocinstblBindingSource
        '
        Me.EmesocinstblBindingSource.DataMember = "eme_soc_ins_tbl"
        Me.EmesocinstblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_soc_ins_tblTableAdapter
        '
        Me.Eme_soc_ins_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_tax_tblTableAdapter
        '
        Me.Eme_tax_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_re_interdyear_tblBindingSource
        '
        Me.Eme_re_interdyear_tblBindingSource.DataMember = "eme_re_interdyear_tbl"
        Me.Eme_re_interdyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_re_interdyear_tblTableAdapter
        '
        Me.Eme_re_interdyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_tmp_incomeyear_tblBindingSource
        '
        Me.Eme_tmp_incomeyear_tblBindingSource.DataMember = "eme_tmp_incomeyear_tbl"
        Me.Eme_tmp_incomeyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_tmp_incomeyear_tblTableAdapter
        '
        Me.Eme_tmp_incomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_taxyear_tblBindingSource
        '
        Me.Eme_taxyear_tblBindingSource.DataMember = "eme_taxyear_tbl"
        Me.Eme_taxyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_taxyear_tblTableAdapter
        '
        Me.Eme_taxyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_soc_insyear_tblBindingSource
        '
        Me.Eme_soc_insyear_tblBindingSource.DataMember = "eme_soc_insyear_tbl"
        Me.Eme_soc_insyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_soc_insyear_tblTableAdapter
        '
        Me.Eme_soc_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_ano_incomeyear_tblBindingSource
        '
        Me.Eme_ano_incomeyear_tblBindingSource.DataMember = "eme_ano_incomeyear_tbl"
        Me.Eme_ano_incomeyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_ano_incomeyear_tblTableAdapter
        '
        Me.Eme_ano_incomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Arrd_found_c1year_tblBindingSource
        '
        Me.Arrd_found_c1year_tblBindingSource.DataMember = "arrd_found_c1year_tbl"
        Me.Arrd_found_c1year_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrd_found_c1year_tblTableAdapter
        '
        Me.Arrd_found_c1year_tblTableAdapter.ClearBeforeFill = True
        '
        'Arrd_found_c2year_tblBindingSource
        '
        Me.Arrd_found_c2year_tblBindingSource.DataMember = "arrd_found_c2year_tbl"
        Me.Arrd_found_c2year_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Arrd_found_c2year_tblTableAdapter
        '
        Me.Arrd_found_c2year_tblTableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tblBindingSource
        '
        Me.Child_edu_tblBindingSource.DataMember = "child_edu_tbl"
        Me.Child_edu_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Schstatusmst1BindingSource
        '
        Me.Schstatusmst1BindingSource.DataMember = "sch_status_mst1"
        Me.Schstatusmst1BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst1TableAdapter
        '
        Me.Sch_status_mst1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst2BindingSource
        '
        Me.Schstatusmst2BindingSource.DataMember = "sch_status_mst2"
        Me.Schstatusmst2BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst2TableAdapter
        '
        Me.Sch_status_mst2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst3BindingSource
        '
        Me.Schstatusmst3BindingSource.DataMember = "sch_status_mst3"
        Me.Schstatusmst3BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst3TableAdapter
        '
        Me.Sch_status_mst3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst4BindingSource
        '
        Me.Schstatusmst4BindingSource.DataMember = "sch_status_mst4"
        Me.Schstatusmst4BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst4TableAdapter
        '
        Me.Sch_status_mst4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst5BindingSource
        '
        Me.Schstatusmst5BindingSource.DataMember = "sch_status_mst5"
        Me.Schstatusmst5BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst5TableAdapter
        '
        Me.Sch_status_mst5TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst6BindingSource
        '
        Me.Schstatusmst6BindingSource.DataMember = "sch_status_mst6"
        Me.Schstatusmst6BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst6TableAdapter
        '
        Me.Sch_status_mst6TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst7BindingSource
        '
        Me.Schstatusmst7BindingSource.DataMember = "sch_status_mst7"
        Me.Schstatusmst7BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst7TableAdapter
        '
        Me.Sch_status_mst7TableAdapter.ClearBeforeFill = True
        '
        'Collengemst1BindingSource
        '
        Me.Collengemst1BindingSource.DataMember = "collenge_mst1"
        Me.Collengemst1BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst1TableAdapter
        '
        Me.Collenge_mst1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst2BindingSource
        '
        Me.Collengemst2BindingSource.DataMember = "collenge_mst2"
        Me.Collengemst2BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst2TableAdapter
        '
        Me.Collenge_mst2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst3BindingSource
        '
        Me.Collengemst3BindingSource.DataMember = "collenge_mst3"
        Me.Collengemst3BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst3TableAdapter
        '
        Me.Collenge_mst3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst4BindingSource
        '
        Me.Collengemst4BindingSource.DataMember = "collenge_mst4"
        Me.Collengemst4BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst4TableAdapter
        '
        Me.Collenge_mst4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst5BindingSource
        '
        Me.Collengemst5BindingSource.DataMember = "collenge_mst5"
        Me.Collengemst5BindingSource.DataSource = Me.DataSet1
        '
        'EmehousetblBindingSource
        '
        Me.EmehousetblBindingSource.DataMember = "eme_house_tbl"
        Me.EmehousetblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_house_tblTableAdapter
        '
        Me.Eme_house_tblTableAdapter.ClearBeforeFill = True
        '
        'Emergency_pat_tblTableAdapter
        '
        Me.Emergency_pat_tblTableAdapter.ClearBeforeFill = True
        '
        'Collenge_mst5TableAdapter
        '
        Me.Collenge_mst5TableAdapter.ClearBeforeFill = True
        '
        'Collengemst6BindingSource
        '
        Me.Collengemst6BindingSource.DataMember = "collenge_mst6"
        Me.Collengemst6BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst6TableAdapter
        '
        Me.Collenge_mst6TableAdapter.ClearBeforeFill = True
        '
        'Collengemst7BindingSource
        '
        Me.Collengemst7BindingSource.DataMember = "collenge_mst7"
        Me.Collengemst7BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst7TableAdapter
        '
        Me.Collenge_mst7TableAdapter.ClearBeforeFill = True
        '
        'Studymst1BindingSource
        '
        Me.Studymst1BindingSource.DataMember = "study_mst1"
        Me.Studymst1BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst1TableAdapter
        '
        Me.Study_mst1TableAdapter.ClearBeforeFill = True
        '
        'Studymst2BindingSource
        '
        Me.Studymst2BindingSource.DataMember = "study_mst2"
        Me.Studymst2BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst2TableAdapter
        '
        Me.Study_mst2TableAdapter.ClearBeforeFill = True
        '
        'Studymst3BindingSource
        '
        Me.Studymst3BindingSource.DataMember = "study_mst3"
        Me.Studymst3BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst3TableAdapter
        '
        Me.Study_mst3TableAdapter.ClearBeforeFill = True
        '
        'Studymst4BindingSource
        '
        Me.Studymst4BindingSource.DataMember = "study_mst4"
        Me.Studymst4BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst4TableAdapter
        '
        Me.Study_mst4TableAdapter.ClearBeforeFill = True
        '
        'Studymst5BindingSource
        '
        Me.Studymst5BindingSource.DataMember = "study_mst5"
        Me.Studymst5BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst5TableAdapter
        '
        Me.Study_mst5TableAdapter.ClearBeforeFill = True
        '
        'Studymst6BindingSource
        '
        Me.Studymst6BindingSource.DataMember = "study_mst6"
        Me.Studymst6BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst6TableAdapter
        '
        Me.Study_mst6TableAdapter.ClearBeforeFill = True
        '
        'Studymst7BindingSource
        '
        Me.Studymst7BindingSource.DataMember = "study_mst7"
        Me.Studymst7BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst7TableAdapter
        '
        Me.Study_mst7TableAdapter.ClearBeforeFill = True
        '
        'Areamst1BindingSource
        '
        Me.Areamst1BindingSource.DataMember = "area_mst1"
        Me.Areamst1BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst1TableAdapter
        '
        Me.Area_mst1TableAdapter.ClearBeforeFill = True
        '
        'Areamst2BindingSource
        '
        Me.Areamst2BindingSource.DataMember = "area_mst2"
        Me.Areamst2BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst2TableAdapter
        '
        Me.Area_mst2TableAdapter.ClearBeforeFill = True
        '
        'Areamst3BindingSource
        '
        Me.Areamst3BindingSource.DataMember = "area_mst3"
        Me.Areamst3BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst3TableAdapter
        '
        Me.Area_mst3TableAdapter.ClearBeforeFill = True
        '
        'Areamst4BindingSource
        '
        Me.Areamst4BindingSource.DataMember = "area_mst4"
        Me.Areamst4BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst4TableAdapter
        '
        Me.Area_mst4TableAdapter.ClearBeforeFill = True
        '
        'Areamst5BindingSource
        '
        Me.Areamst5BindingSource.DataMember = "area_mst5"
        Me.Areamst5BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst5TableAdapter
        '
        Me.Area_mst5TableAdapter.ClearBeforeFill = True
        '
        'Areamst6BindingSource
        '
        Me.Areamst6BindingSource.DataMember = "area_mst6"
        Me.Areamst6BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst6TableAdapter
        '
        Me.Area_mst6TableAdapter.ClearBeforeFill = True
        '
        'Areamst7BindingSource
        '
        Me.Areamst7BindingSource.DataMember = "area_mst7"
        Me.Areamst7BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst7TableAdapter
        '
        Me.Area_mst7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst1BindingSource1
        '
        Me.Schoolmst1BindingSource1.DataMember = "school_mst_1"
        Me.Schoolmst1BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_1TableAdapter
        '
        Me.School_mst_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst11BindingSource
        '
        Me.Schoolmst11BindingSource.DataMember = "school_mst1_1"
        Me.Schoolmst11BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1_1TableAdapter
        '
        Me.School_mst1_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst21BindingSource
        '
        Me.Schoolmst21BindingSource.DataMember = "school_mst2_1"
        Me.Schoolmst21BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2_1TableAdapter
        '
        Me.School_mst2_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst31BindingSource
        '
        Me.Schoolmst31BindingSource.DataMember = "school_mst3_1"
        Me.Schoolmst31BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3_1TableAdapter
        '
        Me.School_mst3_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst2BindingSource1
        '
        Me.Schoolmst2BindingSource1.DataMember = "school_mst_2"
        Me.Schoolmst2BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_2TableAdapter
        '
        Me.School_mst_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst12BindingSource
        '
        Me.Schoolmst12BindingSource.DataMember = "school_mst1_2"
        Me.Schoolmst12BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1_2TableAdapter
        '
        Me.School_mst1_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst22BindingSource
        '
        Me.Schoolmst22BindingSource.DataMember = "school_mst2_2"
        Me.Schoolmst22BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2_2TableAdapter
        '
        Me.School_mst2_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst32BindingSource
        '
        Me.Schoolmst32BindingSource.DataMember = "school_mst3_2"
        Me.Schoolmst32BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3_2TableAdapter
        '
        Me.School_mst3_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst3BindingSource1
        '
        Me.Schoolmst3BindingSource1.DataMember = "school_mst_3"
        Me.Schoolmst3BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_3TableAdapter
        '
        Me.School_mst_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst13BindingSource
        '
        Me.Schoolmst13BindingSource.DataMember = "school_mst1_3"
        Me.Schoolmst13BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1_3TableAdapter
        '
        Me.School_mst1_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst23BindingSource
        '
        Me.Schoolmst23BindingSource.DataMember = "school_mst2_3"
        Me.Schoolmst23BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2_3TableAdapter
        '
        Me.School_mst2_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst33BindingSource
        '
        Me.Schoolmst33BindingSource.DataMember = "school_mst3_3"
        Me.Schoolmst33BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3_3TableAdapter
        '
        Me.School_mst3_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst4BindingSource
        '
        Me.Schoolmst4BindingSource.DataMember = "school_mst_4"
        Me.Schoolmst4BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_4TableAdapter
        '
        Me.School_mst_4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst14BindingSource
        '
        Me.Schoolmst14BindingSource.DataMember = "school_mst1_4"
        Me.Schoolmst14BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1_4TableAdapter
        '
        Me.School_mst1_4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst24BindingSource
        '
        Me.Schoolmst24BindingSource.DataMember = "school_mst2_4"
        Me.Schoolmst24BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2_4TableAdapter
        '
        Me.School_mst2_4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst34BindingSource
        '
        Me.Schoolmst34BindingSource.DataMember = "school_mst3_4"
        Me.Schoolmst34BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3_4TableAdapter
        '
        Me.School_mst3_4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst5BindingSource
        '
        Me.Schoolmst5BindingSource.DataMember = "school_mst_5"
        Me.Schoolmst5BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_5TableAdapter
        '
        Me.School_mst_5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst15BindingSource
        '
        Me.Schoolmst15BindingSource.DataMember = "school_mst1_5"
        Me.Schoolmst15BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1_5TableAdapter
        '
        Me.School_mst1_5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst25BindingSource
        '
        Me.Schoolmst25BindingSource.DataMember = "school_mst2_5"
        Me.Schoolmst25BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2_5TableAdapter
        '
        Me.School_mst2_5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst35BindingSource
        '
        Me.Schoolmst35BindingSource.DataMember = "school_mst3_5"
        Me.Schoolmst35BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3_5TableAdapter
        '
        Me.School_mst3_5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst6BindingSource
        '
        Me.Schoolmst6BindingSource.DataMember = "school_mst_6"
        Me.Schoolmst6BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_6TableAdapter
        '
        Me.School_mst_6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst7BindingSource
        '
        Me.Schoolmst7BindingSource.DataMember = "school_mst_7"
        Me.Schoolmst7BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_7TableAdapter
        '
        Me.School_mst_7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst16BindingSource
        '
        Me.Schoolmst16BindingSource.DataMember = "school_mst1_6"
        Me.Schoolmst16BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1_6TableAdapter
        '
        Me.School_mst1_6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst17BindingSource
        '
        Me.Schoolmst17BindingSource.DataMember = "school_mst1_7"
        Me.Schoolmst17BindingSource.DataSource = Me.DataSet1
        '
        'School_mst1_7TableAdapter
        '
        Me.School_mst1_7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst26BindingSource
        '
        Me.Schoolmst26BindingSource.DataMember = "school_mst2_6"
        Me.Schoolmst26BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2_6TableAdapter
        '
        Me.School_mst2_6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst27BindingSource
        '
        Me.Schoolmst27BindingSource.DataMember = "school_mst2_7"
        Me.Schoolmst27BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2_7TableAdapter
        '
        Me.School_mst2_7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst36BindingSource
        '
        Me.Schoolmst36BindingSource.DataMember = "school_mst3_6"
        Me.Schoolmst36BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3_6TableAdapter
        '
        Me.School_mst3_6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst37BindingSource
        '
        Me.Schoolmst37BindingSource.DataMember = "school_mst3_7"
        Me.Schoolmst37BindingSource.DataSource = Me.DataSet1
        '
        'School_mst3_7TableAdapter
        '
        Me.School_mst3_7TableAdapter.ClearBeforeFill = True
        '
        'Eme_child_eduyear_tblBindingSource
        '
        Me.Eme_child_eduyear_tblBindingSource.DataMember = "eme_child_eduyear_tbl"
        Me.Eme_child_eduyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_child_eduyear_tblTableAdapter
        '
        Me.Eme_child_eduyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_1BindingSource
        '
        Me.Eme_chi_edu_tbl1_1BindingSource.DataMember = "eme_chi_edu_tbl1_1"
        Me.Eme_chi_edu_tbl1_1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_1TableAdapter
        '
        Me.Eme_chi_edu_tbl1_1TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_2BindingSource
        '
        Me.Eme_chi_edu_tbl1_2BindingSource.DataMember = "eme_chi_edu_tbl1_2"
        Me.Eme_chi_edu_tbl1_2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_2TableAdapter
        '
        Me.Eme_chi_edu_tbl1_2TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_3BindingSource
        '
        Me.Eme_chi_edu_tbl1_3BindingSource.DataMember = "eme_chi_edu_tbl1_3"
        Me.Eme_chi_edu_tbl1_3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_4BindingSource
        '
        Me.Eme_chi_edu_tbl1_4BindingSource.DataMember = "eme_chi_edu_tbl1_4"
        Me.Eme_chi_edu_tbl1_4BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_5BindingSource
        '
        Me.Eme_chi_edu_tbl1_5BindingSource.DataMember = "eme_chi_edu_tbl1_5"
        Me.Eme_chi_edu_tbl1_5BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_6BindingSource
        '
        Me.Eme_chi_edu_tbl1_6BindingSource.DataMember = "eme_chi_edu_tbl1_6"
        Me.Eme_chi_edu_tbl1_6BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_7BindingSource
        '
        Me.Eme_chi_edu_tbl1_7BindingSource.DataMember = "eme_chi_edu_tbl1_7"
        Me.Eme_chi_edu_tbl1_7BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_8BindingSource
        '
        Me.Eme_chi_edu_tbl1_8BindingSource.DataMember = "eme_chi_edu_tbl1_8"
        Me.Eme_chi_edu_tbl1_8BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl1_3TableAdapter
        '
        Me.Eme_chi_edu_tbl1_3TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_4TableAdapter
        '
        Me.Eme_chi_edu_tbl1_4TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_5TableAdapter
        '
        Me.Eme_chi_edu_tbl1_5TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_6TableAdapter
        '
        Me.Eme_chi_edu_tbl1_6TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_7TableAdapter
        '
        Me.Eme_chi_edu_tbl1_7TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl1_8TableAdapter
        '
        Me.Eme_chi_edu_tbl1_8TableAdapter.ClearBeforeFill = True
        '
        'Emehousetbl1BindingSource
        '
        Me.Emehousetbl1BindingSource.DataMember = "eme_house_tbl1"
        Me.Emehousetbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_house_tbl1TableAdapter
        '
        Me.Eme_house_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Emergency_pat_tbl1TableAdapter
        '
        Me.Emergency_pat_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl5BindingSource
        '
        Me.Child_edu_tbl5BindingSource.DataMember = "child_edu_tbl5"
        Me.Child_edu_tbl5BindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl5TableAdapter
        '
        Me.Child_edu_tbl5TableAdapter.ClearBeforeFill = True
        '
        'Emeduragoodstbl1BindingSource
        '
        Me.Emeduragoodstbl1BindingSource.DataMember = "eme_dura_goods_tbl1"
        Me.Emeduragoodstbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_dura_goods_tbl1TableAdapter
        '
        Me.Eme_dura_goods_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tblBindingSource
        '
        Me.Eme_chi_edu_tblBindingSource.DataMember = "eme_chi_edu_tbl"
        Me.Eme_chi_edu_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Areamst1BindingSource1
        '
        Me.Areamst1BindingSource1.DataMember = "area_mst_1"
        Me.Areamst1BindingSource1.DataSource = Me.DataSet1
        '
        'Area_mst_1TableAdapter
        '
        Me.Area_mst_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst11BindingSource
        '
        Me.Areamst11BindingSource.DataMember = "area_mst1_1"
        Me.Areamst11BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst1_1TableAdapter
        '
        Me.Area_mst1_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst21BindingSource
        '
        Me.Areamst21BindingSource.DataMember = "area_mst2_1"
        Me.Areamst21BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst2_1TableAdapter
        '
        Me.Area_mst2_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst31BindingSource
        '
        Me.Areamst31BindingSource.DataMember = "area_mst3_1"
        Me.Areamst31BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst3_1TableAdapter
        '
        Me.Area_mst3_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst41BindingSource
        '
        Me.Areamst41BindingSource.DataMember = "area_mst4_1"
        Me.Areamst41BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst4_1TableAdapter
        '
        Me.Area_mst4_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst51BindingSource
        '
        Me.Areamst51BindingSource.DataMember = "area_mst5_1"
        Me.Areamst51BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst5_1TableAdapter
        '
        Me.Area_mst5_1TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl2_1BindingSource
        '
        Me.Eme_chi_edu_tbl2_1BindingSource.DataMember = "eme_chi_edu_tbl2_1"
        Me.Eme_chi_edu_tbl2_1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_1TableAdapter
        '
        Me.Eme_chi_edu_tbl2_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst61BindingSource
        '
        Me.Areamst61BindingSource.DataMember = "area_mst6_1"
        Me.Areamst61BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst6_1TableAdapter
        '
        Me.Area_mst6_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst71BindingSource
        '
        Me.Areamst71BindingSource.DataMember = "area_mst7_1"
        Me.Areamst71BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst7_1TableAdapter
        '
        Me.Area_mst7_1TableAdapter.ClearBeforeFill = True
        '
        'Areamst2BindingSource1
        '
        Me.Areamst2BindingSource1.DataMember = "area_mst_2"
        Me.Areamst2BindingSource1.DataSource = Me.DataSet1
        '
        'Area_mst_2TableAdapter
        '
        Me.Area_mst_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst22BindingSource
        '
        Me.Areamst22BindingSource.DataMember = "area_mst2_2"
        Me.Areamst22BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst2_2TableAdapter
        '
        Me.Area_mst2_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst12BindingSource
        '
        Me.Areamst12BindingSource.DataMember = "area_mst1_2"
        Me.Areamst12BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst1_2TableAdapter
        '
        Me.Area_mst1_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst32BindingSource
        '
        Me.Areamst32BindingSource.DataMember = "area_mst3_2"
        Me.Areamst32BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst3_2TableAdapter
        '
        Me.Area_mst3_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst42BindingSource
        '
        Me.Areamst42BindingSource.DataMember = "area_mst4_2"
        Me.Areamst42BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst4_2TableAdapter
        '
        Me.Area_mst4_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst52BindingSource
        '
        Me.Areamst52BindingSource.DataMember = "area_mst5_2"
        Me.Areamst52BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst5_2TableAdapter
        '
        Me.Area_mst5_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst62BindingSource
        '
        Me.Areamst62BindingSource.DataMember = "area_mst6_2"
        Me.Areamst62BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst6_2TableAdapter
        '
        Me.Area_mst6_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst72BindingSource
        '
        Me.Areamst72BindingSource.DataMember = "area_mst7_2"
        Me.Areamst72BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst7_2TableAdapter
        '
        Me.Area_mst7_2TableAdapter.ClearBeforeFill = True
        '
        'Areamst3BindingSource1
        '
        Me.Areamst3BindingSource1.DataMember = "area_mst_3"
        Me.Areamst3BindingSource1.DataSource = Me.DataSet1
        '
        'Area_mst_3TableAdapter
        '
        Me.Area_mst_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst13BindingSource
        '
        Me.Areamst13BindingSource.DataMember = "area_mst1_3"
        Me.Areamst13BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst1_3TableAdapter
        '
        Me.Area_mst1_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst23BindingSource
        '
        Me.Areamst23BindingSource.DataMember = "area_mst2_3"
        Me.Areamst23BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst2_3TableAdapter
        '
        Me.Area_mst2_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst33BindingSource
        '
        Me.Areamst33BindingSource.DataMember = "area_mst3_3"
        Me.Areamst33BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst3_3TableAdapter
        '
        Me.Area_mst3_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst43BindingSource
        '
        Me.Areamst43BindingSource.DataMember = "area_mst4_3"
        Me.Areamst43BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst4_3TableAdapter
        '
        Me.Area_mst4_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst53BindingSource
        '
        Me.Areamst53BindingSource.DataMember = "area_mst5_3"
        Me.Areamst53BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst5_3TableAdapter
        '
        Me.Area_mst5_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst63BindingSource
        '
        Me.Areamst63BindingSource.DataMember = "area_mst6_3"
        Me.Areamst63BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst6_3TableAdapter
        '
        Me.Area_mst6_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst73BindingSource
        '
        Me.Areamst73BindingSource.DataMember = "area_mst7_3"
        Me.Areamst73BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst7_3TableAdapter
        '
        Me.Area_mst7_3TableAdapter.ClearBeforeFill = True
        '
        'Areamst4BindingSource1
        '
        Me.Areamst4BindingSource1.DataMember = "area_mst_4"
        Me.Areamst4BindingSource1.DataSource = Me.DataSet1
        '
        'Area_mst_4TableAdapter
        '
        Me.Area_mst_4TableAdapter.ClearBeforeFill = True
        '
        'Areamst14BindingSource
        '
        Me.Areamst14BindingSource.DataMember = "area_mst1_4"
        Me.Areamst14BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst1_4TableAdapter
        '
        Me.Area_mst1_4TableAdapter.ClearBeforeFill = True
        '
        'Areamst24BindingSource
        '
        Me.Areamst24BindingSource.DataMember = "area_mst2_4"
        Me.Areamst24BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst2_4TableAdapter
        '
        Me.Area_mst2_4TableAdapter.ClearBeforeFill = True
        '
        'Areamst34BindingSource
        '
        Me.Areamst34BindingSource.DataMember = "area_mst3_4"
        Me.Areamst34BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst3_4TableAdapter
        '
        Me.Area_mst3_4TableAdapter.ClearBeforeFill = True
        '
        'Areamst44BindingSource
        '
        Me.Areamst44BindingSource.DataMember = "area_mst4_4"
        Me.Areamst44BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst4_4TableAdapter
        '
        Me.Area_mst4_4TableAdapter.ClearBeforeFill = True
        '
        'Areamst54BindingSource
        '
        Me.Areamst54BindingSource.DataMember = "area_mst5_4"
        Me.Areamst54BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst5_4TableAdapter
        '
        Me.Area_mst5_4TableAdapter.ClearBeforeFill = True
        '
        'Areamst64BindingSource
        '
        Me.Areamst64BindingSource.DataMember = "area_mst6_4"
        Me.Areamst64BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst6_4TableAdapter
        '
        Me.Area_mst6_4TableAdapter.ClearBeforeFill = True
        '
        'Areamst74BindingSource
        '
        Me.Areamst74BindingSource.DataMember = "area_mst7_4"
        Me.Areamst74BindingSource.DataSource = Me.DataSet1
        '
        'Area_mst7_4TableAdapter
        '
        Me.Area_mst7_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst1BindingSource1
        '
        Me.Schstatusmst1BindingSource1.DataMember = "sch_status_mst_1"
        Me.Schstatusmst1BindingSource1.DataSource = Me.DataSet1
        '
        'Sch_status_mst_1TableAdapter
        '
        Me.Sch_status_mst_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst11BindingSource
        '
        Me.Schstatusmst11BindingSource.DataMember = "sch_status_mst1_1"
        Me.Schstatusmst11BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst1_1TableAdapter
        '
        Me.Sch_status_mst1_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst21BindingSource
        '
        Me.Schstatusmst21BindingSource.DataMember = "sch_status_mst2_1"
        Me.Schstatusmst21BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst2_1TableAdapter
        '
        Me.Sch_status_mst2_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst31BindingSource
        '
        Me.Schstatusmst31BindingSource.DataMember = "sch_status_mst3_1"
        Me.Schstatusmst31BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst3_1TableAdapter
        '
        Me.Sch_status_mst3_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst41BindingSource
        '
        Me.Schstatusmst41BindingSource.DataMember = "sch_status_mst4_1"
        Me.Schstatusmst41BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst4_1TableAdapter
        '
        Me.Sch_status_mst4_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst51BindingSource
        '
        Me.Schstatusmst51BindingSource.DataMember = "sch_status_mst5_1"
        Me.Schstatusmst51BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst5_1TableAdapter
        '
        Me.Sch_status_mst5_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst61BindingSource
        '
        Me.Schstatusmst61BindingSource.DataMember = "sch_status_mst6_1"
        Me.Schstatusmst61BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst6_1TableAdapter
        '
        Me.Sch_status_mst6_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst71BindingSource
        '
        Me.Schstatusmst71BindingSource.DataMember = "sch_status_mst7_1"
        Me.Schstatusmst71BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst7_1TableAdapter
        '
        Me.Sch_status_mst7_1TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst2BindingSource1
        '
        Me.Schstatusmst2BindingSource1.DataMember = "sch_status_mst_2"
        Me.Schstatusmst2BindingSource1.DataSource = Me.DataSet1
        '
        'Sch_status_mst_2TableAdapter
        '
        Me.Sch_status_mst_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst12BindingSource
        '
        Me.Schstatusmst12BindingSource.DataMember = "sch_status_mst1_2"
        Me.Schstatusmst12BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst1_2TableAdapter
        '
        Me.Sch_status_mst1_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst22BindingSource
        '
        Me.Schstatusmst22BindingSource.DataMember = "sch_status_mst2_2"
        Me.Schstatusmst22BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst2_2TableAdapter
        '
        Me.Sch_status_mst2_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst32BindingSource
        '
        Me.Schstatusmst32BindingSource.DataMember = "sch_status_mst3_2"
        Me.Schstatusmst32BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst3_2TableAdapter
        '
        Me.Sch_status_mst3_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst42BindingSource
        '
        Me.Schstatusmst42BindingSource.DataMember = "sch_status_mst4_2"
        Me.Schstatusmst42BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst4_2TableAdapter
        '
        Me.Sch_status_mst4_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst52BindingSource
        '
        Me.Schstatusmst52BindingSource.DataMember = "sch_status_mst5_2"
        Me.Schstatusmst52BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst5_2TableAdapter
        '
        Me.Sch_status_mst5_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst62BindingSource
        '
        Me.Schstatusmst62BindingSource.DataMember = "sch_status_mst6_2"
        Me.Schstatusmst62BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst6_2TableAdapter
        '
        Me.Sch_status_mst6_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst72BindingSource
        '
        Me.Schstatusmst72BindingSource.DataMember = "sch_status_mst7_2"
        Me.Schstatusmst72BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst7_2TableAdapter
        '
        Me.Sch_status_mst7_2TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst3BindingSource1
        '
        Me.Schstatusmst3BindingSource1.DataMember = "sch_status_mst_3"
        Me.Schstatusmst3BindingSource1.DataSource = Me.DataSet1
        '
        'Sch_status_mst_3TableAdapter
        '
        Me.Sch_status_mst_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst13BindingSource
        '
        Me.Schstatusmst13BindingSource.DataMember = "sch_status_mst1_3"
        Me.Schstatusmst13BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst1_3TableAdapter
        '
        Me.Sch_status_mst1_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst23BindingSource
        '
        Me.Schstatusmst23BindingSource.DataMember = "sch_status_mst2_3"
        Me.Schstatusmst23BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst2_3TableAdapter
        '
        Me.Sch_status_mst2_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst33BindingSource
        '
        Me.Schstatusmst33BindingSource.DataMember = "sch_status_mst3_3"
        Me.Schstatusmst33BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst3_3TableAdapter
        '
        Me.Sch_status_mst3_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst43BindingSource
        '
        Me.Schstatusmst43BindingSource.DataMember = "sch_status_mst4_3"
        Me.Schstatusmst43BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst4_3TableAdapter
        '
        Me.Sch_status_mst4_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst53BindingSource
        '
        Me.Schstatusmst53BindingSource.DataMember = "sch_status_mst5_3"
        Me.Schstatusmst53BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst5_3TableAdapter
        '
        Me.Sch_status_mst5_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst63BindingSource
        '
        Me.Schstatusmst63BindingSource.DataMember = "sch_status_mst6_3"
        Me.Schstatusmst63BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst6_3TableAdapter
        '
        Me.Sch_status_mst6_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst73BindingSource
        '
        Me.Schstatusmst73BindingSource.DataMember = "sch_status_mst7_3"
        Me.Schstatusmst73BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst7_3TableAdapter
        '
        Me.Sch_status_mst7_3TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst4BindingSource1
        '
        Me.Schstatusmst4BindingSource1.DataMember = "sch_status_mst_4"
        Me.Schstatusmst4BindingSource1.DataSource = Me.DataSet1
        '
        'Sch_status_mst_4TableAdapter
        '
        Me.Sch_status_mst_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst14BindingSource
        '
        Me.Schstatusmst14BindingSource.DataMember = "sch_status_mst1_4"
        Me.Schstatusmst14BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst1_4TableAdapter
        '
        Me.Sch_status_mst1_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst24BindingSource
        '
        Me.Schstatusmst24BindingSource.DataMember = "sch_status_mst2_4"
        Me.Schstatusmst24BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst2_4TableAdapter
        '
        Me.Sch_status_mst2_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst34BindingSource
        '
        Me.Schstatusmst34BindingSource.DataMember = "sch_status_mst3_4"
        Me.Schstatusmst34BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst3_4TableAdapter
        '
        Me.Sch_status_mst3_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst44BindingSource
        '
        Me.Schstatusmst44BindingSource.DataMember = "sch_status_mst4_4"
        Me.Schstatusmst44BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst4_4TableAdapter
        '
        Me.Sch_status_mst4_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst54BindingSource
        '
        Me.Schstatusmst54BindingSource.DataMember = "sch_status_mst5_4"
        Me.Schstatusmst54BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst5_4TableAdapter
        '
        Me.Sch_status_mst5_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst64BindingSource
        '
        Me.Schstatusmst64BindingSource.DataMember = "sch_status_mst6_4"
        Me.Schstatusmst64BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst6_4TableAdapter
        '
        Me.Sch_status_mst6_4TableAdapter.ClearBeforeFill = True
        '
        'Schstatusmst74BindingSource
        '
        Me.Schstatusmst74BindingSource.DataMember = "sch_status_mst7_4"
        Me.Schstatusmst74BindingSource.DataSource = Me.DataSet1
        '
        'Sch_status_mst7_4TableAdapter
        '
        Me.Sch_status_mst7_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst1BindingSource1
        '
        Me.Studymst1BindingSource1.DataMember = "study_mst_1"
        Me.Studymst1BindingSource1.DataSource = Me.DataSet1
        '
        'Study_mst_1TableAdapter
        '
        Me.Study_mst_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst11BindingSource
        '
        Me.Studymst11BindingSource.DataMember = "study_mst1_1"
        Me.Studymst11BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst1_1TableAdapter
        '
        Me.Study_mst1_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst21BindingSource
        '
        Me.Studymst21BindingSource.DataMember = "study_mst2_1"
        Me.Studymst21BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst2_1TableAdapter
        '
        Me.Study_mst2_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst31BindingSource
        '
        Me.Studymst31BindingSource.DataMember = "study_mst3_1"
        Me.Studymst31BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst3_1TableAdapter
        '
        Me.Study_mst3_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst41BindingSource
        '
        Me.Studymst41BindingSource.DataMember = "study_mst4_1"
        Me.Studymst41BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst4_1TableAdapter
        '
        Me.Study_mst4_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst51BindingSource
        '
        Me.Studymst51BindingSource.DataMember = "study_mst5_1"
        Me.Studymst51BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst5_1TableAdapter
        '
        Me.Study_mst5_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst61BindingSource
        '
        Me.Studymst61BindingSource.DataMember = "study_mst6_1"
        Me.Studymst61BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst6_1TableAdapter
        '
        Me.Study_mst6_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst71BindingSource
        '
        Me.Studymst71BindingSource.DataMember = "study_mst7_1"
        Me.Studymst71BindingSource.DataSource = Me.DataSet1
        '
        'Eme_chi_edu_tbl2_2BindingSource
        '
        Me.Eme_chi_edu_tbl2_2BindingSource.DataMember = "eme_chi_edu_tbl2_2"
        Me.Eme_chi_edu_tbl2_2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_2TableAdapter
        '
        Me.Eme_chi_edu_tbl2_2TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl2_3BindingSource
        '
        Me.Eme_chi_edu_tbl2_3BindingSource.DataMember = "eme_chi_edu_tbl2_3"
        Me.Eme_chi_edu_tbl2_3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_4BindingSource
        '
        Me.Eme_chi_edu_tbl2_4BindingSource.DataMember = "eme_chi_edu_tbl2_4"
        Me.Eme_chi_edu_tbl2_4BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_5BindingSource
        '
        Me.Eme_chi_edu_tbl2_5BindingSource.DataMember = "eme_chi_edu_tbl2_5"
        Me.Eme_chi_edu_tbl2_5BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_6BindingSource
        '
        Me.Eme_chi_edu_tbl2_6BindingSource.DataMember = "eme_chi_edu_tbl2_6"
        Me.Eme_chi_edu_tbl2_6BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_7BindingSource
        '
        Me.Eme_chi_edu_tbl2_7BindingSource.DataMember = "eme_chi_edu_tbl2_7"
        Me.Eme_chi_edu_tbl2_7BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_8BindingSource
        '
        Me.Eme_chi_edu_tbl2_8BindingSource.DataMember = "eme_chi_edu_tbl2_8"
        Me.Eme_chi_edu_tbl2_8BindingSource.DataSource = Me.MoneyDataSet
        '
        'Study_mst7_1TableAdapter
        '
        Me.Study_mst7_1TableAdapter.ClearBeforeFill = True
        '
        'Studymst2BindingSource1
        '
        Me.Studymst2BindingSource1.DataMember = "study_mst_2"
        Me.Studymst2BindingSource1.DataSource = Me.DataSet1
        '
        'Study_mst_2TableAdapter
        '
        Me.Study_mst_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst12BindingSource
        '
        Me.Studymst12BindingSource.DataMember = "study_mst1_2"
        Me.Studymst12BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst1_2TableAdapter
        '
        Me.Study_mst1_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst22BindingSource
        '
        Me.Studymst22BindingSource.DataMember = "study_mst2_2"
        Me.Studymst22BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst2_2TableAdapter
        '
        Me.Study_mst2_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst32BindingSource
        '
        Me.Studymst32BindingSource.DataMember = "study_mst3_2"
        Me.Studymst32BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst3_2TableAdapter
        '
        Me.Study_mst3_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst42BindingSource
        '
        Me.Studymst42BindingSource.DataMember = "study_mst4_2"
        Me.Studymst42BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst4_2TableAdapter
        '
        Me.Study_mst4_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst52BindingSource
        '
        Me.Studymst52BindingSource.DataMember = "study_mst5_2"
        Me.Studymst52BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst5_2TableAdapter
        '
        Me.Study_mst5_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst62BindingSource
        '
        Me.Studymst62BindingSource.DataMember = "study_mst6_2"
        Me.Studymst62BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst6_2TableAdapter
        '
        Me.Study_mst6_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst72BindingSource
        '
        Me.Studymst72BindingSource.DataMember = "study_mst7_2"
        Me.Studymst72BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst7_2TableAdapter
        '
        Me.Study_mst7_2TableAdapter.ClearBeforeFill = True
        '
        'Studymst3BindingSource1
        '
        Me.Studymst3BindingSource1.DataMember = "study_mst_3"
        Me.Studymst3BindingSource1.DataSource = Me.DataSet1
        '
        'Study_mst_3TableAdapter
        '
        Me.Study_mst_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst13BindingSource
        '
        Me.Studymst13BindingSource.DataMember = "study_mst1_3"
        Me.Studymst13BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst1_3TableAdapter
        '
        Me.Study_mst1_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst23BindingSource
        '
        Me.Studymst23BindingSource.DataMember = "study_mst2_3"
        Me.Studymst23BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst2_3TableAdapter
        '
        Me.Study_mst2_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst33BindingSource
        '
        Me.Studymst33BindingSource.DataMember = "study_mst3_3"
        Me.Studymst33BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst3_3TableAdapter
        '
        Me.Study_mst3_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst43BindingSource
        '
        Me.Studymst43BindingSource.DataMember = "study_mst4_3"
        Me.Studymst43BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst4_3TableAdapter
        '
        Me.Study_mst4_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst53BindingSource
        '
        Me.Studymst53BindingSource.DataMember = "study_mst5_3"
        Me.Studymst53BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst5_3TableAdapter
        '
        Me.Study_mst5_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst63BindingSource
        '
        Me.Studymst63BindingSource.DataMember = "study_mst6_3"
        Me.Studymst63BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst6_3TableAdapter
        '
        Me.Study_mst6_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst73BindingSource
        '
        Me.Studymst73BindingSource.DataMember = "study_mst7_3"
        Me.Studymst73BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst7_3TableAdapter
        '
        Me.Study_mst7_3TableAdapter.ClearBeforeFill = True
        '
        'Studymst4BindingSource1
        '
        Me.Studymst4BindingSource1.DataMember = "study_mst_4"
        Me.Studymst4BindingSource1.DataSource = Me.DataSet1
        '
        'Study_mst_4TableAdapter
        '
        Me.Study_mst_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst14BindingSource
        '
        Me.Studymst14BindingSource.DataMember = "study_mst1_4"
        Me.Studymst14BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst1_4TableAdapter
        '
        Me.Study_mst1_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst24BindingSource
        '
        Me.Studymst24BindingSource.DataMember = "study_mst2_4"
        Me.Studymst24BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst2_4TableAdapter
        '
        Me.Study_mst2_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst34BindingSource
        '
        Me.Studymst34BindingSource.DataMember = "study_mst3_4"
        Me.Studymst34BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst3_4TableAdapter
        '
        Me.Study_mst3_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst44BindingSource
        '
        Me.Studymst44BindingSource.DataMember = "study_mst4_4"
        Me.Studymst44BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst4_4TableAdapter
        '
        Me.Study_mst4_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst54BindingSource
        '
        Me.Studymst54BindingSource.DataMember = "study_mst5_4"
        Me.Studymst54BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst5_4TableAdapter
        '
        Me.Study_mst5_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst64BindingSource
        '
        Me.Studymst64BindingSource.DataMember = "study_mst6_4"
        Me.Studymst64BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst6_4TableAdapter
        '
        Me.Study_mst6_4TableAdapter.ClearBeforeFill = True
        '
        'Studymst74BindingSource
        '
        Me.Studymst74BindingSource.DataMember = "study_mst7_4"
        Me.Studymst74BindingSource.DataSource = Me.DataSet1
        '
        'Study_mst7_4TableAdapter
        '
        Me.Study_mst7_4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst1BindingSource1
        '
        Me.Collengemst1BindingSource1.DataMember = "collenge_mst_1"
        Me.Collengemst1BindingSource1.DataSource = Me.DataSet1
        '
        'Collenge_mst_1TableAdapter
        '
        Me.Collenge_mst_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst11BindingSource
        '
        Me.Collengemst11BindingSource.DataMember = "collenge_mst1_1"
        Me.Collengemst11BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst1_1TableAdapter
        '
        Me.Collenge_mst1_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst21BindingSource
        '
        Me.Collengemst21BindingSource.DataMember = "collenge_mst2_1"
        Me.Collengemst21BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst2_1TableAdapter
        '
        Me.Collenge_mst2_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst31BindingSource
        '
        Me.Collengemst31BindingSource.DataMember = "collenge_mst3_1"
        Me.Collengemst31BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst3_1TableAdapter
        '
        Me.Collenge_mst3_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst41BindingSource
        '
        Me.Collengemst41BindingSource.DataMember = "collenge_mst4_1"
        Me.Collengemst41BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst4_1TableAdapter
        '
        Me.Collenge_mst4_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst51BindingSource
        '
        Me.Collengemst51BindingSource.DataMember = "collenge_mst5_1"
        Me.Collengemst51BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst5_1TableAdapter
        '
        Me.Collenge_mst5_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst61BindingSource
        '
        Me.Collengemst61BindingSource.DataMember = "collenge_mst6_1"
        Me.Collengemst61BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst6_1TableAdapter
        '
        Me.Collenge_mst6_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst71BindingSource
        '
        Me.Collengemst71BindingSource.DataMember = "collenge_mst7_1"
        Me.Collengemst71BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst7_1TableAdapter
        '
        Me.Collenge_mst7_1TableAdapter.ClearBeforeFill = True
        '
        'Collengemst2BindingSource1
        '
        Me.Collengemst2BindingSource1.DataMember = "collenge_mst_2"
        Me.Collengemst2BindingSource1.DataSource = Me.DataSet1
        '
        'Eme_chi_edu_tbl2_3TableAdapter
        '
        Me.Eme_chi_edu_tbl2_3TableAdapter.ClearBeforeFill = True
        '
        'Collenge_mst_2TableAdapter
        '
        Me.Collenge_mst_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst12BindingSource
        '
        Me.Collengemst12BindingSource.DataMember = "collenge_mst1_2"
        Me.Collengemst12BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst1_2TableAdapter
        '
        Me.Collenge_mst1_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst22BindingSource
        '
        Me.Collengemst22BindingSource.DataMember = "collenge_mst2_2"
        Me.Collengemst22BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst2_2TableAdapter
        '
        Me.Collenge_mst2_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst32BindingSource
        '
        Me.Collengemst32BindingSource.DataMember = "collenge_mst3_2"
        Me.Collengemst32BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst3_2TableAdapter
        '
        Me.Collenge_mst3_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst42BindingSource
        '
        Me.Collengemst42BindingSource.DataMember = "collenge_mst4_2"
        Me.Collengemst42BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst4_2TableAdapter
        '
        Me.Collenge_mst4_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst52BindingSource
        '
        Me.Collengemst52BindingSource.DataMember = "collenge_mst5_2"
        Me.Collengemst52BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst5_2TableAdapter
        '
        Me.Collenge_mst5_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst62BindingSource
        '
        Me.Collengemst62BindingSource.DataMember = "collenge_mst6_2"
        Me.Collengemst62BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst6_2TableAdapter
        '
        Me.Collenge_mst6_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst72BindingSource
        '
        Me.Collengemst72BindingSource.DataMember = "collenge_mst7_2"
        Me.Collengemst72BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst7_2TableAdapter
        '
        Me.Collenge_mst7_2TableAdapter.ClearBeforeFill = True
        '
        'Collengemst3BindingSource1
        '
        Me.Collengemst3BindingSource1.DataMember = "collenge_mst_3"
        Me.Collengemst3BindingSource1.DataSource = Me.DataSet1
        '
        'Collenge_mst_3TableAdapter
        '
        Me.Collenge_mst_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst13BindingSource
        '
        Me.Collengemst13BindingSource.DataMember = "collenge_mst1_3"
        Me.Collengemst13BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst1_3TableAdapter
        '
        Me.Collenge_mst1_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst23BindingSource
        '
        Me.Collengemst23BindingSource.DataMember = "collenge_mst2_3"
        Me.Collengemst23BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst2_3TableAdapter
        '
        Me.Collenge_mst2_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst33BindingSource
        '
        Me.Collengemst33BindingSource.DataMember = "collenge_mst3_3"
        Me.Collengemst33BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst3_3TableAdapter
        '
        Me.Collenge_mst3_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst43BindingSource
        '
        Me.Collengemst43BindingSource.DataMember = "collenge_mst4_3"
        Me.Collengemst43BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst4_3TableAdapter
        '
        Me.Collenge_mst4_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst53BindingSource
        '
        Me.Collengemst53BindingSource.DataMember = "collenge_mst5_3"
        Me.Collengemst53BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst5_3TableAdapter
        '
        Me.Collenge_mst5_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst63BindingSource
        '
        Me.Collengemst63BindingSource.DataMember = "collenge_mst6_3"
        Me.Collengemst63BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst6_3TableAdapter
        '
        Me.Collenge_mst6_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst73BindingSource
        '
        Me.Collengemst73BindingSource.DataMember = "collenge_mst7_3"
        Me.Collengemst73BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst7_3TableAdapter
        '
        Me.Collenge_mst7_3TableAdapter.ClearBeforeFill = True
        '
        'Collengemst4BindingSource1
        '
        Me.Collengemst4BindingSource1.DataMember = "collenge_mst_4"
        Me.Collengemst4BindingSource1.DataSource = Me.DataSet1
        '
        'Collenge_mst_4TableAdapter
        '
        Me.Collenge_mst_4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst14BindingSource
        '
        Me.Collengemst14BindingSource.DataMember = "collenge_mst1_4"
        Me.Collengemst14BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst1_4TableAdapter
        '
        Me.Collenge_mst1_4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst24BindingSource
        '
        Me.Collengemst24BindingSource.DataMember = "collenge_mst2_4"
        Me.Collengemst24BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst2_4TableAdapter
        '
        Me.Collenge_mst2_4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst34BindingSource
        '
        Me.Collengemst34BindingSource.DataMember = "collenge_mst3_4"
        Me.Collengemst34BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst3_4TableAdapter
        '
        Me.Collenge_mst3_4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst44BindingSource
        '
        Me.Collengemst44BindingSource.DataMember = "collenge_mst4_4"
        Me.Collengemst44BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst4_4TableAdapter
        '
        Me.Collenge_mst4_4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst55BindingSource
        '
        Me.Collengemst55BindingSource.DataMember = "collenge_mst5_5"
        Me.Collengemst55BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst5_5TableAdapter
        '
        Me.Collenge_mst5_5TableAdapter.ClearBeforeFill = True
        '
        'Collengemst64BindingSource
        '
        Me.Collengemst64BindingSource.DataMember = "collenge_mst6_4"
        Me.Collengemst64BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst6_4TableAdapter
        '
        Me.Collenge_mst6_4TableAdapter.ClearBeforeFill = True
        '
        'Collengemst74BindingSource
        '
        Me.Collengemst74BindingSource.DataMember = "collenge_mst7_4"
        Me.Collengemst74BindingSource.DataSource = Me.DataSet1
        '
        'Collenge_mst7_4TableAdapter
        '
        Me.Collenge_mst7_4TableAdapter.ClearBeforeFill = True
        '
        'SchoolmstmeBindingSource
        '
        Me.SchoolmstmeBindingSource.DataMember = "school_mst_me"
        Me.SchoolmstmeBindingSource.DataSource = Me.DataSet1
        '
        'School_mst_meTableAdapter
        '
        Me.School_mst_meTableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme1BindingSource
        '
        Me.Schoolmstme1BindingSource.DataMember = "school_mst_me1"
        Me.Schoolmstme1BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me1TableAdapter
        '
        Me.School_mst_me1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme2BindingSource
        '
        Me.Schoolmstme2BindingSource.DataMember = "school_mst_me2"
        Me.Schoolmstme2BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me2TableAdapter
        '
        Me.School_mst_me2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme3BindingSource
        '
        Me.Schoolmstme3BindingSource.DataMember = "school_mst_me3"
        Me.Schoolmstme3BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me3TableAdapter
        '
        Me.School_mst_me3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme4BindingSource
        '
        Me.Schoolmstme4BindingSource.DataMember = "school_mst_me4"
        Me.Schoolmstme4BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me4TableAdapter
        '
        Me.School_mst_me4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme5BindingSource
        '
        Me.Schoolmstme5BindingSource.DataMember = "school_mst_me5"
        Me.Schoolmstme5BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me5TableAdapter
        '
        Me.School_mst_me5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme6BindingSource
        '
        Me.Schoolmstme6BindingSource.DataMember = "school_mst_me6"
        Me.Schoolmstme6BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me6TableAdapter
        '
        Me.School_mst_me6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme7BindingSource
        '
        Me.Schoolmstme7BindingSource.DataMember = "school_mst_me7"
        Me.Schoolmstme7BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me7TableAdapter
        '
        Me.School_mst_me7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme1BindingSource1
        '
        Me.Schoolmstme1BindingSource1.DataMember = "school_mst_me_1"
        Me.Schoolmstme1BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_me_1TableAdapter
        '
        Me.School_mst_me_1TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl2_4TableAdapter
        '
        Me.Eme_chi_edu_tbl2_4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme11BindingSource
        '
        Me.Schoolmstme11BindingSource.DataMember = "school_mst_me1_1"
        Me.Schoolmstme11BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me1_1TableAdapter
        '
        Me.School_mst_me1_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme21BindingSource
        '
        Me.Schoolmstme21BindingSource.DataMember = "school_mst_me2_1"
        Me.Schoolmstme21BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me2_1TableAdapter
        '
        Me.School_mst_me2_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme31BindingSource
        '
        Me.Schoolmstme31BindingSource.DataMember = "school_mst_me3_1"
        Me.Schoolmstme31BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me3_1TableAdapter
        '
        Me.School_mst_me3_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme41BindingSource
        '
        Me.Schoolmstme41BindingSource.DataMember = "school_mst_me4_1"
        Me.Schoolmstme41BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me4_1TableAdapter
        '
        Me.School_mst_me4_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme51BindingSource
        '
        Me.Schoolmstme51BindingSource.DataMember = "school_mst_me5_1"
        Me.Schoolmstme51BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me5_1TableAdapter
        '
        Me.School_mst_me5_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme2BindingSource1
        '
        Me.Schoolmstme2BindingSource1.DataMember = "school_mst_me_2"
        Me.Schoolmstme2BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_me_2TableAdapter
        '
        Me.School_mst_me_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme22BindingSource
        '
        Me.Schoolmstme22BindingSource.DataMember = "school_mst_me2_2"
        Me.Schoolmstme22BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me2_2TableAdapter
        '
        Me.School_mst_me2_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme32BindingSource
        '
        Me.Schoolmstme32BindingSource.DataMember = "school_mst_me3_2"
        Me.Schoolmstme32BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me3_2TableAdapter
        '
        Me.School_mst_me3_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme42BindingSource
        '
        Me.Schoolmstme42BindingSource.DataMember = "school_mst_me4_2"
        Me.Schoolmstme42BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me4_2TableAdapter
        '
        Me.School_mst_me4_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme52BindingSource
        '
        Me.Schoolmstme52BindingSource.DataMember = "school_mst_me5_2"
        Me.Schoolmstme52BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me5_2TableAdapter
        '
        Me.School_mst_me5_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme62BindingSource
        '
        Me.Schoolmstme62BindingSource.DataMember = "school_mst_me6_2"
        Me.Schoolmstme62BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me6_2TableAdapter
        '
        Me.School_mst_me6_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme72BindingSource
        '
        Me.Schoolmstme72BindingSource.DataMember = "school_mst_me7_2"
        Me.Schoolmstme72BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me7_2TableAdapter
        '
        Me.School_mst_me7_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme3BindingSource1
        '
        Me.Schoolmstme3BindingSource1.DataMember = "school_mst_me_3"
        Me.Schoolmstme3BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_me_3TableAdapter
        '
        Me.School_mst_me_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme13BindingSource
        '
        Me.Schoolmstme13BindingSource.DataMember = "school_mst_me1_3"
        Me.Schoolmstme13BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me1_3TableAdapter
        '
        Me.School_mst_me1_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme23BindingSource
        '
        Me.Schoolmstme23BindingSource.DataMember = "school_mst_me2_3"
        Me.Schoolmstme23BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me2_3TableAdapter
        '
        Me.School_mst_me2_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme43BindingSource
        '
        Me.Schoolmstme43BindingSource.DataMember = "school_mst_me4_3"
        Me.Schoolmstme43BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me4_3TableAdapter
        '
        Me.School_mst_me4_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme53BindingSource
        '
        Me.Schoolmstme53BindingSource.DataMember = "school_mst_me5_3"
        Me.Schoolmstme53BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me5_3TableAdapter
        '
        Me.School_mst_me5_3TableAdapter.ClearBeforeFill = True
        '
        'SchoolmstseBindingSource
        '
        Me.SchoolmstseBindingSource.DataMember = "school_mst_se"
        Me.SchoolmstseBindingSource.DataSource = Me.DataSet1
        '
        'School_mst_seTableAdapter
        '
        Me.School_mst_seTableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse1BindingSource
        '
        Me.Schoolmstse1BindingSource.DataMember = "school_mst_se1"
        Me.Schoolmstse1BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se1TableAdapter
        '
        Me.School_mst_se1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse2BindingSource
        '
        Me.Schoolmstse2BindingSource.DataMember = "school_mst_se2"
        Me.Schoolmstse2BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se2TableAdapter
        '
        Me.School_mst_se2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse3BindingSource
        '
        Me.Schoolmstse3BindingSource.DataMember = "school_mst_se3"
        Me.Schoolmstse3BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se3TableAdapter
        '
        Me.School_mst_se3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse4BindingSource
        '
        Me.Schoolmstse4BindingSource.DataMember = "school_mst_se4"
        Me.Schoolmstse4BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se4TableAdapter
        '
        Me.School_mst_se4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse5BindingSource
        '
        Me.Schoolmstse5BindingSource.DataMember = "school_mst_se5"
        Me.Schoolmstse5BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se5TableAdapter
        '
        Me.School_mst_se5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse7BindingSource
        '
        Me.Schoolmstse7BindingSource.DataMember = "school_mst_se7"
        Me.Schoolmstse7BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se7TableAdapter
        '
        Me.School_mst_se7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse1BindingSource1
        '
        Me.Schoolmstse1BindingSource1.DataMember = "school_mst_se_1"
        Me.Schoolmstse1BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_se_1TableAdapter
        '
        Me.School_mst_se_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse2BindingSource1
        '
        Me.Schoolmstse2BindingSource1.DataMember = "school_mst_se_2"
        Me.Schoolmstse2BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_se_2TableAdapter
        '
        Me.School_mst_se_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse3BindingSource1
        '
        Me.Schoolmstse3BindingSource1.DataMember = "school_mst_se_3"
        Me.Schoolmstse3BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_se_3TableAdapter
        '
        Me.School_mst_se_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse11BindingSource
        '
        Me.Schoolmstse11BindingSource.DataMember = "school_mst_se1_1"
        Me.Schoolmstse11BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se1_1TableAdapter
        '
        Me.School_mst_se1_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse21BindingSource
        '
        Me.Schoolmstse21BindingSource.DataMember = "school_mst_se2_1"
        Me.Schoolmstse21BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se2_1TableAdapter
        '
        Me.School_mst_se2_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse31BindingSource
        '
        Me.Schoolmstse31BindingSource.DataMember = "school_mst_se3_1"
        Me.Schoolmstse31BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se3_1TableAdapter
        '
        Me.School_mst_se3_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse41BindingSource
        '
        Me.Schoolmstse41BindingSource.DataMember = "school_mst_se4_1"
        Me.Schoolmstse41BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se4_1TableAdapter
        '
        Me.School_mst_se4_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse51BindingSource
        '
        Me.Schoolmstse51BindingSource.DataMember = "school_mst_se5_1"
        Me.Schoolmstse51BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se5_1TableAdapter
        '
        Me.School_mst_se5_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse71BindingSource
        '
        Me.Schoolmstse71BindingSource.DataMember = "school_mst_se7_1"
        Me.Schoolmstse71BindingSource.DataSource = Me.DataSet1
        '
        'Eme_chi_edu_tbl2_5TableAdapter
        '
        Me.Eme_chi_edu_tbl2_5TableAdapter.ClearBeforeFill = True
        '
        'School_mst_se7_1TableAdapter
        '
        Me.School_mst_se7_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme61BindingSource
        '
        Me.Schoolmstme61BindingSource.DataMember = "school_mst_me6_1"
        Me.Schoolmstme61BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me6_1TableAdapter
        '
        Me.School_mst_me6_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme71BindingSource
        '
        Me.Schoolmstme71BindingSource.DataMember = "school_mst_me7_1"
        Me.Schoolmstme71BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me7_1TableAdapter
        '
        Me.School_mst_me7_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse61BindingSource
        '
        Me.Schoolmstse61BindingSource.DataMember = "school_mst_se6_1"
        Me.Schoolmstse61BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se6_1TableAdapter
        '
        Me.School_mst_se6_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme73BindingSource
        '
        Me.Schoolmstme73BindingSource.DataMember = "school_mst_me7_3"
        Me.Schoolmstme73BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me7_3TableAdapter
        '
        Me.School_mst_me7_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme33BindingSource
        '
        Me.Schoolmstme33BindingSource.DataMember = "school_mst_me3_3"
        Me.Schoolmstme33BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me3_3TableAdapter
        '
        Me.School_mst_me3_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme12BindingSource
        '
        Me.Schoolmstme12BindingSource.DataMember = "school_mst_me1_2"
        Me.Schoolmstme12BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me1_2TableAdapter
        '
        Me.School_mst_me1_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstme63BindingSource
        '
        Me.Schoolmstme63BindingSource.DataMember = "school_mst_me6_3"
        Me.Schoolmstme63BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_me6_3TableAdapter
        '
        Me.School_mst_me6_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse6BindingSource
        '
        Me.Schoolmstse6BindingSource.DataMember = "school_mst_se6"
        Me.Schoolmstse6BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se6TableAdapter
        '
        Me.School_mst_se6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse62BindingSource
        '
        Me.Schoolmstse62BindingSource.DataMember = "school_mst_se6_2"
        Me.Schoolmstse62BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se6_2TableAdapter
        '
        Me.School_mst_se6_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse72BindingSource
        '
        Me.Schoolmstse72BindingSource.DataMember = "school_mst_se7_2"
        Me.Schoolmstse72BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se7_2TableAdapter
        '
        Me.School_mst_se7_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse73BindingSource
        '
        Me.Schoolmstse73BindingSource.DataMember = "school_mst_se7_3"
        Me.Schoolmstse73BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se7_3TableAdapter
        '
        Me.School_mst_se7_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse63BindingSource
        '
        Me.Schoolmstse63BindingSource.DataMember = "school_mst_se6_3"
        Me.Schoolmstse63BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se6_3TableAdapter
        '
        Me.School_mst_se6_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse52BindingSource
        '
        Me.Schoolmstse52BindingSource.DataMember = "school_mst_se5_2"
        Me.Schoolmstse52BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se5_2TableAdapter
        '
        Me.School_mst_se5_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse53BindingSource
        '
        Me.Schoolmstse53BindingSource.DataMember = "school_mst_se5_3"
        Me.Schoolmstse53BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se5_3TableAdapter
        '
        Me.School_mst_se5_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse42BindingSource
        '
        Me.Schoolmstse42BindingSource.DataMember = "school_mst_se4_2"
        Me.Schoolmstse42BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se4_2TableAdapter
        '
        Me.School_mst_se4_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse43BindingSource
        '
        Me.Schoolmstse43BindingSource.DataMember = "school_mst_se4_3"
        Me.Schoolmstse43BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se4_3TableAdapter
        '
        Me.School_mst_se4_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse22BindingSource
        '
        Me.Schoolmstse22BindingSource.DataMember = "school_mst_se2_2"
        Me.Schoolmstse22BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se2_2TableAdapter
        '
        Me.School_mst_se2_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse12BindingSource
        '
        Me.Schoolmstse12BindingSource.DataMember = "school_mst_se1_2"
        Me.Schoolmstse12BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se1_2TableAdapter
        '
        Me.School_mst_se1_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse13BindingSource
        '
        Me.Schoolmstse13BindingSource.DataMember = "school_mst_se1_3"
        Me.Schoolmstse13BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se1_3TableAdapter
        '
        Me.School_mst_se1_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse23BindingSource
        '
        Me.Schoolmstse23BindingSource.DataMember = "school_mst_se2_3"
        Me.Schoolmstse23BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se2_3TableAdapter
        '
        Me.School_mst_se2_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse33BindingSource
        '
        Me.Schoolmstse33BindingSource.DataMember = "school_mst_se3_3"
        Me.Schoolmstse33BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se3_3TableAdapter
        '
        Me.School_mst_se3_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstse32BindingSource
        '
        Me.Schoolmstse32BindingSource.DataMember = "school_mst_se3_2"
        Me.Schoolmstse32BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_se3_2TableAdapter
        '
        Me.School_mst_se3_2TableAdapter.ClearBeforeFill = True
        '
        'SchoolmstmiBindingSource
        '
        Me.SchoolmstmiBindingSource.DataMember = "school_mst_mi"
        Me.SchoolmstmiBindingSource.DataSource = Me.DataSet1
        '
        'School_mst_miTableAdapter
        '
        Me.School_mst_miTableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi1BindingSource
        '
        Me.Schoolmstmi1BindingSource.DataMember = "school_mst_mi1"
        Me.Schoolmstmi1BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi_1TableAdapter
        '
        Me.School_mst_mi_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi2BindingSource
        '
        Me.Schoolmstmi2BindingSource.DataMember = "school_mst_mi2"
        Me.Schoolmstmi2BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi_2TableAdapter
        '
        Me.School_mst_mi_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi3BindingSource
        '
        Me.Schoolmstmi3BindingSource.DataMember = "school_mst_mi3"
        Me.Schoolmstmi3BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi_3TableAdapter
        '
        Me.School_mst_mi_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi1BindingSource1
        '
        Me.Schoolmstmi1BindingSource1.DataMember = "school_mst_mi_1"
        Me.Schoolmstmi1BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_mi1TableAdapter
        '
        Me.School_mst_mi1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi11BindingSource
        '
        Me.Schoolmstmi11BindingSource.DataMember = "school_mst_mi1_1"
        Me.Schoolmstmi11BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi1_1TableAdapter
        '
        Me.School_mst_mi1_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi12BindingSource
        '
        Me.Schoolmstmi12BindingSource.DataMember = "school_mst_mi1_2"
        Me.Schoolmstmi12BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi1_2TableAdapter
        '
        Me.School_mst_mi1_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi13BindingSource
        '
        Me.Schoolmstmi13BindingSource.DataMember = "school_mst_mi1_3"
        Me.Schoolmstmi13BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi1_3TableAdapter
        '
        Me.School_mst_mi1_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi2BindingSource1
        '
        Me.Schoolmstmi2BindingSource1.DataMember = "school_mst_mi_2"
        Me.Schoolmstmi2BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_mi2TableAdapter
        '
        Me.School_mst_mi2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi21BindingSource
        '
        Me.Schoolmstmi21BindingSource.DataMember = "school_mst_mi2_1"
        Me.Schoolmstmi21BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi2_1TableAdapter
        '
        Me.School_mst_mi2_1TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl2_6TableAdapter
        '
        Me.Eme_chi_edu_tbl2_6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi22BindingSource
        '
        Me.Schoolmstmi22BindingSource.DataMember = "school_mst_mi2_2"
        Me.Schoolmstmi22BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi2_2TableAdapter
        '
        Me.School_mst_mi2_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi23BindingSource
        '
        Me.Schoolmstmi23BindingSource.DataMember = "school_mst_mi2_3"
        Me.Schoolmstmi23BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi2_3TableAdapter
        '
        Me.School_mst_mi2_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi3BindingSource1
        '
        Me.Schoolmstmi3BindingSource1.DataMember = "school_mst_mi_3"
        Me.Schoolmstmi3BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_mi3TableAdapter
        '
        Me.School_mst_mi3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi31BindingSource
        '
        Me.Schoolmstmi31BindingSource.DataMember = "school_mst_mi3_1"
        Me.Schoolmstmi31BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi3_1TableAdapter
        '
        Me.School_mst_mi3_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi32BindingSource
        '
        Me.Schoolmstmi32BindingSource.DataMember = "school_mst_mi3_2"
        Me.Schoolmstmi32BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi3_2TableAdapter
        '
        Me.School_mst_mi3_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi33BindingSource
        '
        Me.Schoolmstmi33BindingSource.DataMember = "school_mst_mi3_3"
        Me.Schoolmstmi33BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi3_3TableAdapter
        '
        Me.School_mst_mi3_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi4BindingSource
        '
        Me.Schoolmstmi4BindingSource.DataMember = "school_mst_mi4"
        Me.Schoolmstmi4BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi4TableAdapter
        '
        Me.School_mst_mi4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi41BindingSource
        '
        Me.Schoolmstmi41BindingSource.DataMember = "school_mst_mi4_1"
        Me.Schoolmstmi41BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi4_1TableAdapter
        '
        Me.School_mst_mi4_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi42BindingSource
        '
        Me.Schoolmstmi42BindingSource.DataMember = "school_mst_mi4_2"
        Me.Schoolmstmi42BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi4_2TableAdapter
        '
        Me.School_mst_mi4_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi43BindingSource
        '
        Me.Schoolmstmi43BindingSource.DataMember = "school_mst_mi4_3"
        Me.Schoolmstmi43BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi4_3TableAdapter
        '
        Me.School_mst_mi4_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi5BindingSource
        '
        Me.Schoolmstmi5BindingSource.DataMember = "school_mst_mi5"
        Me.Schoolmstmi5BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi5TableAdapter
        '
        Me.School_mst_mi5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi51BindingSource
        '
        Me.Schoolmstmi51BindingSource.DataMember = "school_mst_mi5_1"
        Me.Schoolmstmi51BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi5_1TableAdapter
        '
        Me.School_mst_mi5_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi52BindingSource
        '
        Me.Schoolmstmi52BindingSource.DataMember = "school_mst_mi5_2"
        Me.Schoolmstmi52BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi5_2TableAdapter
        '
        Me.School_mst_mi5_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi53BindingSource
        '
        Me.Schoolmstmi53BindingSource.DataMember = "school_mst_mi5_3"
        Me.Schoolmstmi53BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi5_3TableAdapter
        '
        Me.School_mst_mi5_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi7BindingSource
        '
        Me.Schoolmstmi7BindingSource.DataMember = "school_mst_mi7"
        Me.Schoolmstmi7BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi7TableAdapter
        '
        Me.School_mst_mi7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi71BindingSource
        '
        Me.Schoolmstmi71BindingSource.DataMember = "school_mst_mi7_1"
        Me.Schoolmstmi71BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi7_1TableAdapter
        '
        Me.School_mst_mi7_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi72BindingSource
        '
        Me.Schoolmstmi72BindingSource.DataMember = "school_mst_mi7_2"
        Me.Schoolmstmi72BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi7_2TableAdapter
        '
        Me.School_mst_mi7_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi73BindingSource
        '
        Me.Schoolmstmi73BindingSource.DataMember = "school_mst_mi7_3"
        Me.Schoolmstmi73BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi7_3TableAdapter
        '
        Me.School_mst_mi7_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi63BindingSource
        '
        Me.Schoolmstmi63BindingSource.DataMember = "school_mst_mi6_3"
        Me.Schoolmstmi63BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi6_3TableAdapter
        '
        Me.School_mst_mi6_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi62BindingSource
        '
        Me.Schoolmstmi62BindingSource.DataMember = "school_mst_mi6_2"
        Me.Schoolmstmi62BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi6_2TableAdapter
        '
        Me.School_mst_mi6_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi61BindingSource
        '
        Me.Schoolmstmi61BindingSource.DataMember = "school_mst_mi6_1"
        Me.Schoolmstmi61BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi6_1TableAdapter
        '
        Me.School_mst_mi6_1TableAdapter.ClearBeforeFill = True
        '
        'SchoolmstsiBindingSource
        '
        Me.SchoolmstsiBindingSource.DataMember = "school_mst_si"
        Me.SchoolmstsiBindingSource.DataSource = Me.DataSet1
        '
        'School_mst_siTableAdapter
        '
        Me.School_mst_siTableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi1BindingSource
        '
        Me.Schoolmstsi1BindingSource.DataMember = "school_mst_si1"
        Me.Schoolmstsi1BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si1TableAdapter
        '
        Me.School_mst_si1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi3BindingSource
        '
        Me.Schoolmstsi3BindingSource.DataMember = "school_mst_si3"
        Me.Schoolmstsi3BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si3TableAdapter
        '
        Me.School_mst_si3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi4BindingSource
        '
        Me.Schoolmstsi4BindingSource.DataMember = "school_mst_si4"
        Me.Schoolmstsi4BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si4TableAdapter
        '
        Me.School_mst_si4TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi5BindingSource
        '
        Me.Schoolmstsi5BindingSource.DataMember = "school_mst_si5"
        Me.Schoolmstsi5BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si5TableAdapter
        '
        Me.School_mst_si5TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi6BindingSource
        '
        Me.Schoolmstsi6BindingSource.DataMember = "school_mst_si6"
        Me.Schoolmstsi6BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si6TableAdapter
        '
        Me.School_mst_si6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi7BindingSource
        '
        Me.Schoolmstsi7BindingSource.DataMember = "school_mst_si7"
        Me.Schoolmstsi7BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si7TableAdapter
        '
        Me.School_mst_si7TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi71BindingSource
        '
        Me.Schoolmstsi71BindingSource.DataMember = "school_mst_si7_1"
        Me.Schoolmstsi71BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si7_1TableAdapter
        '
        Me.School_mst_si7_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi61BindingSource
        '
        Me.Schoolmstsi61BindingSource.DataMember = "school_mst_si6_1"
        Me.Schoolmstsi61BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si6_1TableAdapter
        '
        Me.School_mst_si6_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi51BindingSource
        '
        Me.Schoolmstsi51BindingSource.DataMember = "school_mst_si5_1"
        Me.Schoolmstsi51BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si5_1TableAdapter
        '
        Me.School_mst_si5_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi41BindingSource
        '
        Me.Schoolmstsi41BindingSource.DataMember = "school_mst_si4_1"
        Me.Schoolmstsi41BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si4_1TableAdapter
        '
        Me.School_mst_si4_1TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl2_7TableAdapter
        '
        Me.Eme_chi_edu_tbl2_7TableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl6BindingSource
        '
        Me.Child_edu_tbl6BindingSource.DataMember = "child_edu_tbl6"
        Me.Child_edu_tbl6BindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl6TableAdapter
        '
        Me.Child_edu_tbl6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi31BindingSource
        '
        Me.Schoolmstsi31BindingSource.DataMember = "school_mst_si3_1"
        Me.Schoolmstsi31BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si3_1TableAdapter
        '
        Me.School_mst_si3_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi21BindingSource
        '
        Me.Schoolmstsi21BindingSource.DataMember = "school_mst_si2_1"
        Me.Schoolmstsi21BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si2_1TableAdapter
        '
        Me.School_mst_si2_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi11BindingSource
        '
        Me.Schoolmstsi11BindingSource.DataMember = "school_mst_si1_1"
        Me.Schoolmstsi11BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si1_1TableAdapter
        '
        Me.School_mst_si1_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi1BindingSource1
        '
        Me.Schoolmstsi1BindingSource1.DataMember = "school_mst_si_1"
        Me.Schoolmstsi1BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_si_1TableAdapter
        '
        Me.School_mst_si_1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi2BindingSource1
        '
        Me.Schoolmstsi2BindingSource1.DataMember = "school_mst_si_2"
        Me.Schoolmstsi2BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_si_2TableAdapter
        '
        Me.School_mst_si_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi12BindingSource
        '
        Me.Schoolmstsi12BindingSource.DataMember = "school_mst_si1_2"
        Me.Schoolmstsi12BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si1_2TableAdapter
        '
        Me.School_mst_si1_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi22BindingSource
        '
        Me.Schoolmstsi22BindingSource.DataMember = "school_mst_si2_2"
        Me.Schoolmstsi22BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si2_2TableAdapter
        '
        Me.School_mst_si2_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi32BindingSource
        '
        Me.Schoolmstsi32BindingSource.DataMember = "school_mst_si3_2"
        Me.Schoolmstsi32BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si3_2TableAdapter
        '
        Me.School_mst_si3_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi42BindingSource
        '
        Me.Schoolmstsi42BindingSource.DataMember = "school_mst_si4_2"
        Me.Schoolmstsi42BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si4_2TableAdapter
        '
        Me.School_mst_si4_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi52BindingSource
        '
        Me.Schoolmstsi52BindingSource.DataMember = "school_mst_si5_2"
        Me.Schoolmstsi52BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si5_2TableAdapter
        '
        Me.School_mst_si5_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi62BindingSource
        '
        Me.Schoolmstsi62BindingSource.DataMember = "school_mst_si6_2"
        Me.Schoolmstsi62BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si6_2TableAdapter
        '
        Me.School_mst_si6_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi72BindingSource
        '
        Me.Schoolmstsi72BindingSource.DataMember = "school_mst_si7_2"
        Me.Schoolmstsi72BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si7_2TableAdapter
        '
        Me.School_mst_si7_2TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi73BindingSource
        '
        Me.Schoolmstsi73BindingSource.DataMember = "school_mst_si7_3"
        Me.Schoolmstsi73BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si7_3TableAdapter
        '
        Me.School_mst_si7_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi63BindingSource
        '
        Me.Schoolmstsi63BindingSource.DataMember = "school_mst_si6_3"
        Me.Schoolmstsi63BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si6_3TableAdapter
        '
        Me.School_mst_si6_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi53BindingSource
        '
        Me.Schoolmstsi53BindingSource.DataMember = "school_mst_si5_3"
        Me.Schoolmstsi53BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si5_3TableAdapter
        '
        Me.School_mst_si5_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi43BindingSource
        '
        Me.Schoolmstsi43BindingSource.DataMember = "school_mst_si4_3"
        Me.Schoolmstsi43BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si4_3TableAdapter
        '
        Me.School_mst_si4_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi33BindingSource
        '
        Me.Schoolmstsi33BindingSource.DataMember = "school_mst_si3_3"
        Me.Schoolmstsi33BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si3_3TableAdapter
        '
        Me.School_mst_si3_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi23BindingSource
        '
        Me.Schoolmstsi23BindingSource.DataMember = "school_mst_si2_3"
        Me.Schoolmstsi23BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si2_3TableAdapter
        '
        Me.School_mst_si2_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi13BindingSource
        '
        Me.Schoolmstsi13BindingSource.DataMember = "school_mst_si1_3"
        Me.Schoolmstsi13BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si1_3TableAdapter
        '
        Me.School_mst_si1_3TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi3BindingSource1
        '
        Me.Schoolmstsi3BindingSource1.DataMember = "school_mst_si_3"
        Me.Schoolmstsi3BindingSource1.DataSource = Me.DataSet1
        '
        'School_mst_si_3TableAdapter
        '
        Me.School_mst_si_3TableAdapter.ClearBeforeFill = True
        '
        'FuturepaytblBindingSource
        '
        Me.FuturepaytblBindingSource.DataMember = "future_pay_tbl"
        Me.FuturepaytblBindingSource.DataSource = Me.MoneyDataSet
        '
        'FutureinctblBindingSource
        '
        Me.FutureinctblBindingSource.DataMember = "future_inc_tbl"
        Me.FutureinctblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Future_inc_tblTableAdapter
        '
        Me.Future_inc_tblTableAdapter.ClearBeforeFill = True
        '
        'Future_pay_tblTableAdapter
        '
        Me.Future_pay_tblTableAdapter.ClearBeforeFill = True
        '
        'PensioncaltblBindingSource
        '
        Me.PensioncaltblBindingSource.DataMember = "pension_cal_tbl"
        Me.PensioncaltblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Pension_cal_tblTableAdapter
        '
        Me.Pension_cal_tblTableAdapter.ClearBeforeFill = True
        '
        'Fampattblf1BindingSource
        '
        Me.Fampattblf1BindingSource.DataMember = "fam_pat_tbl_f1"
        Me.Fampattblf1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Fam_pat_tbl_f1TableAdapter
        '
        Me.Fam_pat_tbl_f1TableAdapter.ClearBeforeFill = True
        '
        'YesnomstBindingSource
        '
        Me.YesnomstBindingSource.DataMember = "yesno_mst"
        Me.YesnomstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Yesno_mstTableAdapter
        '
        Me.Yesno_mstTableAdapter.ClearBeforeFill = True
        '
        'Yesnomst1BindingSource
        '
        Me.Yesnomst1BindingSource.DataMember = "yesno_mst1"
        Me.Yesnomst1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl2_8TableAdapter
        '
        Me.Eme_chi_edu_tbl2_8TableAdapter.ClearBeforeFill = True
        '
        'Yesno_mst1TableAdapter
        '
        Me.Yesno_mst1TableAdapter.ClearBeforeFill = True
        '
        'SurpenfaitblBindingSource
        '
        Me.SurpenfaitblBindingSource.DataMember = "surpen_fai_tbl"
        Me.SurpenfaitblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Surpen_fai_tblTableAdapter
        '
        Me.Surpen_fai_tblTableAdapter.ClearBeforeFill = True
        '
        'Surpenfaitbl1BindingSource
        '
        Me.Surpenfaitbl1BindingSource.DataMember = "surpen_fai_tbl1"
        Me.Surpenfaitbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Surpen_fai_tbl1TableAdapter
        '
        Me.Surpen_fai_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Repaymentmst1BindingSource
        '
        Me.Repaymentmst1BindingSource.DataMember = "repayment_mst1"
        Me.Repaymentmst1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Repayment_mst1TableAdapter
        '
        Me.Repayment_mst1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstmi6BindingSource
        '
        Me.Schoolmstmi6BindingSource.DataMember = "school_mst_mi6"
        Me.Schoolmstmi6BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_mi6TableAdapter
        '
        Me.School_mst_mi6TableAdapter.ClearBeforeFill = True
        '
        'Schoolmstsi2BindingSource
        '
        Me.Schoolmstsi2BindingSource.DataMember = "school_mst_si2"
        Me.Schoolmstsi2BindingSource.DataSource = Me.DataSet1
        '
        'School_mst_si2TableAdapter
        '
        Me.School_mst_si2TableAdapter.ClearBeforeFill = True
        '
        'FromtotblBindingSource
        '
        Me.FromtotblBindingSource.DataMember = "from_to_tbl"
        Me.FromtotblBindingSource.DataSource = Me.MoneyDataSet
        '
        'From_to_tblTableAdapter
        '
        Me.From_to_tblTableAdapter.ClearBeforeFill = True
        '
        'User_hist_tblBindingSource
        '
        Me.User_hist_tblBindingSource.DataMember = "user_hist_tbl"
        Me.User_hist_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'User_hist_tblTableAdapter
        '
        Me.User_hist_tblTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 110
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 110
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 110
        '
        'FamilytblBindingSource
        '
        Me.FamilytblBindingSource.DataMember = "family_tbl"
        Me.FamilytblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Family_tblTableAdapter
        '
        Me.Family_tblTableAdapter.ClearBeforeFill = True
        '
        'AnoincomemstBindingSource
        '
        Me.AnoincomemstBindingSource.DataMember = "ano_income_mst"
        Me.AnoincomemstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Ano_income_mstTableAdapter
        '
        Me.Ano_income_mstTableAdapter.ClearBeforeFill = True
        '
        'Change1mstBindingSource
        '
        Me.Change1mstBindingSource.DataMember = "change1_mst"
        Me.Change1mstBindingSource.DataSource = Me.MoneyDataSet
        '
        'Change1_mstTableAdapter
        '
        Me.Change1_mstTableAdapter.ClearBeforeFill = True
        '
        'anoincome_fami_pat_no_colum
        '
        Me.anoincome_fami_pat_no_colum.DataPropertyName = "fami_pat_no"
        Me.anoincome_fami_pat_no_colum.HeaderText = "fami_pat_no"
        Me.anoincome_fami_pat_no_colum.Name = "anoincome_fami_pat_no_colum"
        Me.anoincome_fami_pat_no_colum.Visible = False
        '
        'Child_edu_tbl_upvalBindingSource
        '
        Me.Child_edu_tbl_upvalBindingSource.DataMember = "child_edu_tbl_upval"
        Me.Child_edu_tbl_upvalBindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl_upvalTableAdapter
        '
        Me.Child_edu_tbl_upvalTableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl_upvalBindingSource
        '
        Me.Eme_chi_edu_tbl_upvalBindingSource.DataMember = "eme_chi_edu_tbl_upval"
        Me.Eme_chi_edu_tbl_upvalBindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl_upvalTableAdapter
        '
        Me.Eme_chi_edu_tbl_upvalTableAdapter.ClearBeforeFill = True
        '
        'FamstrutblchiBindingSource
        '
        Me.FamstrutblchiBindingSource.DataMember = "fam_stru_tbl_chi"
        Me.FamstrutblchiBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fam_stru_tbl_chiTableAdapter
        '
        Me.Fam_stru_tbl_chiTableAdapter.ClearBeforeFill = True
        '
        'FampattblBindingSource
        '
        Me.FampattblBindingSource.DataMember = "fam_pat_tbl"
        Me.FampattblBindingSource.DataSource = Me.MoneyDataSet
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 110
        '
        'Child_edu_tbl7BindingSource
        '
        Me.Child_edu_tbl7BindingSource.DataMember = "child_edu_tbl7"
        Me.Child_edu_tbl7BindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl7TableAdapter
        '
        Me.Child_edu_tbl7TableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 110
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 110
        '
        'tab_imagelist
        '
        Me.tab_imagelist.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.tab_imagelist.ImageSize = New System.Drawing.Size(16, 16)
        Me.tab_imagelist.TransparentColor = System.Drawing.Color.Transparent
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.HeaderText = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 110
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.HeaderText = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 110
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.HeaderText = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Width = 110
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.HeaderText = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Width = 110
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.HeaderText = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Width = 110
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 110
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 110
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 110
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.HeaderText = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 110
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.HeaderText = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 110
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.HeaderText = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 110
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.HeaderText = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Width = 110
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.HeaderText = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Width = 110
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.HeaderText = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Width = 110
        '
        'Emehousetbl2BindingSource
        '
        Me.Emehousetbl2BindingSource.DataMember = "eme_house_tbl2"
        Me.Emehousetbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_house_tbl2TableAdapter
        '
        Me.Eme_house_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Emergency_pat_tbl2TableAdapter
        '
        Me.Emergency_pat_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Emeduragoodstbl2BindingSource
        '
        Me.Emeduragoodstbl2BindingSource.DataMember = "eme_dura_goods_tbl2"
        Me.Emeduragoodstbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_dura_goods_tbl2TableAdapter
        '
        Me.Eme_dura_goods_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Arrdfoundtbl2BindingSource
        '
        Me.Arrdfoundtbl2BindingSource.DataMember = "arrd_found_tbl2"
        Me.Arrdfoundtbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_1BindingSource
        '
        Me.Eme_chi_edu_tbl3_1BindingSource.DataMember = "eme_chi_edu_tbl3_1"
        Me.Eme_chi_edu_tbl3_1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_1TableAdapter
        '
        Me.Eme_chi_edu_tbl3_1TableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl2BindingSource
        '
        Me.Child_edu_tbl2BindingSource.DataMember = "child_edu_tbl2"
        Me.Child_edu_tbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl2TableAdapter
        '
        Me.Child_edu_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl8BindingSource
        '
        Me.Child_edu_tbl8BindingSource.DataMember = "child_edu_tbl8"
        Me.Child_edu_tbl8BindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl8TableAdapter
        '
        Me.Child_edu_tbl8TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl3_2BindingSource
        '
        Me.Eme_chi_edu_tbl3_2BindingSource.DataMember = "eme_chi_edu_tbl3_2"
        Me.Eme_chi_edu_tbl3_2BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_2TableAdapter
        '
        Me.Eme_chi_edu_tbl3_2TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl3_3BindingSource
        '
        Me.Eme_chi_edu_tbl3_3BindingSource.DataMember = "eme_chi_edu_tbl3_3"
        Me.Eme_chi_edu_tbl3_3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_4BindingSource
        '
        Me.Eme_chi_edu_tbl3_4BindingSource.DataMember = "eme_chi_edu_tbl3_4"
        Me.Eme_chi_edu_tbl3_4BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_5BindingSource
        '
        Me.Eme_chi_edu_tbl3_5BindingSource.DataMember = "eme_chi_edu_tbl3_5"
        Me.Eme_chi_edu_tbl3_5BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_6BindingSource
        '
        Me.Eme_chi_edu_tbl3_6BindingSource.DataMember = "eme_chi_edu_tbl3_6"
        Me.Eme_chi_edu_tbl3_6BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_7BindingSource
        '
        Me.Eme_chi_edu_tbl3_7BindingSource.DataMember = "eme_chi_edu_tbl3_7"
        Me.Eme_chi_edu_tbl3_7BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_8BindingSource
        '
        Me.Eme_chi_edu_tbl3_8BindingSource.DataMember = "eme_chi_edu_tbl3_8"
        Me.Eme_chi_edu_tbl3_8BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl3_3TableAdapter
        '
        Me.Eme_chi_edu_tbl3_3TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl3_4TableAdapter
        '
        Me.Eme_chi_edu_tbl3_4TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl3_5TableAdapter
        '
        Me.Eme_chi_edu_tbl3_5TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl3_6TableAdapter
        '
        Me.Eme_chi_edu_tbl3_6TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl3_7TableAdapter
        '
        Me.Eme_chi_edu_tbl3_7TableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl3_8TableAdapter
        '
        Me.Eme_chi_edu_tbl3_8TableAdapter.ClearBeforeFill = True
        '
        'MoneyDataSet
        '
        Me.MoneyDataSet.DataSetName = "moneyDataSet"
        Me.MoneyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    End Sub

End Class
