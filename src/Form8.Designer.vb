Partial Class Form8
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャを編集するには、Windows フォーム デザイナーを使用します。  
    'コード エディターを使って編集しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.Label20 = New System.Windows.Forms.Label
        Me.preuni6_val_text = New System.Windows.Forms.TextBox
        Me.EmechiedutblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MoneyDataSet = New MONEY_BALANCE_PLANNING.moneyDataSet
        Me.uni3_panel = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.uni3_val_text = New System.Windows.Forms.TextBox
        Me.uni3_year_label = New System.Windows.Forms.Label
        Me.preuni6_panel = New System.Windows.Forms.Panel
        Me.preuni6_year_label = New System.Windows.Forms.Label
        Me.mid_all_label = New System.Windows.Forms.Label
        Me.mid_all_panel = New System.Windows.Forms.Panel
        Me.mid_all_val = New System.Windows.Forms.Label
        Me.kind_all_panel = New System.Windows.Forms.Panel
        Me.kind_all_label = New System.Windows.Forms.Label
        Me.kind_all_val = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.high3_val_text = New System.Windows.Forms.TextBox
        Me.preuni3_panel = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.preuni3_val_text = New System.Windows.Forms.TextBox
        Me.preuni3_year_label = New System.Windows.Forms.Label
        Me.high3_year_label = New System.Windows.Forms.Label
        Me.high3_panel = New System.Windows.Forms.Panel
        Me.ele_all_panel = New System.Windows.Forms.Panel
        Me.ele_all_label = New System.Windows.Forms.Label
        Me.ele_all_val = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ele2_panel = New System.Windows.Forms.Panel
        Me.ele2_val_text = New System.Windows.Forms.TextBox
        Me.ele2_year_label = New System.Windows.Forms.Label
        Me.uni_all_val = New System.Windows.Forms.Label
        Me.uni6_year_label = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.uni_all_label = New System.Windows.Forms.Label
        Me.ele5_val_text = New System.Windows.Forms.TextBox
        Me.uni_all_panel = New System.Windows.Forms.Panel
        Me.mid2_val_text = New System.Windows.Forms.TextBox
        Me.mid2_year_label = New System.Windows.Forms.Label
        Me.ele1_val_text = New System.Windows.Forms.TextBox
        Me.ele5_panel = New System.Windows.Forms.Panel
        Me.ele5_year_label = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.preuni_all_panel = New System.Windows.Forms.Panel
        Me.preuni_all_label = New System.Windows.Forms.Label
        Me.preuni_all_val = New System.Windows.Forms.Label
        Me.high_all_label = New System.Windows.Forms.Label
        Me.uni6_val_text = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.uni6_panel = New System.Windows.Forms.Panel
        Me.high_all_val = New System.Windows.Forms.Label
        Me.high_all_panel = New System.Windows.Forms.Panel
        Me.mid3_panel = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.mid3_val_text = New System.Windows.Forms.TextBox
        Me.mid3_year_label = New System.Windows.Forms.Label
        Me.TableAdapterManager1 = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager
        Me.Eme_chi_edu_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tblTableAdapter
        Me.Eme_child_eduyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_child_eduyear_tblTableAdapter
        Me.School_mstTableAdapter = New MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mstTableAdapter
        Me.School_mst1TableAdapter = New MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst1TableAdapter
        Me.Schoolmst1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New MONEY_BALANCE_PLANNING.DataSet1
        Me.Schoolmst2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.kind4_val_text = New System.Windows.Forms.TextBox
        Me.StudymstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Schoolmst3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.School_mst2TableAdapter = New MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst2TableAdapter
        Me.School_mst3TableAdapter = New MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst3TableAdapter
        Me.Fam_pat_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tblTableAdapter
        Me.Increase_budget_pay_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fam_pat_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fam_stru_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_stru_tblTableAdapter
        Me.Study_mstTableAdapter = New MONEY_BALANCE_PLANNING.DataSet1TableAdapters.study_mstTableAdapter
        Me.Collenge_mstTableAdapter = New MONEY_BALANCE_PLANNING.DataSet1TableAdapters.collenge_mstTableAdapter
        Me.Area_mstTableAdapter = New MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mstTableAdapter
        Me.Fam_stru_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CollengemstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreamstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ele3_panel = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.ele3_val_text = New System.Windows.Forms.TextBox
        Me.ele3_year_label = New System.Windows.Forms.Label
        Me.kind4_year_label = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.ele6_panel = New System.Windows.Forms.Panel
        Me.ele6_val_text = New System.Windows.Forms.TextBox
        Me.ele6_year_label = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.kind5_val_text = New System.Windows.Forms.TextBox
        Me.kind6_panel = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.kind6_val_text = New System.Windows.Forms.TextBox
        Me.kind6_year_label = New System.Windows.Forms.Label
        Me.kind5_year_label = New System.Windows.Forms.Label
        Me.kind5_panel = New System.Windows.Forms.Panel
        Me.kind4_panel = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.income_all_panel = New System.Windows.Forms.Panel
        Me.chi_edu_all_upval_label = New System.Windows.Forms.Label
        Me.chi_edu_all_val_label = New System.Windows.Forms.Label
        Me.chi_edu_all_upval_text = New System.Windows.Forms.TextBox
        Me.chi_edu_all_val_text = New System.Windows.Forms.TextBox
        Me.edu_type = New System.Windows.Forms.TextBox
        Me.status_type = New System.Windows.Forms.TextBox
        Me.fami_pat_no_text = New System.Windows.Forms.TextBox
        Me.family_no_text = New System.Windows.Forms.TextBox
        Me.window_close_btn = New System.Windows.Forms.Button
        Me.preuni_name = New System.Windows.Forms.Label
        Me.preuni_data_panel = New System.Windows.Forms.Panel
        Me.uni_name = New System.Windows.Forms.Label
        Me.uni_data_panel = New System.Windows.Forms.Panel
        Me.uni_preuni_panel = New System.Windows.Forms.Panel
        Me.high_data_panel = New System.Windows.Forms.Panel
        Me.high_name = New System.Windows.Forms.Label
        Me.uni1_panel = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.uni1_val_text = New System.Windows.Forms.TextBox
        Me.uni1_year_label = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.uni4_panel = New System.Windows.Forms.Panel
        Me.uni4_val_text = New System.Windows.Forms.TextBox
        Me.uni4_year_label = New System.Windows.Forms.Label
        Me.mid_name = New System.Windows.Forms.Label
        Me.high_preuni_panel = New System.Windows.Forms.Panel
        Me.mid_data_panel = New System.Windows.Forms.Panel
        Me.mid2_panel = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.child_edu_panel = New System.Windows.Forms.Panel
        Me.preuni4_panel = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.preuni4_val_text = New System.Windows.Forms.TextBox
        Me.preuni4_year_label = New System.Windows.Forms.Label
        Me.preuni1_panel = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.preuni1_val_text = New System.Windows.Forms.TextBox
        Me.preuni1_year_label = New System.Windows.Forms.Label
        Me.ele_data_panel = New System.Windows.Forms.Panel
        Me.ele_name = New System.Windows.Forms.Label
        Me.high1_panel = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.high1_val_text = New System.Windows.Forms.TextBox
        Me.high1_year_label = New System.Windows.Forms.Label
        Me.mid_ele_panel = New System.Windows.Forms.Panel
        Me.uni5_panel = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.uni5_val_text = New System.Windows.Forms.TextBox
        Me.uni5_year_label = New System.Windows.Forms.Label
        Me.mid1_panel = New System.Windows.Forms.Panel
        Me.mid1_val_text = New System.Windows.Forms.TextBox
        Me.mid_year_label = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.uni2_panel = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.uni2_val_text = New System.Windows.Forms.TextBox
        Me.uni2_year_label = New System.Windows.Forms.Label
        Me.preuni5_panel = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.preuni5_val_text = New System.Windows.Forms.TextBox
        Me.preuni5_year_label = New System.Windows.Forms.Label
        Me.kind_data_panel = New System.Windows.Forms.Panel
        Me.kind_name = New System.Windows.Forms.Label
        Me.preuni2_panel = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.preuni2_val_text = New System.Windows.Forms.TextBox
        Me.preuni2_year_label = New System.Windows.Forms.Label
        Me.ele4_panel = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.ele4_val_text = New System.Windows.Forms.TextBox
        Me.ele4_year_label = New System.Windows.Forms.Label
        Me.high2_panel = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.high2_val_text = New System.Windows.Forms.TextBox
        Me.high2_year_label = New System.Windows.Forms.Label
        Me.ele1_panel = New System.Windows.Forms.Panel
        Me.ele1_year_label = New System.Windows.Forms.Label
        Me.kind_ele_panel = New System.Windows.Forms.Panel
        Me.kind1_panel = New System.Windows.Forms.Panel
        Me.kind_u = New System.Windows.Forms.Label
        Me.kind1_val_text = New System.Windows.Forms.TextBox
        Me.kind1_year_label = New System.Windows.Forms.Label
        Me.kind2_panel = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.kind2_val_text = New System.Windows.Forms.TextBox
        Me.kind2_year_label = New System.Windows.Forms.Label
        Me.kind3_panel = New System.Windows.Forms.Panel
        Me.kind3_val_text = New System.Windows.Forms.TextBox
        Me.kind3_year_label = New System.Windows.Forms.Label
        Me.SchoolmstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Increase_budget_pay_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter
        Me.Eme_child_eduyear_tblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.child_edu_help_panel = New System.Windows.Forms.Panel
        Me.child_edu_help_label = New System.Windows.Forms.Label
        CType(Me.EmechiedutblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uni3_panel.SuspendLayout()
        Me.preuni6_panel.SuspendLayout()
        Me.mid_all_panel.SuspendLayout()
        Me.kind_all_panel.SuspendLayout()
        Me.preuni3_panel.SuspendLayout()
        Me.high3_panel.SuspendLayout()
        Me.ele_all_panel.SuspendLayout()
        Me.ele2_panel.SuspendLayout()
        Me.uni_all_panel.SuspendLayout()
        Me.ele5_panel.SuspendLayout()
        Me.preuni_all_panel.SuspendLayout()
        Me.uni6_panel.SuspendLayout()
        Me.high_all_panel.SuspendLayout()
        Me.mid3_panel.SuspendLayout()
        CType(Me.Schoolmst1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Schoolmst2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudymstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Schoolmst3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Increase_budget_pay_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fam_pat_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fam_stru_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollengemstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreamstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ele3_panel.SuspendLayout()
        Me.ele6_panel.SuspendLayout()
        Me.kind6_panel.SuspendLayout()
        Me.kind5_panel.SuspendLayout()
        Me.kind4_panel.SuspendLayout()
        Me.income_all_panel.SuspendLayout()
        Me.preuni_data_panel.SuspendLayout()
        Me.uni_data_panel.SuspendLayout()
        Me.high_data_panel.SuspendLayout()
        Me.uni1_panel.SuspendLayout()
        Me.uni4_panel.SuspendLayout()
        Me.mid_data_panel.SuspendLayout()
        Me.mid2_panel.SuspendLayout()
        Me.child_edu_panel.SuspendLayout()
        Me.preuni4_panel.SuspendLayout()
        Me.preuni1_panel.SuspendLayout()
        Me.ele_data_panel.SuspendLayout()
        Me.high1_panel.SuspendLayout()
        Me.uni5_panel.SuspendLayout()
        Me.mid1_panel.SuspendLayout()
        Me.uni2_panel.SuspendLayout()
        Me.preuni5_panel.SuspendLayout()
        Me.kind_data_panel.SuspendLayout()
        Me.preuni2_panel.SuspendLayout()
        Me.ele4_panel.SuspendLayout()
        Me.high2_panel.SuspendLayout()
        Me.ele1_panel.SuspendLayout()
        Me.kind1_panel.SuspendLayout()
        Me.kind2_panel.SuspendLayout()
        Me.kind3_panel.SuspendLayout()
        CType(Me.SchoolmstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eme_child_eduyear_tblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.child_edu_help_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(151, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 12)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "万円"
        '
        'preuni6_val_text
        '
        Me.preuni6_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "preuni6_val", True))
        Me.preuni6_val_text.Location = New System.Drawing.Point(88, 3)
        Me.preuni6_val_text.Name = "preuni6_val_text"
        Me.preuni6_val_text.Size = New System.Drawing.Size(59, 19)
        Me.preuni6_val_text.TabIndex = 21
        '
        'EmechiedutblBindingSource
        '
        Me.EmechiedutblBindingSource.DataMember = "eme_chi_edu_tbl"
        Me.EmechiedutblBindingSource.DataSource = Me.MoneyDataSet
        '
        'MoneyDataSet
        '
        Me.MoneyDataSet.DataSetName = "moneyDataSet"
        Me.MoneyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'uni3_panel
        '
        Me.uni3_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uni3_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni3_panel.Controls.Add(Me.Label26)
        Me.uni3_panel.Controls.Add(Me.uni3_val_text)
        Me.uni3_panel.Controls.Add(Me.uni3_year_label)
        Me.uni3_panel.Location = New System.Drawing.Point(286, 423)
        Me.uni3_panel.Name = "uni3_panel"
        Me.uni3_panel.Size = New System.Drawing.Size(185, 28)
        Me.uni3_panel.TabIndex = 63
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(151, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 12)
        Me.Label26.TabIndex = 91
        Me.Label26.Text = "万円"
        '
        'uni3_val_text
        '
        Me.uni3_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "uni3_val", True))
        Me.uni3_val_text.Location = New System.Drawing.Point(88, 3)
        Me.uni3_val_text.Name = "uni3_val_text"
        Me.uni3_val_text.Size = New System.Drawing.Size(59, 19)
        Me.uni3_val_text.TabIndex = 21
        '
        'uni3_year_label
        '
        Me.uni3_year_label.BackColor = System.Drawing.Color.Coral
        Me.uni3_year_label.ForeColor = System.Drawing.Color.Black
        Me.uni3_year_label.Location = New System.Drawing.Point(3, 0)
        Me.uni3_year_label.Name = "uni3_year_label"
        Me.uni3_year_label.Size = New System.Drawing.Size(71, 24)
        Me.uni3_year_label.TabIndex = 20
        Me.uni3_year_label.Text = "３年"
        Me.uni3_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'preuni6_panel
        '
        Me.preuni6_panel.BackColor = System.Drawing.Color.LightBlue
        Me.preuni6_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni6_panel.Controls.Add(Me.Label20)
        Me.preuni6_panel.Controls.Add(Me.preuni6_val_text)
        Me.preuni6_panel.Controls.Add(Me.preuni6_year_label)
        Me.preuni6_panel.Location = New System.Drawing.Point(288, 298)
        Me.preuni6_panel.Name = "preuni6_panel"
        Me.preuni6_panel.Size = New System.Drawing.Size(185, 28)
        Me.preuni6_panel.TabIndex = 56
        '
        'preuni6_year_label
        '
        Me.preuni6_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.preuni6_year_label.ForeColor = System.Drawing.Color.Black
        Me.preuni6_year_label.Location = New System.Drawing.Point(3, 0)
        Me.preuni6_year_label.Name = "preuni6_year_label"
        Me.preuni6_year_label.Size = New System.Drawing.Size(71, 24)
        Me.preuni6_year_label.TabIndex = 20
        Me.preuni6_year_label.Text = "６年"
        Me.preuni6_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mid_all_label
        '
        Me.mid_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mid_all_label.ForeColor = System.Drawing.Color.White
        Me.mid_all_label.Location = New System.Drawing.Point(16, 10)
        Me.mid_all_label.Name = "mid_all_label"
        Me.mid_all_label.Size = New System.Drawing.Size(49, 39)
        Me.mid_all_label.TabIndex = 6
        Me.mid_all_label.Text = "合計金額　（万円）"
        '
        'mid_all_panel
        '
        Me.mid_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.mid_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mid_all_panel.Controls.Add(Me.mid_all_label)
        Me.mid_all_panel.Controls.Add(Me.mid_all_val)
        Me.mid_all_panel.Location = New System.Drawing.Point(189, 423)
        Me.mid_all_panel.Name = "mid_all_panel"
        Me.mid_all_panel.Size = New System.Drawing.Size(96, 113)
        Me.mid_all_panel.TabIndex = 45
        '
        'mid_all_val
        '
        Me.mid_all_val.BackColor = System.Drawing.Color.Silver
        Me.mid_all_val.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "mid_school_val", True))
        Me.mid_all_val.ForeColor = System.Drawing.Color.Black
        Me.mid_all_val.Location = New System.Drawing.Point(0, 69)
        Me.mid_all_val.Name = "mid_all_val"
        Me.mid_all_val.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.mid_all_val.Size = New System.Drawing.Size(80, 40)
        Me.mid_all_val.TabIndex = 56
        Me.mid_all_val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'kind_all_panel
        '
        Me.kind_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.kind_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind_all_panel.Controls.Add(Me.kind_all_label)
        Me.kind_all_panel.Controls.Add(Me.kind_all_val)
        Me.kind_all_panel.Location = New System.Drawing.Point(189, 3)
        Me.kind_all_panel.Name = "kind_all_panel"
        Me.kind_all_panel.Size = New System.Drawing.Size(96, 202)
        Me.kind_all_panel.TabIndex = 45
        '
        'kind_all_label
        '
        Me.kind_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kind_all_label.ForeColor = System.Drawing.Color.White
        Me.kind_all_label.Location = New System.Drawing.Point(16, 10)
        Me.kind_all_label.Name = "kind_all_label"
        Me.kind_all_label.Size = New System.Drawing.Size(49, 39)
        Me.kind_all_label.TabIndex = 6
        Me.kind_all_label.Text = "合計金額　（万円）"
        '
        'kind_all_val
        '
        Me.kind_all_val.BackColor = System.Drawing.Color.Silver
        Me.kind_all_val.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "kind_school_val", True))
        Me.kind_all_val.ForeColor = System.Drawing.Color.Black
        Me.kind_all_val.Location = New System.Drawing.Point(0, 142)
        Me.kind_all_val.Name = "kind_all_val"
        Me.kind_all_val.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.kind_all_val.Size = New System.Drawing.Size(80, 58)
        Me.kind_all_val.TabIndex = 56
        Me.kind_all_val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(153, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 12)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "万円"
        '
        'high3_val_text
        '
        Me.high3_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "high3_val", True))
        Me.high3_val_text.Location = New System.Drawing.Point(88, 3)
        Me.high3_val_text.Name = "high3_val_text"
        Me.high3_val_text.Size = New System.Drawing.Size(59, 19)
        Me.high3_val_text.TabIndex = 21
        '
        'preuni3_panel
        '
        Me.preuni3_panel.BackColor = System.Drawing.Color.LightBlue
        Me.preuni3_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni3_panel.Controls.Add(Me.Label17)
        Me.preuni3_panel.Controls.Add(Me.preuni3_val_text)
        Me.preuni3_panel.Controls.Add(Me.preuni3_year_label)
        Me.preuni3_panel.Location = New System.Drawing.Point(288, 211)
        Me.preuni3_panel.Name = "preuni3_panel"
        Me.preuni3_panel.Size = New System.Drawing.Size(185, 28)
        Me.preuni3_panel.TabIndex = 53
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(151, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 12)
        Me.Label17.TabIndex = 83
        Me.Label17.Text = "万円"
        '
        'preuni3_val_text
        '
        Me.preuni3_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "preuni3_val", True))
        Me.preuni3_val_text.Location = New System.Drawing.Point(88, 3)
        Me.preuni3_val_text.Name = "preuni3_val_text"
        Me.preuni3_val_text.Size = New System.Drawing.Size(59, 19)
        Me.preuni3_val_text.TabIndex = 21
        '
        'preuni3_year_label
        '
        Me.preuni3_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.preuni3_year_label.ForeColor = System.Drawing.Color.Black
        Me.preuni3_year_label.Location = New System.Drawing.Point(3, 0)
        Me.preuni3_year_label.Name = "preuni3_year_label"
        Me.preuni3_year_label.Size = New System.Drawing.Size(71, 24)
        Me.preuni3_year_label.TabIndex = 20
        Me.preuni3_year_label.Text = "３年"
        Me.preuni3_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'high3_year_label
        '
        Me.high3_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.high3_year_label.ForeColor = System.Drawing.Color.Black
        Me.high3_year_label.Location = New System.Drawing.Point(3, 0)
        Me.high3_year_label.Name = "high3_year_label"
        Me.high3_year_label.Size = New System.Drawing.Size(71, 24)
        Me.high3_year_label.TabIndex = 20
        Me.high3_year_label.Text = "３年"
        Me.high3_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'high3_panel
        '
        Me.high3_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.high3_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.high3_panel.Controls.Add(Me.Label23)
        Me.high3_panel.Controls.Add(Me.high3_val_text)
        Me.high3_panel.Controls.Add(Me.high3_year_label)
        Me.high3_panel.Location = New System.Drawing.Point(288, 89)
        Me.high3_panel.Name = "high3_panel"
        Me.high3_panel.Size = New System.Drawing.Size(185, 28)
        Me.high3_panel.TabIndex = 44
        '
        'ele_all_panel
        '
        Me.ele_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ele_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele_all_panel.Controls.Add(Me.ele_all_label)
        Me.ele_all_panel.Controls.Add(Me.ele_all_val)
        Me.ele_all_panel.Location = New System.Drawing.Point(189, 214)
        Me.ele_all_panel.Name = "ele_all_panel"
        Me.ele_all_panel.Size = New System.Drawing.Size(96, 200)
        Me.ele_all_panel.TabIndex = 45
        '
        'ele_all_label
        '
        Me.ele_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ele_all_label.ForeColor = System.Drawing.Color.White
        Me.ele_all_label.Location = New System.Drawing.Point(16, 10)
        Me.ele_all_label.Name = "ele_all_label"
        Me.ele_all_label.Size = New System.Drawing.Size(49, 39)
        Me.ele_all_label.TabIndex = 6
        Me.ele_all_label.Text = "合計金額　（万円）"
        '
        'ele_all_val
        '
        Me.ele_all_val.BackColor = System.Drawing.Color.Silver
        Me.ele_all_val.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "ele_school_val", True))
        Me.ele_all_val.ForeColor = System.Drawing.Color.Black
        Me.ele_all_val.Location = New System.Drawing.Point(0, 156)
        Me.ele_all_val.Name = "ele_all_val"
        Me.ele_all_val.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.ele_all_val.Size = New System.Drawing.Size(80, 40)
        Me.ele_all_val.TabIndex = 56
        Me.ele_all_val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(151, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 12)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "万円"
        '
        'ele2_panel
        '
        Me.ele2_panel.BackColor = System.Drawing.Color.LightBlue
        Me.ele2_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele2_panel.Controls.Add(Me.Label7)
        Me.ele2_panel.Controls.Add(Me.ele2_val_text)
        Me.ele2_panel.Controls.Add(Me.ele2_year_label)
        Me.ele2_panel.Location = New System.Drawing.Point(3, 271)
        Me.ele2_panel.Name = "ele2_panel"
        Me.ele2_panel.Size = New System.Drawing.Size(185, 28)
        Me.ele2_panel.TabIndex = 21
        '
        'ele2_val_text
        '
        Me.ele2_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "ele2_val", True))
        Me.ele2_val_text.Location = New System.Drawing.Point(88, 3)
        Me.ele2_val_text.Name = "ele2_val_text"
        Me.ele2_val_text.Size = New System.Drawing.Size(59, 19)
        Me.ele2_val_text.TabIndex = 21
        '
        'ele2_year_label
        '
        Me.ele2_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.ele2_year_label.ForeColor = System.Drawing.Color.Black
        Me.ele2_year_label.Location = New System.Drawing.Point(3, 0)
        Me.ele2_year_label.Name = "ele2_year_label"
        Me.ele2_year_label.Size = New System.Drawing.Size(71, 24)
        Me.ele2_year_label.TabIndex = 20
        Me.ele2_year_label.Text = "２年"
        Me.ele2_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uni_all_val
        '
        Me.uni_all_val.BackColor = System.Drawing.Color.Silver
        Me.uni_all_val.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "univ_school_val", True))
        Me.uni_all_val.ForeColor = System.Drawing.Color.Black
        Me.uni_all_val.Location = New System.Drawing.Point(0, 160)
        Me.uni_all_val.Name = "uni_all_val"
        Me.uni_all_val.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.uni_all_val.Size = New System.Drawing.Size(80, 40)
        Me.uni_all_val.TabIndex = 56
        Me.uni_all_val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'uni6_year_label
        '
        Me.uni6_year_label.BackColor = System.Drawing.Color.Coral
        Me.uni6_year_label.ForeColor = System.Drawing.Color.Black
        Me.uni6_year_label.Location = New System.Drawing.Point(3, 0)
        Me.uni6_year_label.Name = "uni6_year_label"
        Me.uni6_year_label.Size = New System.Drawing.Size(71, 24)
        Me.uni6_year_label.TabIndex = 20
        Me.uni6_year_label.Text = "６年"
        Me.uni6_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(151, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 12)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "万円"
        '
        'uni_all_label
        '
        Me.uni_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uni_all_label.ForeColor = System.Drawing.Color.White
        Me.uni_all_label.Location = New System.Drawing.Point(16, 10)
        Me.uni_all_label.Name = "uni_all_label"
        Me.uni_all_label.Size = New System.Drawing.Size(49, 39)
        Me.uni_all_label.TabIndex = 6
        Me.uni_all_label.Text = "合計金額　（万円）"
        '
        'ele5_val_text
        '
        Me.ele5_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "ele5_val", True))
        Me.ele5_val_text.Location = New System.Drawing.Point(88, 3)
        Me.ele5_val_text.Name = "ele5_val_text"
        Me.ele5_val_text.Size = New System.Drawing.Size(59, 19)
        Me.ele5_val_text.TabIndex = 21
        '
        'uni_all_panel
        '
        Me.uni_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uni_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni_all_panel.Controls.Add(Me.uni_all_label)
        Me.uni_all_panel.Controls.Add(Me.uni_all_val)
        Me.uni_all_panel.Location = New System.Drawing.Point(474, 335)
        Me.uni_all_panel.Name = "uni_all_panel"
        Me.uni_all_panel.Size = New System.Drawing.Size(96, 202)
        Me.uni_all_panel.TabIndex = 45
        '
        'mid2_val_text
        '
        Me.mid2_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "mid2_val", True))
        Me.mid2_val_text.Location = New System.Drawing.Point(88, 3)
        Me.mid2_val_text.Name = "mid2_val_text"
        Me.mid2_val_text.Size = New System.Drawing.Size(59, 19)
        Me.mid2_val_text.TabIndex = 21
        '
        'mid2_year_label
        '
        Me.mid2_year_label.BackColor = System.Drawing.Color.Coral
        Me.mid2_year_label.ForeColor = System.Drawing.Color.Black
        Me.mid2_year_label.Location = New System.Drawing.Point(3, 0)
        Me.mid2_year_label.Name = "mid2_year_label"
        Me.mid2_year_label.Size = New System.Drawing.Size(71, 24)
        Me.mid2_year_label.TabIndex = 20
        Me.mid2_year_label.Text = "２年"
        Me.mid2_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ele1_val_text
        '
        Me.ele1_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "ele1_val", True))
        Me.ele1_val_text.Location = New System.Drawing.Point(88, 3)
        Me.ele1_val_text.Name = "ele1_val_text"
        Me.ele1_val_text.Size = New System.Drawing.Size(59, 19)
        Me.ele1_val_text.TabIndex = 21
        '
        'ele5_panel
        '
        Me.ele5_panel.BackColor = System.Drawing.Color.LightBlue
        Me.ele5_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele5_panel.Controls.Add(Me.Label10)
        Me.ele5_panel.Controls.Add(Me.ele5_val_text)
        Me.ele5_panel.Controls.Add(Me.ele5_year_label)
        Me.ele5_panel.Location = New System.Drawing.Point(3, 357)
        Me.ele5_panel.Name = "ele5_panel"
        Me.ele5_panel.Size = New System.Drawing.Size(185, 28)
        Me.ele5_panel.TabIndex = 24
        '
        'ele5_year_label
        '
        Me.ele5_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.ele5_year_label.ForeColor = System.Drawing.Color.Black
        Me.ele5_year_label.Location = New System.Drawing.Point(3, 0)
        Me.ele5_year_label.Name = "ele5_year_label"
        Me.ele5_year_label.Size = New System.Drawing.Size(71, 24)
        Me.ele5_year_label.TabIndex = 20
        Me.ele5_year_label.Text = "５年"
        Me.ele5_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(151, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 12)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "万円"
        '
        'preuni_all_panel
        '
        Me.preuni_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.preuni_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni_all_panel.Controls.Add(Me.preuni_all_label)
        Me.preuni_all_panel.Controls.Add(Me.preuni_all_val)
        Me.preuni_all_panel.Location = New System.Drawing.Point(474, 123)
        Me.preuni_all_panel.Name = "preuni_all_panel"
        Me.preuni_all_panel.Size = New System.Drawing.Size(96, 201)
        Me.preuni_all_panel.TabIndex = 45
        '
        'preuni_all_label
        '
        Me.preuni_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.preuni_all_label.ForeColor = System.Drawing.Color.White
        Me.preuni_all_label.Location = New System.Drawing.Point(16, 10)
        Me.preuni_all_label.Name = "preuni_all_label"
        Me.preuni_all_label.Size = New System.Drawing.Size(49, 39)
        Me.preuni_all_label.TabIndex = 6
        Me.preuni_all_label.Text = "合計金額　（万円）"
        '
        'preuni_all_val
        '
        Me.preuni_all_val.BackColor = System.Drawing.Color.Silver
        Me.preuni_all_val.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "preuni_school_val", True))
        Me.preuni_all_val.ForeColor = System.Drawing.Color.Black
        Me.preuni_all_val.Location = New System.Drawing.Point(0, 159)
        Me.preuni_all_val.Name = "preuni_all_val"
        Me.preuni_all_val.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.preuni_all_val.Size = New System.Drawing.Size(80, 40)
        Me.preuni_all_val.TabIndex = 56
        Me.preuni_all_val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'high_all_label
        '
        Me.high_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.high_all_label.ForeColor = System.Drawing.Color.White
        Me.high_all_label.Location = New System.Drawing.Point(16, 10)
        Me.high_all_label.Name = "high_all_label"
        Me.high_all_label.Size = New System.Drawing.Size(49, 39)
        Me.high_all_label.TabIndex = 6
        Me.high_all_label.Text = "合計金額　（万円）"
        '
        'uni6_val_text
        '
        Me.uni6_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "uni6_val", True))
        Me.uni6_val_text.Location = New System.Drawing.Point(88, 3)
        Me.uni6_val_text.Name = "uni6_val_text"
        Me.uni6_val_text.Size = New System.Drawing.Size(59, 19)
        Me.uni6_val_text.TabIndex = 21
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(151, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 12)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "万円"
        '
        'uni6_panel
        '
        Me.uni6_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uni6_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni6_panel.Controls.Add(Me.Label29)
        Me.uni6_panel.Controls.Add(Me.uni6_val_text)
        Me.uni6_panel.Controls.Add(Me.uni6_year_label)
        Me.uni6_panel.Location = New System.Drawing.Point(286, 509)
        Me.uni6_panel.Name = "uni6_panel"
        Me.uni6_panel.Size = New System.Drawing.Size(185, 28)
        Me.uni6_panel.TabIndex = 66
        '
        'high_all_val
        '
        Me.high_all_val.BackColor = System.Drawing.Color.Silver
        Me.high_all_val.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "high_school_val", True))
        Me.high_all_val.ForeColor = System.Drawing.Color.Black
        Me.high_all_val.Location = New System.Drawing.Point(0, 69)
        Me.high_all_val.Name = "high_all_val"
        Me.high_all_val.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.high_all_val.Size = New System.Drawing.Size(80, 40)
        Me.high_all_val.TabIndex = 56
        Me.high_all_val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'high_all_panel
        '
        Me.high_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.high_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.high_all_panel.Controls.Add(Me.high_all_label)
        Me.high_all_panel.Controls.Add(Me.high_all_val)
        Me.high_all_panel.Location = New System.Drawing.Point(474, 3)
        Me.high_all_panel.Name = "high_all_panel"
        Me.high_all_panel.Size = New System.Drawing.Size(96, 113)
        Me.high_all_panel.TabIndex = 45
        '
        'mid3_panel
        '
        Me.mid3_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mid3_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mid3_panel.Controls.Add(Me.Label13)
        Me.mid3_panel.Controls.Add(Me.mid3_val_text)
        Me.mid3_panel.Controls.Add(Me.mid3_year_label)
        Me.mid3_panel.Location = New System.Drawing.Point(3, 509)
        Me.mid3_panel.Name = "mid3_panel"
        Me.mid3_panel.Size = New System.Drawing.Size(185, 28)
        Me.mid3_panel.TabIndex = 33
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(151, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 12)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "万円"
        '
        'mid3_val_text
        '
        Me.mid3_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "mid3_val", True))
        Me.mid3_val_text.Location = New System.Drawing.Point(88, 3)
        Me.mid3_val_text.Name = "mid3_val_text"
        Me.mid3_val_text.Size = New System.Drawing.Size(59, 19)
        Me.mid3_val_text.TabIndex = 21
        '
        'mid3_year_label
        '
        Me.mid3_year_label.BackColor = System.Drawing.Color.Coral
        Me.mid3_year_label.ForeColor = System.Drawing.Color.Black
        Me.mid3_year_label.Location = New System.Drawing.Point(3, 0)
        Me.mid3_year_label.Name = "mid3_year_label"
        Me.mid3_year_label.Size = New System.Drawing.Size(71, 24)
        Me.mid3_year_label.TabIndex = 20
        Me.mid3_year_label.Text = "３年"
        Me.mid3_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.all_income_tblTableAdapter = Nothing
        Me.TableAdapterManager1.all_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.ano_imcome_tblTableAdapter = Nothing
        Me.TableAdapterManager1.ano_imcomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.ano_income_mstTableAdapter = Nothing
        Me.TableAdapterManager1.arrd_found_c1year_tblTableAdapter = Nothing
        Me.TableAdapterManager1.arrd_found_c2year_tblTableAdapter = Nothing
        Me.TableAdapterManager1.arrd_found_dyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.arrd_found_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.arrd_found_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.arrd_found_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.arrd_found_tblTableAdapter = Nothing
        Me.TableAdapterManager1.asset_mstTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.build_type_mst1TableAdapter = Nothing
        Me.TableAdapterManager1.build_type_mst2TableAdapter = Nothing
        Me.TableAdapterManager1.bus_bene_cyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.bus_bene_dyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.bus_bene_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.bus_bene_tblTableAdapter = Nothing
        Me.TableAdapterManager1.change1_mstTableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl_upvalTableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl4TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl5TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl6TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl7TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tbl8TableAdapter = Nothing
        Me.TableAdapterManager1.child_edu_tblTableAdapter = Nothing
        Me.TableAdapterManager1.child_eduyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.child_mar_tblTableAdapter = Nothing
        Me.TableAdapterManager1.child_maryear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.da_company_mstTableAdapter = Nothing
        Me.TableAdapterManager1.da_tax_mstTableAdapter = Nothing
        Me.TableAdapterManager1.da_type_mstTableAdapter = Nothing
        Me.TableAdapterManager1.damage_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager1.damage_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.damage_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.disurv_mstTableAdapter = Nothing
        Me.TableAdapterManager1.durable_goods_mstTableAdapter = Nothing
        Me.TableAdapterManager1.durable_goods_tblTableAdapter = Nothing
        Me.TableAdapterManager1.durable_goodsyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.earnings_rate_tblTableAdapter = Nothing
        Me.TableAdapterManager1.edu_mstTableAdapter = Nothing
        Me.TableAdapterManager1.eme_ano_income_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_ano_incomeyear_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_ano_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl_upvalTableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_4TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_5TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_6TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_7TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl1_8TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_4TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_5TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_6TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_7TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl2_8TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_4TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_5TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_6TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_7TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl3_8TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_4TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_5TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_6TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_7TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tbl4_8TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_edu_tblTableAdapter = Me.Eme_chi_edu_tblTableAdapter
        Me.TableAdapterManager1.eme_chi_mar_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_mar_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_mar_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_mar_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_child_eduyear_tblTableAdapter = Me.Eme_child_eduyear_tblTableAdapter
        Me.TableAdapterManager1.eme_child_maryear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_damage_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager1.eme_damage_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_damage_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_dura_goods_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_dura_goods_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_dura_goods_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_dura_goods_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_durable_goodsyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_fut_inc_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_hou_yc_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_house_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_house_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_house_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_house_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_houseyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_leisure_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_leisure_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_leisure_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_leisure_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_leisureyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_life_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager1.eme_life_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_life_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_loan_tblsTableAdapter = Nothing
        Me.TableAdapterManager1.eme_loan_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_loanyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_re_interd_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_re_interdyear_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_re_interdyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_second_life_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_second_life_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_second_life_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_second_life_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_second_lifeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_soc_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_soc_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_tax_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_taxyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_tmp_income_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_tmp_incomeyear_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_tmp_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.emergency_in_mstTableAdapter = Nothing
        Me.TableAdapterManager1.emergency_pat_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.emergency_pat_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.emergency_pat_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.emergency_pat_tblTableAdapter = Nothing
        Me.TableAdapterManager1.era_mstTableAdapter = Nothing
        Me.TableAdapterManager1.fam_pat_tbl_f1TableAdapter = Nothing
        Me.TableAdapterManager1.fam_pat_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.fam_pat_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.fam_pat_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.fam_pat_tbl4TableAdapter = Nothing
        Me.TableAdapterManager1.fam_pat_tbl5TableAdapter = Nothing
        Me.TableAdapterManager1.fam_pat_tblTableAdapter = Nothing
        Me.TableAdapterManager1.fam_stru_tbl_chiTableAdapter = Nothing
        Me.TableAdapterManager1.fam_stru_tblTableAdapter = Nothing
        Me.TableAdapterManager1.family_tblTableAdapter = Nothing
        Me.TableAdapterManager1.fin_asset_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.fin_asset_tblTableAdapter = Nothing
        Me.TableAdapterManager1.fin_assetyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.from_to_tblTableAdapter = Nothing
        Me.TableAdapterManager1.future_inc_tblTableAdapter = Nothing
        Me.TableAdapterManager1.future_pay_tblTableAdapter = Nothing
        Me.TableAdapterManager1.hc_type_mstTableAdapter = Nothing
        Me.TableAdapterManager1.hh_item_mstTableAdapter = Nothing
        Me.TableAdapterManager1.hou_yc_tblTableAdapter = Nothing
        Me.TableAdapterManager1.house_inv_mstTableAdapter = Nothing
        Me.TableAdapterManager1.house_rep_mstTableAdapter = Nothing
        Me.TableAdapterManager1.house_tblTableAdapter = Nothing
        Me.TableAdapterManager1.houseyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.if_sel_mstTableAdapter = Nothing
        Me.TableAdapterManager1.increase_budget_ain_tblTableAdapter = Nothing
        Me.TableAdapterManager1.increase_budget_dep_tblTableAdapter = Nothing
        Me.TableAdapterManager1.increase_budget_in_tblTableAdapter = Nothing
        Me.TableAdapterManager1.increase_budget_pay_tblTableAdapter = Nothing
        Me.TableAdapterManager1.leisure_mstTableAdapter = Nothing
        Me.TableAdapterManager1.leisure_tblTableAdapter = Nothing
        Me.TableAdapterManager1.leisureyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.li_company_mstTableAdapter = Nothing
        Me.TableAdapterManager1.li_tax_mstTableAdapter = Nothing
        Me.TableAdapterManager1.li_type_mstTableAdapter = Nothing
        Me.TableAdapterManager1.life_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager1.life_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.life_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.loan_mstTableAdapter = Nothing
        Me.TableAdapterManager1.loan_tblsTableAdapter = Nothing
        Me.TableAdapterManager1.loan_tblTableAdapter = Nothing
        Me.TableAdapterManager1.loanyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.move_num_mstTableAdapter = Nothing
        Me.TableAdapterManager1.oth_income_tblTableAdapter = Nothing
        Me.TableAdapterManager1.oth_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.payment_tblTableAdapter = Nothing
        Me.TableAdapterManager1.paymentyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.pension_cal_tblTableAdapter = Nothing
        Me.TableAdapterManager1.re_interd_mstTableAdapter = Nothing
        Me.TableAdapterManager1.re_interd_tblTableAdapter = Nothing
        Me.TableAdapterManager1.re_interdyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.real_estate_tblTableAdapter = Nothing
        Me.TableAdapterManager1.relation_mstTableAdapter = Nothing
        Me.TableAdapterManager1.repayment_mst1TableAdapter = Nothing
        Me.TableAdapterManager1.repayment_mstTableAdapter = Nothing
        Me.TableAdapterManager1.second_life_tblTableAdapter = Nothing
        Me.TableAdapterManager1.second_lifyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.setting_mstTableAdapter = Nothing
        Me.TableAdapterManager1.sex_mstTableAdapter = Nothing
        Me.TableAdapterManager1.soc_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.soc_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.surpen_fai_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.surpen_fai_tblTableAdapter = Nothing
        Me.TableAdapterManager1.surpen_faiyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.tax_tblTableAdapter = Nothing
        Me.TableAdapterManager1.taxyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.tmp_imcome_tblTableAdapter = Nothing
        Me.TableAdapterManager1.tmp_imcomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.tmp_income_mstTableAdapter = Nothing
        Me.TableAdapterManager1.transfer_fund_tblTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.user_hist_tblTableAdapter = Nothing
        Me.TableAdapterManager1.user_tblTableAdapter = Nothing
        Me.TableAdapterManager1.user_type_mstTableAdapter = Nothing
        Me.TableAdapterManager1.yesno_mst1TableAdapter = Nothing
        Me.TableAdapterManager1.yesno_mstTableAdapter = Nothing
        '
        'Eme_chi_edu_tblTableAdapter
        '
        Me.Eme_chi_edu_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_child_eduyear_tblTableAdapter
        '
        Me.Eme_child_eduyear_tblTableAdapter.ClearBeforeFill = True
        '
        'School_mstTableAdapter
        '
        Me.School_mstTableAdapter.ClearBeforeFill = True
        '
        'School_mst1TableAdapter
        '
        Me.School_mst1TableAdapter.ClearBeforeFill = True
        '
        'Schoolmst1BindingSource
        '
        Me.Schoolmst1BindingSource.DataMember = "school_mst1"
        Me.Schoolmst1BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Schoolmst2BindingSource
        '
        Me.Schoolmst2BindingSource.DataMember = "school_mst2"
        Me.Schoolmst2BindingSource.DataSource = Me.DataSet1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(151, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 12)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "万円"
        '
        'kind4_val_text
        '
        Me.kind4_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "kind4_val", True))
        Me.kind4_val_text.Location = New System.Drawing.Point(88, 2)
        Me.kind4_val_text.Name = "kind4_val_text"
        Me.kind4_val_text.Size = New System.Drawing.Size(58, 19)
        Me.kind4_val_text.TabIndex = 21
        '
        'StudymstBindingSource
        '
        Me.StudymstBindingSource.DataMember = "study_mst"
        Me.StudymstBindingSource.DataSource = Me.DataSet1
        '
        'Schoolmst3BindingSource
        '
        Me.Schoolmst3BindingSource.DataMember = "school_mst3"
        Me.Schoolmst3BindingSource.DataSource = Me.DataSet1
        '
        'School_mst2TableAdapter
        '
        Me.School_mst2TableAdapter.ClearBeforeFill = True
        '
        'School_mst3TableAdapter
        '
        Me.School_mst3TableAdapter.ClearBeforeFill = True
        '
        'Fam_pat_tblTableAdapter
        '
        Me.Fam_pat_tblTableAdapter.ClearBeforeFill = True
        '
        'Increase_budget_pay_tblBindingSource
        '
        Me.Increase_budget_pay_tblBindingSource.DataMember = "increase_budget_pay_tbl"
        Me.Increase_budget_pay_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fam_pat_tblBindingSource
        '
        Me.Fam_pat_tblBindingSource.DataMember = "fam_pat_tbl"
        Me.Fam_pat_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fam_stru_tblTableAdapter
        '
        Me.Fam_stru_tblTableAdapter.ClearBeforeFill = True
        '
        'Study_mstTableAdapter
        '
        Me.Study_mstTableAdapter.ClearBeforeFill = True
        '
        'Collenge_mstTableAdapter
        '
        Me.Collenge_mstTableAdapter.ClearBeforeFill = True
        '
        'Area_mstTableAdapter
        '
        Me.Area_mstTableAdapter.ClearBeforeFill = True
        '
        'Fam_stru_tblBindingSource
        '
        Me.Fam_stru_tblBindingSource.DataMember = "fam_stru_tbl"
        Me.Fam_stru_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'CollengemstBindingSource
        '
        Me.CollengemstBindingSource.DataMember = "collenge_mst"
        Me.CollengemstBindingSource.DataSource = Me.DataSet1
        '
        'AreamstBindingSource
        '
        Me.AreamstBindingSource.DataMember = "area_mst"
        Me.AreamstBindingSource.DataSource = Me.DataSet1
        '
        'ele3_panel
        '
        Me.ele3_panel.BackColor = System.Drawing.Color.LightBlue
        Me.ele3_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele3_panel.Controls.Add(Me.Label8)
        Me.ele3_panel.Controls.Add(Me.ele3_val_text)
        Me.ele3_panel.Controls.Add(Me.ele3_year_label)
        Me.ele3_panel.Location = New System.Drawing.Point(3, 300)
        Me.ele3_panel.Name = "ele3_panel"
        Me.ele3_panel.Size = New System.Drawing.Size(185, 28)
        Me.ele3_panel.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(151, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 12)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "万円"
        '
        'ele3_val_text
        '
        Me.ele3_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "ele3_val", True))
        Me.ele3_val_text.Location = New System.Drawing.Point(88, 3)
        Me.ele3_val_text.Name = "ele3_val_text"
        Me.ele3_val_text.Size = New System.Drawing.Size(59, 19)
        Me.ele3_val_text.TabIndex = 21
        '
        'ele3_year_label
        '
        Me.ele3_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.ele3_year_label.ForeColor = System.Drawing.Color.Black
        Me.ele3_year_label.Location = New System.Drawing.Point(3, 0)
        Me.ele3_year_label.Name = "ele3_year_label"
        Me.ele3_year_label.Size = New System.Drawing.Size(71, 24)
        Me.ele3_year_label.TabIndex = 20
        Me.ele3_year_label.Text = "３年"
        Me.ele3_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kind4_year_label
        '
        Me.kind4_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.kind4_year_label.ForeColor = System.Drawing.Color.Black
        Me.kind4_year_label.Location = New System.Drawing.Point(3, 0)
        Me.kind4_year_label.Name = "kind4_year_label"
        Me.kind4_year_label.Size = New System.Drawing.Size(71, 24)
        Me.kind4_year_label.TabIndex = 20
        Me.kind4_year_label.Text = "４歳"
        Me.kind4_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(151, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 12)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "万円"
        '
        'ele6_panel
        '
        Me.ele6_panel.BackColor = System.Drawing.Color.LightBlue
        Me.ele6_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele6_panel.Controls.Add(Me.Label11)
        Me.ele6_panel.Controls.Add(Me.ele6_val_text)
        Me.ele6_panel.Controls.Add(Me.ele6_year_label)
        Me.ele6_panel.Location = New System.Drawing.Point(3, 386)
        Me.ele6_panel.Name = "ele6_panel"
        Me.ele6_panel.Size = New System.Drawing.Size(185, 28)
        Me.ele6_panel.TabIndex = 26
        '
        'ele6_val_text
        '
        Me.ele6_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "ele6_val", True))
        Me.ele6_val_text.Location = New System.Drawing.Point(88, 3)
        Me.ele6_val_text.Name = "ele6_val_text"
        Me.ele6_val_text.Size = New System.Drawing.Size(59, 19)
        Me.ele6_val_text.TabIndex = 21
        '
        'ele6_year_label
        '
        Me.ele6_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.ele6_year_label.ForeColor = System.Drawing.Color.Black
        Me.ele6_year_label.Location = New System.Drawing.Point(3, 0)
        Me.ele6_year_label.Name = "ele6_year_label"
        Me.ele6_year_label.Size = New System.Drawing.Size(71, 24)
        Me.ele6_year_label.TabIndex = 20
        Me.ele6_year_label.Text = "６年"
        Me.ele6_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(151, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 12)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "万円"
        '
        'kind5_val_text
        '
        Me.kind5_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "kind5_val", True))
        Me.kind5_val_text.Location = New System.Drawing.Point(88, 2)
        Me.kind5_val_text.Name = "kind5_val_text"
        Me.kind5_val_text.Size = New System.Drawing.Size(58, 19)
        Me.kind5_val_text.TabIndex = 21
        '
        'kind6_panel
        '
        Me.kind6_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kind6_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind6_panel.Controls.Add(Me.Label5)
        Me.kind6_panel.Controls.Add(Me.kind6_val_text)
        Me.kind6_panel.Controls.Add(Me.kind6_year_label)
        Me.kind6_panel.Location = New System.Drawing.Point(3, 177)
        Me.kind6_panel.Name = "kind6_panel"
        Me.kind6_panel.Size = New System.Drawing.Size(185, 28)
        Me.kind6_panel.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(151, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 12)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "万円"
        '
        'kind6_val_text
        '
        Me.kind6_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "kind6_val", True))
        Me.kind6_val_text.Location = New System.Drawing.Point(88, 2)
        Me.kind6_val_text.Name = "kind6_val_text"
        Me.kind6_val_text.Size = New System.Drawing.Size(58, 19)
        Me.kind6_val_text.TabIndex = 21
        '
        'kind6_year_label
        '
        Me.kind6_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.kind6_year_label.ForeColor = System.Drawing.Color.Black
        Me.kind6_year_label.Location = New System.Drawing.Point(3, 0)
        Me.kind6_year_label.Name = "kind6_year_label"
        Me.kind6_year_label.Size = New System.Drawing.Size(71, 24)
        Me.kind6_year_label.TabIndex = 20
        Me.kind6_year_label.Text = "６歳"
        Me.kind6_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kind5_year_label
        '
        Me.kind5_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.kind5_year_label.ForeColor = System.Drawing.Color.Black
        Me.kind5_year_label.Location = New System.Drawing.Point(3, 0)
        Me.kind5_year_label.Name = "kind5_year_label"
        Me.kind5_year_label.Size = New System.Drawing.Size(71, 24)
        Me.kind5_year_label.TabIndex = 20
        Me.kind5_year_label.Text = "５歳"
        Me.kind5_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kind5_panel
        '
        Me.kind5_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kind5_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind5_panel.Controls.Add(Me.Label4)
        Me.kind5_panel.Controls.Add(Me.kind5_val_text)
        Me.kind5_panel.Controls.Add(Me.kind5_year_label)
        Me.kind5_panel.Location = New System.Drawing.Point(3, 147)
        Me.kind5_panel.Name = "kind5_panel"
        Me.kind5_panel.Size = New System.Drawing.Size(185, 28)
        Me.kind5_panel.TabIndex = 14
        '
        'kind4_panel
        '
        Me.kind4_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kind4_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind4_panel.Controls.Add(Me.Label3)
        Me.kind4_panel.Controls.Add(Me.kind4_val_text)
        Me.kind4_panel.Controls.Add(Me.kind4_year_label)
        Me.kind4_panel.Location = New System.Drawing.Point(3, 118)
        Me.kind4_panel.Name = "kind4_panel"
        Me.kind4_panel.Size = New System.Drawing.Size(185, 28)
        Me.kind4_panel.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(151, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 12)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "万円"
        '
        'income_all_panel
        '
        Me.income_all_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.income_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.income_all_panel.Controls.Add(Me.chi_edu_all_upval_label)
        Me.income_all_panel.Controls.Add(Me.chi_edu_all_val_label)
        Me.income_all_panel.Controls.Add(Me.chi_edu_all_upval_text)
        Me.income_all_panel.Controls.Add(Me.chi_edu_all_val_text)
        Me.income_all_panel.Controls.Add(Me.edu_type)
        Me.income_all_panel.Controls.Add(Me.status_type)
        Me.income_all_panel.Controls.Add(Me.fami_pat_no_text)
        Me.income_all_panel.Controls.Add(Me.family_no_text)
        Me.income_all_panel.Controls.Add(Me.window_close_btn)
        Me.income_all_panel.Location = New System.Drawing.Point(3, 589)
        Me.income_all_panel.Name = "income_all_panel"
        Me.income_all_panel.Size = New System.Drawing.Size(567, 37)
        Me.income_all_panel.TabIndex = 74
        '
        'chi_edu_all_upval_label
        '
        Me.chi_edu_all_upval_label.AutoSize = True
        Me.chi_edu_all_upval_label.Location = New System.Drawing.Point(285, 10)
        Me.chi_edu_all_upval_label.Name = "chi_edu_all_upval_label"
        Me.chi_edu_all_upval_label.Size = New System.Drawing.Size(108, 12)
        Me.chi_edu_all_upval_label.TabIndex = 81
        Me.chi_edu_all_upval_label.Text = "上昇率を含む（万円）"
        '
        'chi_edu_all_val_label
        '
        Me.chi_edu_all_val_label.AutoSize = True
        Me.chi_edu_all_val_label.Location = New System.Drawing.Point(111, 10)
        Me.chi_edu_all_val_label.Name = "chi_edu_all_val_label"
        Me.chi_edu_all_val_label.Size = New System.Drawing.Size(89, 12)
        Me.chi_edu_all_val_label.TabIndex = 80
        Me.chi_edu_all_val_label.Text = "合計金額（万円）"
        '
        'chi_edu_all_upval_text
        '
        Me.chi_edu_all_upval_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "upall_val", True))
        Me.chi_edu_all_upval_text.Location = New System.Drawing.Point(395, 7)
        Me.chi_edu_all_upval_text.Name = "chi_edu_all_upval_text"
        Me.chi_edu_all_upval_text.Size = New System.Drawing.Size(73, 19)
        Me.chi_edu_all_upval_text.TabIndex = 79
        '
        'chi_edu_all_val_text
        '
        Me.chi_edu_all_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "all_val", True))
        Me.chi_edu_all_val_text.Location = New System.Drawing.Point(209, 7)
        Me.chi_edu_all_val_text.Name = "chi_edu_all_val_text"
        Me.chi_edu_all_val_text.Size = New System.Drawing.Size(71, 19)
        Me.chi_edu_all_val_text.TabIndex = 78
        '
        'edu_type
        '
        Me.edu_type.Location = New System.Drawing.Point(8, 7)
        Me.edu_type.Name = "edu_type"
        Me.edu_type.Size = New System.Drawing.Size(75, 19)
        Me.edu_type.TabIndex = 77
        Me.edu_type.Visible = False
        '
        'status_type
        '
        Me.status_type.Location = New System.Drawing.Point(8, 7)
        Me.status_type.Name = "status_type"
        Me.status_type.Size = New System.Drawing.Size(75, 19)
        Me.status_type.TabIndex = 76
        Me.status_type.Visible = False
        '
        'fami_pat_no_text
        '
        Me.fami_pat_no_text.Location = New System.Drawing.Point(8, 7)
        Me.fami_pat_no_text.Name = "fami_pat_no_text"
        Me.fami_pat_no_text.Size = New System.Drawing.Size(69, 19)
        Me.fami_pat_no_text.TabIndex = 75
        Me.fami_pat_no_text.Visible = False
        '
        'family_no_text
        '
        Me.family_no_text.Location = New System.Drawing.Point(8, 7)
        Me.family_no_text.Name = "family_no_text"
        Me.family_no_text.Size = New System.Drawing.Size(66, 19)
        Me.family_no_text.TabIndex = 74
        Me.family_no_text.Visible = False
        '
        'window_close_btn
        '
        Me.window_close_btn.BackColor = System.Drawing.Color.Silver
        Me.window_close_btn.ForeColor = System.Drawing.Color.Black
        Me.window_close_btn.Location = New System.Drawing.Point(473, 5)
        Me.window_close_btn.Name = "window_close_btn"
        Me.window_close_btn.Size = New System.Drawing.Size(75, 23)
        Me.window_close_btn.TabIndex = 47
        Me.window_close_btn.Text = "閉じる"
        Me.window_close_btn.UseVisualStyleBackColor = False
        '
        'preuni_name
        '
        Me.preuni_name.BackColor = System.Drawing.Color.CadetBlue
        Me.preuni_name.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.preuni_name.ForeColor = System.Drawing.Color.Black
        Me.preuni_name.Location = New System.Drawing.Point(3, 4)
        Me.preuni_name.Name = "preuni_name"
        Me.preuni_name.Size = New System.Drawing.Size(71, 20)
        Me.preuni_name.TabIndex = 19
        Me.preuni_name.Text = "大学準備"
        Me.preuni_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'preuni_data_panel
        '
        Me.preuni_data_panel.BackColor = System.Drawing.Color.LightBlue
        Me.preuni_data_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni_data_panel.Controls.Add(Me.preuni_name)
        Me.preuni_data_panel.Location = New System.Drawing.Point(288, 125)
        Me.preuni_data_panel.Name = "preuni_data_panel"
        Me.preuni_data_panel.Size = New System.Drawing.Size(185, 28)
        Me.preuni_data_panel.TabIndex = 41
        '
        'uni_name
        '
        Me.uni_name.BackColor = System.Drawing.Color.Coral
        Me.uni_name.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.uni_name.ForeColor = System.Drawing.Color.Black
        Me.uni_name.Location = New System.Drawing.Point(3, 4)
        Me.uni_name.Name = "uni_name"
        Me.uni_name.Size = New System.Drawing.Size(71, 20)
        Me.uni_name.TabIndex = 19
        Me.uni_name.Text = "大学"
        Me.uni_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uni_data_panel
        '
        Me.uni_data_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uni_data_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni_data_panel.Controls.Add(Me.uni_name)
        Me.uni_data_panel.Location = New System.Drawing.Point(286, 335)
        Me.uni_data_panel.Name = "uni_data_panel"
        Me.uni_data_panel.Size = New System.Drawing.Size(187, 28)
        Me.uni_data_panel.TabIndex = 41
        '
        'uni_preuni_panel
        '
        Me.uni_preuni_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.uni_preuni_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni_preuni_panel.Location = New System.Drawing.Point(288, 327)
        Me.uni_preuni_panel.Name = "uni_preuni_panel"
        Me.uni_preuni_panel.Size = New System.Drawing.Size(282, 6)
        Me.uni_preuni_panel.TabIndex = 68
        '
        'high_data_panel
        '
        Me.high_data_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.high_data_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.high_data_panel.Controls.Add(Me.high_name)
        Me.high_data_panel.Location = New System.Drawing.Point(288, 3)
        Me.high_data_panel.Name = "high_data_panel"
        Me.high_data_panel.Size = New System.Drawing.Size(185, 28)
        Me.high_data_panel.TabIndex = 41
        '
        'high_name
        '
        Me.high_name.BackColor = System.Drawing.Color.IndianRed
        Me.high_name.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.high_name.ForeColor = System.Drawing.Color.Black
        Me.high_name.Location = New System.Drawing.Point(3, 4)
        Me.high_name.Name = "high_name"
        Me.high_name.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.high_name.Size = New System.Drawing.Size(71, 20)
        Me.high_name.TabIndex = 19
        Me.high_name.Text = "高校"
        '
        'uni1_panel
        '
        Me.uni1_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uni1_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni1_panel.Controls.Add(Me.Label24)
        Me.uni1_panel.Controls.Add(Me.uni1_val_text)
        Me.uni1_panel.Controls.Add(Me.uni1_year_label)
        Me.uni1_panel.Location = New System.Drawing.Point(286, 364)
        Me.uni1_panel.Name = "uni1_panel"
        Me.uni1_panel.Size = New System.Drawing.Size(185, 28)
        Me.uni1_panel.TabIndex = 61
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(151, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 12)
        Me.Label24.TabIndex = 86
        Me.Label24.Text = "万円"
        '
        'uni1_val_text
        '
        Me.uni1_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "uni1_val", True))
        Me.uni1_val_text.Location = New System.Drawing.Point(88, 3)
        Me.uni1_val_text.Name = "uni1_val_text"
        Me.uni1_val_text.Size = New System.Drawing.Size(59, 19)
        Me.uni1_val_text.TabIndex = 21
        '
        'uni1_year_label
        '
        Me.uni1_year_label.BackColor = System.Drawing.Color.Coral
        Me.uni1_year_label.ForeColor = System.Drawing.Color.Black
        Me.uni1_year_label.Location = New System.Drawing.Point(3, 0)
        Me.uni1_year_label.Name = "uni1_year_label"
        Me.uni1_year_label.Size = New System.Drawing.Size(71, 24)
        Me.uni1_year_label.TabIndex = 20
        Me.uni1_year_label.Text = "１年"
        Me.uni1_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(151, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 12)
        Me.Label27.TabIndex = 89
        Me.Label27.Text = "万円"
        '
        'uni4_panel
        '
        Me.uni4_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uni4_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni4_panel.Controls.Add(Me.Label27)
        Me.uni4_panel.Controls.Add(Me.uni4_val_text)
        Me.uni4_panel.Controls.Add(Me.uni4_year_label)
        Me.uni4_panel.Location = New System.Drawing.Point(286, 452)
        Me.uni4_panel.Name = "uni4_panel"
        Me.uni4_panel.Size = New System.Drawing.Size(185, 28)
        Me.uni4_panel.TabIndex = 64
        '
        'uni4_val_text
        '
        Me.uni4_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "uni4_val", True))
        Me.uni4_val_text.Location = New System.Drawing.Point(88, 3)
        Me.uni4_val_text.Name = "uni4_val_text"
        Me.uni4_val_text.Size = New System.Drawing.Size(59, 19)
        Me.uni4_val_text.TabIndex = 21
        '
        'uni4_year_label
        '
        Me.uni4_year_label.BackColor = System.Drawing.Color.Coral
        Me.uni4_year_label.ForeColor = System.Drawing.Color.Black
        Me.uni4_year_label.Location = New System.Drawing.Point(3, 0)
        Me.uni4_year_label.Name = "uni4_year_label"
        Me.uni4_year_label.Size = New System.Drawing.Size(71, 24)
        Me.uni4_year_label.TabIndex = 20
        Me.uni4_year_label.Text = "４年"
        Me.uni4_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mid_name
        '
        Me.mid_name.BackColor = System.Drawing.Color.Coral
        Me.mid_name.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.mid_name.ForeColor = System.Drawing.Color.Black
        Me.mid_name.Location = New System.Drawing.Point(3, 4)
        Me.mid_name.Name = "mid_name"
        Me.mid_name.Size = New System.Drawing.Size(71, 20)
        Me.mid_name.TabIndex = 19
        Me.mid_name.Text = "中学校"
        Me.mid_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'high_preuni_panel
        '
        Me.high_preuni_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.high_preuni_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.high_preuni_panel.Location = New System.Drawing.Point(288, 118)
        Me.high_preuni_panel.Name = "high_preuni_panel"
        Me.high_preuni_panel.Size = New System.Drawing.Size(282, 6)
        Me.high_preuni_panel.TabIndex = 68
        '
        'mid_data_panel
        '
        Me.mid_data_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mid_data_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mid_data_panel.Controls.Add(Me.mid_name)
        Me.mid_data_panel.Location = New System.Drawing.Point(3, 423)
        Me.mid_data_panel.Name = "mid_data_panel"
        Me.mid_data_panel.Size = New System.Drawing.Size(185, 28)
        Me.mid_data_panel.TabIndex = 41
        '
        'mid2_panel
        '
        Me.mid2_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mid2_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mid2_panel.Controls.Add(Me.Label12)
        Me.mid2_panel.Controls.Add(Me.mid2_val_text)
        Me.mid2_panel.Controls.Add(Me.mid2_year_label)
        Me.mid2_panel.Location = New System.Drawing.Point(3, 480)
        Me.mid2_panel.Name = "mid2_panel"
        Me.mid2_panel.Size = New System.Drawing.Size(185, 28)
        Me.mid2_panel.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(151, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 12)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "万円"
        '
        'child_edu_panel
        '
        Me.child_edu_panel.AutoScroll = True
        Me.child_edu_panel.Controls.Add(Me.income_all_panel)
        Me.child_edu_panel.Controls.Add(Me.child_edu_help_panel)
        Me.child_edu_panel.Controls.Add(Me.uni_data_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni_data_panel)
        Me.child_edu_panel.Controls.Add(Me.uni_preuni_panel)
        Me.child_edu_panel.Controls.Add(Me.high_data_panel)
        Me.child_edu_panel.Controls.Add(Me.high_preuni_panel)
        Me.child_edu_panel.Controls.Add(Me.mid_data_panel)
        Me.child_edu_panel.Controls.Add(Me.uni4_panel)
        Me.child_edu_panel.Controls.Add(Me.uni1_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni4_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni1_panel)
        Me.child_edu_panel.Controls.Add(Me.ele_data_panel)
        Me.child_edu_panel.Controls.Add(Me.high1_panel)
        Me.child_edu_panel.Controls.Add(Me.mid_ele_panel)
        Me.child_edu_panel.Controls.Add(Me.uni5_panel)
        Me.child_edu_panel.Controls.Add(Me.mid1_panel)
        Me.child_edu_panel.Controls.Add(Me.uni2_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni5_panel)
        Me.child_edu_panel.Controls.Add(Me.kind_data_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni2_panel)
        Me.child_edu_panel.Controls.Add(Me.ele4_panel)
        Me.child_edu_panel.Controls.Add(Me.high2_panel)
        Me.child_edu_panel.Controls.Add(Me.ele1_panel)
        Me.child_edu_panel.Controls.Add(Me.mid2_panel)
        Me.child_edu_panel.Controls.Add(Me.uni_all_panel)
        Me.child_edu_panel.Controls.Add(Me.ele5_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni_all_panel)
        Me.child_edu_panel.Controls.Add(Me.kind_ele_panel)
        Me.child_edu_panel.Controls.Add(Me.high_all_panel)
        Me.child_edu_panel.Controls.Add(Me.uni6_panel)
        Me.child_edu_panel.Controls.Add(Me.ele2_panel)
        Me.child_edu_panel.Controls.Add(Me.uni3_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni6_panel)
        Me.child_edu_panel.Controls.Add(Me.mid_all_panel)
        Me.child_edu_panel.Controls.Add(Me.preuni3_panel)
        Me.child_edu_panel.Controls.Add(Me.kind1_panel)
        Me.child_edu_panel.Controls.Add(Me.high3_panel)
        Me.child_edu_panel.Controls.Add(Me.ele_all_panel)
        Me.child_edu_panel.Controls.Add(Me.mid3_panel)
        Me.child_edu_panel.Controls.Add(Me.ele6_panel)
        Me.child_edu_panel.Controls.Add(Me.kind2_panel)
        Me.child_edu_panel.Controls.Add(Me.ele3_panel)
        Me.child_edu_panel.Controls.Add(Me.kind_all_panel)
        Me.child_edu_panel.Controls.Add(Me.kind6_panel)
        Me.child_edu_panel.Controls.Add(Me.kind5_panel)
        Me.child_edu_panel.Controls.Add(Me.kind4_panel)
        Me.child_edu_panel.Controls.Add(Me.kind3_panel)
        Me.child_edu_panel.ForeColor = System.Drawing.Color.White
        Me.child_edu_panel.Location = New System.Drawing.Point(0, 2)
        Me.child_edu_panel.Name = "child_edu_panel"
        Me.child_edu_panel.Size = New System.Drawing.Size(576, 631)
        Me.child_edu_panel.TabIndex = 70
        '
        'preuni4_panel
        '
        Me.preuni4_panel.BackColor = System.Drawing.Color.LightBlue
        Me.preuni4_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni4_panel.Controls.Add(Me.Label18)
        Me.preuni4_panel.Controls.Add(Me.preuni4_val_text)
        Me.preuni4_panel.Controls.Add(Me.preuni4_year_label)
        Me.preuni4_panel.Location = New System.Drawing.Point(288, 241)
        Me.preuni4_panel.Name = "preuni4_panel"
        Me.preuni4_panel.Size = New System.Drawing.Size(185, 28)
        Me.preuni4_panel.TabIndex = 54
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(151, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 12)
        Me.Label18.TabIndex = 85
        Me.Label18.Text = "万円"
        '
        'preuni4_val_text
        '
        Me.preuni4_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "preuni4_val", True))
        Me.preuni4_val_text.Location = New System.Drawing.Point(88, 3)
        Me.preuni4_val_text.Name = "preuni4_val_text"
        Me.preuni4_val_text.Size = New System.Drawing.Size(59, 19)
        Me.preuni4_val_text.TabIndex = 21
        '
        'preuni4_year_label
        '
        Me.preuni4_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.preuni4_year_label.ForeColor = System.Drawing.Color.Black
        Me.preuni4_year_label.Location = New System.Drawing.Point(3, 0)
        Me.preuni4_year_label.Name = "preuni4_year_label"
        Me.preuni4_year_label.Size = New System.Drawing.Size(71, 24)
        Me.preuni4_year_label.TabIndex = 20
        Me.preuni4_year_label.Text = "４年"
        Me.preuni4_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'preuni1_panel
        '
        Me.preuni1_panel.BackColor = System.Drawing.Color.LightBlue
        Me.preuni1_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni1_panel.Controls.Add(Me.Label15)
        Me.preuni1_panel.Controls.Add(Me.preuni1_val_text)
        Me.preuni1_panel.Controls.Add(Me.preuni1_year_label)
        Me.preuni1_panel.Location = New System.Drawing.Point(288, 153)
        Me.preuni1_panel.Name = "preuni1_panel"
        Me.preuni1_panel.Size = New System.Drawing.Size(185, 28)
        Me.preuni1_panel.TabIndex = 51
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(151, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 12)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "万円"
        '
        'preuni1_val_text
        '
        Me.preuni1_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "preuni1_val", True))
        Me.preuni1_val_text.Location = New System.Drawing.Point(88, 3)
        Me.preuni1_val_text.Name = "preuni1_val_text"
        Me.preuni1_val_text.Size = New System.Drawing.Size(59, 19)
        Me.preuni1_val_text.TabIndex = 21
        '
        'preuni1_year_label
        '
        Me.preuni1_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.preuni1_year_label.ForeColor = System.Drawing.Color.Black
        Me.preuni1_year_label.Location = New System.Drawing.Point(3, 0)
        Me.preuni1_year_label.Name = "preuni1_year_label"
        Me.preuni1_year_label.Size = New System.Drawing.Size(71, 24)
        Me.preuni1_year_label.TabIndex = 20
        Me.preuni1_year_label.Text = "１年"
        Me.preuni1_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ele_data_panel
        '
        Me.ele_data_panel.BackColor = System.Drawing.Color.LightBlue
        Me.ele_data_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele_data_panel.Controls.Add(Me.ele_name)
        Me.ele_data_panel.Location = New System.Drawing.Point(3, 214)
        Me.ele_data_panel.Name = "ele_data_panel"
        Me.ele_data_panel.Size = New System.Drawing.Size(185, 28)
        Me.ele_data_panel.TabIndex = 41
        '
        'ele_name
        '
        Me.ele_name.BackColor = System.Drawing.Color.CadetBlue
        Me.ele_name.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.ele_name.ForeColor = System.Drawing.Color.Black
        Me.ele_name.Location = New System.Drawing.Point(3, 4)
        Me.ele_name.Name = "ele_name"
        Me.ele_name.Size = New System.Drawing.Size(71, 20)
        Me.ele_name.TabIndex = 19
        Me.ele_name.Text = "小学校"
        Me.ele_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'high1_panel
        '
        Me.high1_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.high1_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.high1_panel.Controls.Add(Me.Label21)
        Me.high1_panel.Controls.Add(Me.high1_val_text)
        Me.high1_panel.Controls.Add(Me.high1_year_label)
        Me.high1_panel.Location = New System.Drawing.Point(288, 32)
        Me.high1_panel.Name = "high1_panel"
        Me.high1_panel.Size = New System.Drawing.Size(185, 28)
        Me.high1_panel.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(151, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 12)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "万円"
        '
        'high1_val_text
        '
        Me.high1_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "high1_val", True))
        Me.high1_val_text.Location = New System.Drawing.Point(88, 3)
        Me.high1_val_text.Name = "high1_val_text"
        Me.high1_val_text.Size = New System.Drawing.Size(59, 19)
        Me.high1_val_text.TabIndex = 21
        '
        'high1_year_label
        '
        Me.high1_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.high1_year_label.ForeColor = System.Drawing.Color.Black
        Me.high1_year_label.Location = New System.Drawing.Point(3, 0)
        Me.high1_year_label.Name = "high1_year_label"
        Me.high1_year_label.Size = New System.Drawing.Size(71, 24)
        Me.high1_year_label.TabIndex = 20
        Me.high1_year_label.Text = "１年"
        Me.high1_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mid_ele_panel
        '
        Me.mid_ele_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.mid_ele_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mid_ele_panel.Location = New System.Drawing.Point(3, 416)
        Me.mid_ele_panel.Name = "mid_ele_panel"
        Me.mid_ele_panel.Size = New System.Drawing.Size(282, 6)
        Me.mid_ele_panel.TabIndex = 68
        '
        'uni5_panel
        '
        Me.uni5_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uni5_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni5_panel.Controls.Add(Me.Label28)
        Me.uni5_panel.Controls.Add(Me.uni5_val_text)
        Me.uni5_panel.Controls.Add(Me.uni5_year_label)
        Me.uni5_panel.Location = New System.Drawing.Point(286, 480)
        Me.uni5_panel.Name = "uni5_panel"
        Me.uni5_panel.Size = New System.Drawing.Size(185, 28)
        Me.uni5_panel.TabIndex = 65
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(151, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 12)
        Me.Label28.TabIndex = 87
        Me.Label28.Text = "万円"
        '
        'uni5_val_text
        '
        Me.uni5_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "uni5_val", True))
        Me.uni5_val_text.Location = New System.Drawing.Point(88, 3)
        Me.uni5_val_text.Name = "uni5_val_text"
        Me.uni5_val_text.Size = New System.Drawing.Size(59, 19)
        Me.uni5_val_text.TabIndex = 21
        '
        'uni5_year_label
        '
        Me.uni5_year_label.BackColor = System.Drawing.Color.Coral
        Me.uni5_year_label.ForeColor = System.Drawing.Color.Black
        Me.uni5_year_label.Location = New System.Drawing.Point(3, 0)
        Me.uni5_year_label.Name = "uni5_year_label"
        Me.uni5_year_label.Size = New System.Drawing.Size(71, 24)
        Me.uni5_year_label.TabIndex = 20
        Me.uni5_year_label.Text = "５年"
        Me.uni5_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mid1_panel
        '
        Me.mid1_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mid1_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mid1_panel.Controls.Add(Me.mid1_val_text)
        Me.mid1_panel.Controls.Add(Me.mid_year_label)
        Me.mid1_panel.Controls.Add(Me.Label14)
        Me.mid1_panel.Location = New System.Drawing.Point(3, 452)
        Me.mid1_panel.Name = "mid1_panel"
        Me.mid1_panel.Size = New System.Drawing.Size(185, 28)
        Me.mid1_panel.TabIndex = 31
        '
        'mid1_val_text
        '
        Me.mid1_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "mid1_val", True))
        Me.mid1_val_text.Location = New System.Drawing.Point(88, 3)
        Me.mid1_val_text.Name = "mid1_val_text"
        Me.mid1_val_text.Size = New System.Drawing.Size(59, 19)
        Me.mid1_val_text.TabIndex = 21
        '
        'mid_year_label
        '
        Me.mid_year_label.BackColor = System.Drawing.Color.Coral
        Me.mid_year_label.ForeColor = System.Drawing.Color.Black
        Me.mid_year_label.Location = New System.Drawing.Point(3, 0)
        Me.mid_year_label.Name = "mid_year_label"
        Me.mid_year_label.Size = New System.Drawing.Size(71, 24)
        Me.mid_year_label.TabIndex = 20
        Me.mid_year_label.Text = "１年"
        Me.mid_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(151, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 12)
        Me.Label14.TabIndex = 79
        Me.Label14.Text = "万円"
        '
        'uni2_panel
        '
        Me.uni2_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uni2_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.uni2_panel.Controls.Add(Me.Label25)
        Me.uni2_panel.Controls.Add(Me.uni2_val_text)
        Me.uni2_panel.Controls.Add(Me.uni2_year_label)
        Me.uni2_panel.Location = New System.Drawing.Point(286, 394)
        Me.uni2_panel.Name = "uni2_panel"
        Me.uni2_panel.Size = New System.Drawing.Size(185, 28)
        Me.uni2_panel.TabIndex = 62
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(151, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 12)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "万円"
        '
        'uni2_val_text
        '
        Me.uni2_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "uni2_val", True))
        Me.uni2_val_text.Location = New System.Drawing.Point(88, 3)
        Me.uni2_val_text.Name = "uni2_val_text"
        Me.uni2_val_text.Size = New System.Drawing.Size(59, 19)
        Me.uni2_val_text.TabIndex = 21
        '
        'uni2_year_label
        '
        Me.uni2_year_label.BackColor = System.Drawing.Color.Coral
        Me.uni2_year_label.ForeColor = System.Drawing.Color.Black
        Me.uni2_year_label.Location = New System.Drawing.Point(3, 0)
        Me.uni2_year_label.Name = "uni2_year_label"
        Me.uni2_year_label.Size = New System.Drawing.Size(71, 24)
        Me.uni2_year_label.TabIndex = 20
        Me.uni2_year_label.Text = "２年"
        Me.uni2_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'preuni5_panel
        '
        Me.preuni5_panel.BackColor = System.Drawing.Color.LightBlue
        Me.preuni5_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni5_panel.Controls.Add(Me.Label19)
        Me.preuni5_panel.Controls.Add(Me.preuni5_val_text)
        Me.preuni5_panel.Controls.Add(Me.preuni5_year_label)
        Me.preuni5_panel.Location = New System.Drawing.Point(288, 269)
        Me.preuni5_panel.Name = "preuni5_panel"
        Me.preuni5_panel.Size = New System.Drawing.Size(185, 28)
        Me.preuni5_panel.TabIndex = 55
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(151, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 12)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "万円"
        '
        'preuni5_val_text
        '
        Me.preuni5_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "preuni5_val", True))
        Me.preuni5_val_text.Location = New System.Drawing.Point(88, 3)
        Me.preuni5_val_text.Name = "preuni5_val_text"
        Me.preuni5_val_text.Size = New System.Drawing.Size(59, 19)
        Me.preuni5_val_text.TabIndex = 21
        '
        'preuni5_year_label
        '
        Me.preuni5_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.preuni5_year_label.ForeColor = System.Drawing.Color.Black
        Me.preuni5_year_label.Location = New System.Drawing.Point(3, 0)
        Me.preuni5_year_label.Name = "preuni5_year_label"
        Me.preuni5_year_label.Size = New System.Drawing.Size(71, 24)
        Me.preuni5_year_label.TabIndex = 20
        Me.preuni5_year_label.Text = "５年"
        Me.preuni5_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kind_data_panel
        '
        Me.kind_data_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kind_data_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind_data_panel.Controls.Add(Me.kind_name)
        Me.kind_data_panel.Location = New System.Drawing.Point(3, 3)
        Me.kind_data_panel.Name = "kind_data_panel"
        Me.kind_data_panel.Size = New System.Drawing.Size(185, 28)
        Me.kind_data_panel.TabIndex = 41
        '
        'kind_name
        '
        Me.kind_name.BackColor = System.Drawing.Color.IndianRed
        Me.kind_name.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kind_name.ForeColor = System.Drawing.Color.Black
        Me.kind_name.Location = New System.Drawing.Point(3, 4)
        Me.kind_name.Name = "kind_name"
        Me.kind_name.Size = New System.Drawing.Size(71, 20)
        Me.kind_name.TabIndex = 19
        Me.kind_name.Text = "幼稚園"
        Me.kind_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'preuni2_panel
        '
        Me.preuni2_panel.BackColor = System.Drawing.Color.LightBlue
        Me.preuni2_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.preuni2_panel.Controls.Add(Me.Label16)
        Me.preuni2_panel.Controls.Add(Me.preuni2_val_text)
        Me.preuni2_panel.Controls.Add(Me.preuni2_year_label)
        Me.preuni2_panel.Location = New System.Drawing.Point(288, 182)
        Me.preuni2_panel.Name = "preuni2_panel"
        Me.preuni2_panel.Size = New System.Drawing.Size(185, 28)
        Me.preuni2_panel.TabIndex = 52
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(151, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 12)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "万円"
        '
        'preuni2_val_text
        '
        Me.preuni2_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "preuni2_val", True))
        Me.preuni2_val_text.Location = New System.Drawing.Point(88, 3)
        Me.preuni2_val_text.Name = "preuni2_val_text"
        Me.preuni2_val_text.Size = New System.Drawing.Size(59, 19)
        Me.preuni2_val_text.TabIndex = 21
        '
        'preuni2_year_label
        '
        Me.preuni2_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.preuni2_year_label.ForeColor = System.Drawing.Color.Black
        Me.preuni2_year_label.Location = New System.Drawing.Point(3, 0)
        Me.preuni2_year_label.Name = "preuni2_year_label"
        Me.preuni2_year_label.Size = New System.Drawing.Size(71, 24)
        Me.preuni2_year_label.TabIndex = 20
        Me.preuni2_year_label.Text = "２年"
        Me.preuni2_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ele4_panel
        '
        Me.ele4_panel.BackColor = System.Drawing.Color.LightBlue
        Me.ele4_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele4_panel.Controls.Add(Me.Label9)
        Me.ele4_panel.Controls.Add(Me.ele4_val_text)
        Me.ele4_panel.Controls.Add(Me.ele4_year_label)
        Me.ele4_panel.Location = New System.Drawing.Point(3, 329)
        Me.ele4_panel.Name = "ele4_panel"
        Me.ele4_panel.Size = New System.Drawing.Size(185, 28)
        Me.ele4_panel.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(151, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 12)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "万円"
        '
        'ele4_val_text
        '
        Me.ele4_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "ele4_val", True))
        Me.ele4_val_text.Location = New System.Drawing.Point(88, 3)
        Me.ele4_val_text.Name = "ele4_val_text"
        Me.ele4_val_text.Size = New System.Drawing.Size(59, 19)
        Me.ele4_val_text.TabIndex = 21
        '
        'ele4_year_label
        '
        Me.ele4_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.ele4_year_label.ForeColor = System.Drawing.Color.Black
        Me.ele4_year_label.Location = New System.Drawing.Point(3, 0)
        Me.ele4_year_label.Name = "ele4_year_label"
        Me.ele4_year_label.Size = New System.Drawing.Size(71, 24)
        Me.ele4_year_label.TabIndex = 20
        Me.ele4_year_label.Text = "４年"
        Me.ele4_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'high2_panel
        '
        Me.high2_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.high2_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.high2_panel.Controls.Add(Me.Label22)
        Me.high2_panel.Controls.Add(Me.high2_val_text)
        Me.high2_panel.Controls.Add(Me.high2_year_label)
        Me.high2_panel.Location = New System.Drawing.Point(288, 60)
        Me.high2_panel.Name = "high2_panel"
        Me.high2_panel.Size = New System.Drawing.Size(185, 28)
        Me.high2_panel.TabIndex = 42
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(151, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 12)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "万円"
        '
        'high2_val_text
        '
        Me.high2_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "high2_val", True))
        Me.high2_val_text.Location = New System.Drawing.Point(88, 3)
        Me.high2_val_text.Name = "high2_val_text"
        Me.high2_val_text.Size = New System.Drawing.Size(59, 19)
        Me.high2_val_text.TabIndex = 21
        '
        'high2_year_label
        '
        Me.high2_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.high2_year_label.ForeColor = System.Drawing.Color.Black
        Me.high2_year_label.Location = New System.Drawing.Point(3, 0)
        Me.high2_year_label.Name = "high2_year_label"
        Me.high2_year_label.Size = New System.Drawing.Size(71, 24)
        Me.high2_year_label.TabIndex = 20
        Me.high2_year_label.Text = "２年"
        Me.high2_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ele1_panel
        '
        Me.ele1_panel.BackColor = System.Drawing.Color.LightBlue
        Me.ele1_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ele1_panel.Controls.Add(Me.Label6)
        Me.ele1_panel.Controls.Add(Me.ele1_val_text)
        Me.ele1_panel.Controls.Add(Me.ele1_year_label)
        Me.ele1_panel.Location = New System.Drawing.Point(3, 243)
        Me.ele1_panel.Name = "ele1_panel"
        Me.ele1_panel.Size = New System.Drawing.Size(185, 28)
        Me.ele1_panel.TabIndex = 20
        '
        'ele1_year_label
        '
        Me.ele1_year_label.BackColor = System.Drawing.Color.CadetBlue
        Me.ele1_year_label.ForeColor = System.Drawing.Color.Black
        Me.ele1_year_label.Location = New System.Drawing.Point(3, 0)
        Me.ele1_year_label.Name = "ele1_year_label"
        Me.ele1_year_label.Size = New System.Drawing.Size(71, 24)
        Me.ele1_year_label.TabIndex = 20
        Me.ele1_year_label.Text = "１年"
        Me.ele1_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kind_ele_panel
        '
        Me.kind_ele_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.kind_ele_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind_ele_panel.Location = New System.Drawing.Point(3, 206)
        Me.kind_ele_panel.Name = "kind_ele_panel"
        Me.kind_ele_panel.Size = New System.Drawing.Size(282, 6)
        Me.kind_ele_panel.TabIndex = 68
        '
        'kind1_panel
        '
        Me.kind1_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kind1_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind1_panel.Controls.Add(Me.kind_u)
        Me.kind1_panel.Controls.Add(Me.kind1_val_text)
        Me.kind1_panel.Controls.Add(Me.kind1_year_label)
        Me.kind1_panel.Location = New System.Drawing.Point(3, 32)
        Me.kind1_panel.Name = "kind1_panel"
        Me.kind1_panel.Size = New System.Drawing.Size(185, 28)
        Me.kind1_panel.TabIndex = 10
        '
        'kind_u
        '
        Me.kind_u.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kind_u.ForeColor = System.Drawing.Color.Black
        Me.kind_u.Location = New System.Drawing.Point(151, 10)
        Me.kind_u.Name = "kind_u"
        Me.kind_u.Size = New System.Drawing.Size(27, 12)
        Me.kind_u.TabIndex = 22
        Me.kind_u.Text = "万円"
        '
        'kind1_val_text
        '
        Me.kind1_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "kind1_val", True))
        Me.kind1_val_text.Location = New System.Drawing.Point(88, 3)
        Me.kind1_val_text.Name = "kind1_val_text"
        Me.kind1_val_text.Size = New System.Drawing.Size(58, 19)
        Me.kind1_val_text.TabIndex = 21
        '
        'kind1_year_label
        '
        Me.kind1_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.kind1_year_label.ForeColor = System.Drawing.Color.Black
        Me.kind1_year_label.Location = New System.Drawing.Point(3, 0)
        Me.kind1_year_label.Name = "kind1_year_label"
        Me.kind1_year_label.Size = New System.Drawing.Size(71, 24)
        Me.kind1_year_label.TabIndex = 20
        Me.kind1_year_label.Text = "１歳"
        Me.kind1_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kind2_panel
        '
        Me.kind2_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kind2_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind2_panel.Controls.Add(Me.Label1)
        Me.kind2_panel.Controls.Add(Me.kind2_val_text)
        Me.kind2_panel.Controls.Add(Me.kind2_year_label)
        Me.kind2_panel.Location = New System.Drawing.Point(3, 60)
        Me.kind2_panel.Name = "kind2_panel"
        Me.kind2_panel.Size = New System.Drawing.Size(185, 28)
        Me.kind2_panel.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(151, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 12)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "万円"
        '
        'kind2_val_text
        '
        Me.kind2_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "kind2_val", True))
        Me.kind2_val_text.Location = New System.Drawing.Point(88, 2)
        Me.kind2_val_text.Name = "kind2_val_text"
        Me.kind2_val_text.Size = New System.Drawing.Size(58, 19)
        Me.kind2_val_text.TabIndex = 21
        '
        'kind2_year_label
        '
        Me.kind2_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.kind2_year_label.ForeColor = System.Drawing.Color.Black
        Me.kind2_year_label.Location = New System.Drawing.Point(3, 0)
        Me.kind2_year_label.Name = "kind2_year_label"
        Me.kind2_year_label.Size = New System.Drawing.Size(71, 24)
        Me.kind2_year_label.TabIndex = 20
        Me.kind2_year_label.Text = "２歳"
        Me.kind2_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kind3_panel
        '
        Me.kind3_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.kind3_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.kind3_panel.Controls.Add(Me.Label2)
        Me.kind3_panel.Controls.Add(Me.kind3_val_text)
        Me.kind3_panel.Controls.Add(Me.kind3_year_label)
        Me.kind3_panel.Location = New System.Drawing.Point(3, 89)
        Me.kind3_panel.Name = "kind3_panel"
        Me.kind3_panel.Size = New System.Drawing.Size(185, 28)
        Me.kind3_panel.TabIndex = 12
        '
        'kind3_val_text
        '
        Me.kind3_val_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmechiedutblBindingSource, "kind3_val", True))
        Me.kind3_val_text.Location = New System.Drawing.Point(88, 2)
        Me.kind3_val_text.Name = "kind3_val_text"
        Me.kind3_val_text.Size = New System.Drawing.Size(58, 19)
        Me.kind3_val_text.TabIndex = 21
        '
        'kind3_year_label
        '
        Me.kind3_year_label.BackColor = System.Drawing.Color.IndianRed
        Me.kind3_year_label.ForeColor = System.Drawing.Color.Black
        Me.kind3_year_label.Location = New System.Drawing.Point(3, 0)
        Me.kind3_year_label.Name = "kind3_year_label"
        Me.kind3_year_label.Size = New System.Drawing.Size(71, 24)
        Me.kind3_year_label.TabIndex = 20
        Me.kind3_year_label.Text = "３歳"
        Me.kind3_year_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SchoolmstBindingSource
        '
        Me.SchoolmstBindingSource.DataMember = "school_mst"
        Me.SchoolmstBindingSource.DataSource = Me.DataSet1
        '
        'Increase_budget_pay_tblTableAdapter
        '
        Me.Increase_budget_pay_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_child_eduyear_tblBindingSource
        '
        Me.Eme_child_eduyear_tblBindingSource.DataMember = "eme_child_eduyear_tbl"
        Me.Eme_child_eduyear_tblBindingSource.DataSource = Me.MoneyDataSet
        '
        'child_edu_help_panel
        '
        Me.child_edu_help_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.child_edu_help_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.child_edu_help_panel.Controls.Add(Me.child_edu_help_label)
        Me.child_edu_help_panel.Location = New System.Drawing.Point(3, 541)
        Me.child_edu_help_panel.Name = "child_edu_help_panel"
        Me.child_edu_help_panel.Size = New System.Drawing.Size(567, 43)
        Me.child_edu_help_panel.TabIndex = 326
        '
        'child_edu_help_label
        '
        Me.child_edu_help_label.AutoSize = True
        Me.child_edu_help_label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.child_edu_help_label.Location = New System.Drawing.Point(7, 12)
        Me.child_edu_help_label.Name = "child_edu_help_label"
        Me.child_edu_help_label.Size = New System.Drawing.Size(546, 15)
        Me.child_edu_help_label.TabIndex = 503
        Me.child_edu_help_label.Text = "<注意>　この画面にて数値にカーソルを合わせたり数値を変更するとその数値が確定されます"
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 635)
        Me.Controls.Add(Me.child_edu_panel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MONEY BALANCE PLANNING"
        Me.TopMost = True
        CType(Me.EmechiedutblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uni3_panel.ResumeLayout(False)
        Me.uni3_panel.PerformLayout()
        Me.preuni6_panel.ResumeLayout(False)
        Me.preuni6_panel.PerformLayout()
        Me.mid_all_panel.ResumeLayout(False)
        Me.kind_all_panel.ResumeLayout(False)
        Me.preuni3_panel.ResumeLayout(False)
        Me.preuni3_panel.PerformLayout()
        Me.high3_panel.ResumeLayout(False)
        Me.high3_panel.PerformLayout()
        Me.ele_all_panel.ResumeLayout(False)
        Me.ele2_panel.ResumeLayout(False)
        Me.ele2_panel.PerformLayout()
        Me.uni_all_panel.ResumeLayout(False)
        Me.ele5_panel.ResumeLayout(False)
        Me.ele5_panel.PerformLayout()
        Me.preuni_all_panel.ResumeLayout(False)
        Me.uni6_panel.ResumeLayout(False)
        Me.uni6_panel.PerformLayout()
        Me.high_all_panel.ResumeLayout(False)
        Me.mid3_panel.ResumeLayout(False)
        Me.mid3_panel.PerformLayout()
        CType(Me.Schoolmst1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Schoolmst2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudymstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Schoolmst3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Increase_budget_pay_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fam_pat_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fam_stru_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollengemstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreamstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ele3_panel.ResumeLayout(False)
        Me.ele3_panel.PerformLayout()
        Me.ele6_panel.ResumeLayout(False)
        Me.ele6_panel.PerformLayout()
        Me.kind6_panel.ResumeLayout(False)
        Me.kind6_panel.PerformLayout()
        Me.kind5_panel.ResumeLayout(False)
        Me.kind5_panel.PerformLayout()
        Me.kind4_panel.ResumeLayout(False)
        Me.kind4_panel.PerformLayout()
        Me.income_all_panel.ResumeLayout(False)
        Me.income_all_panel.PerformLayout()
        Me.preuni_data_panel.ResumeLayout(False)
        Me.uni_data_panel.ResumeLayout(False)
        Me.high_data_panel.ResumeLayout(False)
        Me.uni1_panel.ResumeLayout(False)
        Me.uni1_panel.PerformLayout()
        Me.uni4_panel.ResumeLayout(False)
        Me.uni4_panel.PerformLayout()
        Me.mid_data_panel.ResumeLayout(False)
        Me.mid2_panel.ResumeLayout(False)
        Me.mid2_panel.PerformLayout()
        Me.child_edu_panel.ResumeLayout(False)
        Me.preuni4_panel.ResumeLayout(False)
        Me.preuni4_panel.PerformLayout()
        Me.preuni1_panel.ResumeLayout(False)
        Me.preuni1_panel.PerformLayout()
        Me.ele_data_panel.ResumeLayout(False)
        Me.high1_panel.ResumeLayout(False)
        Me.high1_panel.PerformLayout()
        Me.uni5_panel.ResumeLayout(False)
        Me.uni5_panel.PerformLayout()
        Me.mid1_panel.ResumeLayout(False)
        Me.mid1_panel.PerformLayout()
        Me.uni2_panel.ResumeLayout(False)
        Me.uni2_panel.PerformLayout()
        Me.preuni5_panel.ResumeLayout(False)
        Me.preuni5_panel.PerformLayout()
        Me.kind_data_panel.ResumeLayout(False)
        Me.preuni2_panel.ResumeLayout(False)
        Me.preuni2_panel.PerformLayout()
        Me.ele4_panel.ResumeLayout(False)
        Me.ele4_panel.PerformLayout()
        Me.high2_panel.ResumeLayout(False)
        Me.high2_panel.PerformLayout()
        Me.ele1_panel.ResumeLayout(False)
        Me.ele1_panel.PerformLayout()
        Me.kind1_panel.ResumeLayout(False)
        Me.kind1_panel.PerformLayout()
        Me.kind2_panel.ResumeLayout(False)
        Me.kind2_panel.PerformLayout()
        Me.kind3_panel.ResumeLayout(False)
        Me.kind3_panel.PerformLayout()
        CType(Me.SchoolmstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eme_child_eduyear_tblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.child_edu_help_panel.ResumeLayout(False)
        Me.child_edu_help_panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
