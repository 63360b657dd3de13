Partial Class Form21
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form21))
        Me.dg_f = New System.Windows.Forms.DataGridView()
        Me.title_panel = New System.Windows.Forms.Panel()
        Me.fami_pat_no_text = New System.Windows.Forms.TextBox()
        Me.family_no_text = New System.Windows.Forms.TextBox()
        Me.close_btn = New System.Windows.Forms.Button()
        Me.title_label = New System.Windows.Forms.Label()
        Me.FinassetyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MoneyDataSet = New MONEY_BALANCE_PLANNING.moneyDataSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.finass_up_label5 = New System.Windows.Forms.Label()
        Me.increase_power_label = New System.Windows.Forms.Label()
        Me.finass_up_label4 = New System.Windows.Forms.Label()
        Me.finass_up_label3 = New System.Windows.Forms.Label()
        Me.finass_up_label2 = New System.Windows.Forms.Label()
        Me.finass_up_label1 = New System.Windows.Forms.Label()
        Me.finass_val_label4 = New System.Windows.Forms.Label()
        Me.earning_power_label = New System.Windows.Forms.Label()
        Me.finass_val_label3 = New System.Windows.Forms.Label()
        Me.finass_val_label2 = New System.Windows.Forms.Label()
        Me.finass_val_label1 = New System.Windows.Forms.Label()
        Me.earning_val_label = New System.Windows.Forms.Label()
        Me.pay_all_label = New System.Windows.Forms.Label()
        Me.damage_ins_val_label = New System.Windows.Forms.Label()
        Me.life_ins_val_label = New System.Windows.Forms.Label()
        Me.loan_val_label = New System.Windows.Forms.Label()
        Me.leisure_val_label = New System.Windows.Forms.Label()
        Me.durable_val_label = New System.Windows.Forms.Label()
        Me.chimari_val_label = New System.Windows.Forms.Label()
        Me.chiedu_val_label = New System.Windows.Forms.Label()
        Me.vitality_power_label = New System.Windows.Forms.Label()
        Me.housing_val_label = New System.Windows.Forms.Label()
        Me.living_power_label = New System.Windows.Forms.Label()
        Me.payment_val_label = New System.Windows.Forms.Label()
        Me.protect_power_label1 = New System.Windows.Forms.Label()
        Me.tax_val_label = New System.Windows.Forms.Label()
        Me.socins_val_label = New System.Windows.Forms.Label()
        Me.income_all_label = New System.Windows.Forms.Label()
        Me.income_power_label = New System.Windows.Forms.Label()
        Me.anoinc_val_label = New System.Windows.Forms.Label()
        Me.tmpinc_val_label = New System.Windows.Forms.Label()
        Me.reint_val_label = New System.Windows.Forms.Label()
        Me.priinc_val_label = New System.Windows.Forms.Label()
        Me.cominc_val_label = New System.Windows.Forms.Label()
        Me.pubinc_val_label = New System.Windows.Forms.Label()
        Me.allinc_val_label2 = New System.Windows.Forms.Label()
        Me.allinc_val_label1 = New System.Windows.Forms.Label()
        Me.protect_power_label2 = New System.Windows.Forms.Label()
        Me.housing_up_label = New System.Windows.Forms.Label()
        Me.allinc_up_label1 = New System.Windows.Forms.Label()
        Me.damage_ins_up_label = New System.Windows.Forms.Label()
        Me.allinc_up_label2 = New System.Windows.Forms.Label()
        Me.life_ins_up_label = New System.Windows.Forms.Label()
        Me.pubinc_up_label = New System.Windows.Forms.Label()
        Me.loan_up_label = New System.Windows.Forms.Label()
        Me.cominc_up_label = New System.Windows.Forms.Label()
        Me.leisure_up_label = New System.Windows.Forms.Label()
        Me.priinc_up_label = New System.Windows.Forms.Label()
        Me.durable_up_label = New System.Windows.Forms.Label()
        Me.reint_up_label = New System.Windows.Forms.Label()
        Me.chimari_up_label = New System.Windows.Forms.Label()
        Me.tmpinc_up_label = New System.Windows.Forms.Label()
        Me.chiedu_up_label = New System.Windows.Forms.Label()
        Me.anoinc_up_label = New System.Windows.Forms.Label()
        Me.socins_up_label = New System.Windows.Forms.Label()
        Me.tax_up_label = New System.Windows.Forms.Label()
        Me.payment_up_label = New System.Windows.Forms.Label()
        Me.finass_val_label5 = New System.Windows.Forms.Label()
        Me.main_age_panel = New System.Windows.Forms.Panel()
        Me.main_age_arrow_label = New System.Windows.Forms.Label()
        Me.main_age_age_label = New System.Windows.Forms.Label()
        Me.main_age_label = New System.Windows.Forms.Label()
        Me.no1_now_panel = New System.Windows.Forms.Panel()
        Me.no1_now_no_label = New System.Windows.Forms.Label()
        Me.no1_now_unit_label = New System.Windows.Forms.Label()
        Me.no1_now_val_label = New System.Windows.Forms.Label()
        Me.no2_now_panel = New System.Windows.Forms.Panel()
        Me.no2_now_no_label = New System.Windows.Forms.Label()
        Me.no2_now_unit_label = New System.Windows.Forms.Label()
        Me.no2_now_val_label = New System.Windows.Forms.Label()
        Me.no3_now_panel = New System.Windows.Forms.Panel()
        Me.no3_now_no_label = New System.Windows.Forms.Label()
        Me.no3_now_unit_label = New System.Windows.Forms.Label()
        Me.no3_now_val_label = New System.Windows.Forms.Label()
        Me.no4_now_panel = New System.Windows.Forms.Panel()
        Me.no4_now_no_label = New System.Windows.Forms.Label()
        Me.no4_now_unit_label = New System.Windows.Forms.Label()
        Me.no4_now_val_label = New System.Windows.Forms.Label()
        Me.data_control_panel = New System.Windows.Forms.Panel()
        Me.cash_move_help_label3 = New System.Windows.Forms.Label()
        Me.cash_move_help_label2 = New System.Windows.Forms.Label()
        Me.cash_move_help_label1 = New System.Windows.Forms.Label()
        Me.cash_move_help_label = New System.Windows.Forms.Label()
        Me.back_btn = New System.Windows.Forms.Button()
        Me.cont_move_btn = New System.Windows.Forms.Button()
        Me.tmp_move_btn = New System.Windows.Forms.Button()
        Me.cash_val_label = New System.Windows.Forms.Label()
        Me.cash_val_text = New System.Windows.Forms.TextBox()
        Me.cash_to_label = New System.Windows.Forms.Label()
        Me.cash_to_combo = New System.Windows.Forms.ComboBox()
        Me.cash_from_label = New System.Windows.Forms.Label()
        Me.cash_from_combo = New System.Windows.Forms.ComboBox()
        Me.cash_move_val_label = New System.Windows.Forms.Label()
        Me.FampattblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fam_pat_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tblTableAdapter()
        Me.FamstrutblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fam_stru_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_stru_tblTableAdapter()
        Me.AllincomeyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.All_incomeyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.all_incomeyear_tblTableAdapter()
        Me.OthincomeyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Oth_incomeyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.oth_incomeyear_tblTableAdapter()
        Me.ReinterdyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Re_interdyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.re_interdyear_tblTableAdapter()
        Me.TmpimcomeyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp_imcomeyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.tmp_imcomeyear_tblTableAdapter()
        Me.AnoimcomeyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ano_imcomeyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.ano_imcomeyear_tblTableAdapter()
        Me.SocinsyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Soc_insyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.soc_insyear_tblTableAdapter()
        Me.TaxyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Taxyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.taxyear_tblTableAdapter()
        Me.PaymentyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Paymentyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.paymentyear_tblTableAdapter()
        Me.SecondlifyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Second_lifyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.second_lifyear_tblTableAdapter()
        Me.HouseyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Houseyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.houseyear_tblTableAdapter()
        Me.ChildmaryeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Child_maryear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_maryear_tblTableAdapter()
        Me.ChildeduyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Child_eduyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_eduyear_tblTableAdapter()
        Me.DurablegoodsyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Durable_goodsyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.durable_goodsyear_tblTableAdapter()
        Me.LeisureyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Leisureyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.leisureyear_tblTableAdapter()
        Me.LoanyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Loanyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.loanyear_tblTableAdapter()
        Me.LifeinsyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Life_insyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.life_insyear_tblTableAdapter()
        Me.DamageinsyeartblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Damage_insyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.damage_insyear_tblTableAdapter()
        Me.Fin_assetyear_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fin_assetyear_tblTableAdapter()
        Me.FromtotblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.From_to_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.from_to_tblTableAdapter()
        Me.AllincometblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.All_income_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.all_income_tblTableAdapter()
        Me.IncreasebudgetintblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Increase_budget_in_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_in_tblTableAdapter()
        Me.IncreasebudgetpaytblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Increase_budget_pay_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter()
        Me.SocinstblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Soc_ins_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.soc_ins_tblTableAdapter()
        Me.TaxtblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tax_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.tax_tblTableAdapter()
        Me.IncreasebudgetdeptblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Increase_budget_dep_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_dep_tblTableAdapter()
        Me.Finassettbl1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fin_asset_tbl1TableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fin_asset_tbl1TableAdapter()
        Me.Fampattblf1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fam_pat_tbl_f1TableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tbl_f1TableAdapter()
        Me.no5_now_panel = New System.Windows.Forms.Panel()
        Me.no5_now_no_label = New System.Windows.Forms.Label()
        Me.no5_now_unit_label = New System.Windows.Forms.Label()
        Me.no5_now_val_label = New System.Windows.Forms.Label()
        CType(Me.dg_f, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.title_panel.SuspendLayout()
        CType(Me.FinassetyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.main_age_panel.SuspendLayout()
        Me.no1_now_panel.SuspendLayout()
        Me.no2_now_panel.SuspendLayout()
        Me.no3_now_panel.SuspendLayout()
        Me.no4_now_panel.SuspendLayout()
        Me.data_control_panel.SuspendLayout()
        CType(Me.FampattblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamstrutblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllincomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OthincomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReinterdyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TmpimcomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnoimcomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SocinsyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondlifyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HouseyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildmaryeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildeduyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DurablegoodsyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeisureyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoanyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LifeinsyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DamageinsyeartblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromtotblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllincometblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncreasebudgetintblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncreasebudgetpaytblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SocinstblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxtblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncreasebudgetdeptblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Finassettbl1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fampattblf1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.no5_now_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'dg_f
        '
        Me.dg_f.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg_f.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dg_f.ColumnHeadersHeight = 30
        Me.dg_f.Location = New System.Drawing.Point(221, 37)
        Me.dg_f.Name = "dg_f"
        Me.dg_f.ReadOnly = True
        Me.dg_f.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dg_f.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dg_f.RowTemplate.Height = 20
        Me.dg_f.RowTemplate.ReadOnly = True
        Me.dg_f.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg_f.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dg_f.Size = New System.Drawing.Size(600, 589)
        Me.dg_f.TabIndex = 6
        '
        'title_panel
        '
        Me.title_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.title_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.title_panel.Controls.Add(Me.fami_pat_no_text)
        Me.title_panel.Controls.Add(Me.family_no_text)
        Me.title_panel.Controls.Add(Me.close_btn)
        Me.title_panel.Controls.Add(Me.title_label)
        Me.title_panel.ForeColor = System.Drawing.Color.White
        Me.title_panel.Location = New System.Drawing.Point(224, 1)
        Me.title_panel.Name = "title_panel"
        Me.title_panel.Size = New System.Drawing.Size(729, 35)
        Me.title_panel.TabIndex = 7
        Me.title_panel.Tag = ""
        '
        'fami_pat_no_text
        '
        Me.fami_pat_no_text.Location = New System.Drawing.Point(518, 6)
        Me.fami_pat_no_text.Name = "fami_pat_no_text"
        Me.fami_pat_no_text.Size = New System.Drawing.Size(100, 19)
        Me.fami_pat_no_text.TabIndex = 4
        Me.fami_pat_no_text.Visible = False
        '
        'family_no_text
        '
        Me.family_no_text.Location = New System.Drawing.Point(412, 6)
        Me.family_no_text.Name = "family_no_text"
        Me.family_no_text.Size = New System.Drawing.Size(100, 19)
        Me.family_no_text.TabIndex = 3
        Me.family_no_text.Visible = False
        '
        'close_btn
        '
        Me.close_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.close_btn.ForeColor = System.Drawing.Color.Black
        Me.close_btn.Location = New System.Drawing.Point(630, 3)
        Me.close_btn.Name = "close_btn"
        Me.close_btn.Size = New System.Drawing.Size(89, 24)
        Me.close_btn.TabIndex = 2
        Me.close_btn.Text = "閉じる"
        Me.close_btn.UseVisualStyleBackColor = False
        '
        'title_label
        '
        Me.title_label.AutoSize = True
        Me.title_label.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.title_label.ForeColor = System.Drawing.Color.White
        Me.title_label.Location = New System.Drawing.Point(1, -1)
        Me.title_label.Name = "title_label"
        Me.title_label.Size = New System.Drawing.Size(0, 36)
        Me.title_label.TabIndex = 1
        '
        'FinassetyeartblBindingSource
        '
        Me.FinassetyeartblBindingSource.DataMember = "fin_assetyear_tbl"
        Me.FinassetyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'MoneyDataSet
        '
        Me.MoneyDataSet.DataSetName = "moneyDataSet"
        Me.MoneyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.finass_up_label5)
        Me.Panel2.Controls.Add(Me.increase_power_label)
        Me.Panel2.Controls.Add(Me.finass_up_label4)
        Me.Panel2.Controls.Add(Me.finass_up_label3)
        Me.Panel2.Controls.Add(Me.finass_up_label2)
        Me.Panel2.Controls.Add(Me.finass_up_label1)
        Me.Panel2.Controls.Add(Me.finass_val_label4)
        Me.Panel2.Controls.Add(Me.earning_power_label)
        Me.Panel2.Controls.Add(Me.finass_val_label3)
        Me.Panel2.Controls.Add(Me.finass_val_label2)
        Me.Panel2.Controls.Add(Me.finass_val_label1)
        Me.Panel2.Controls.Add(Me.earning_val_label)
        Me.Panel2.Controls.Add(Me.pay_all_label)
        Me.Panel2.Controls.Add(Me.damage_ins_val_label)
        Me.Panel2.Controls.Add(Me.life_ins_val_label)
        Me.Panel2.Controls.Add(Me.loan_val_label)
        Me.Panel2.Controls.Add(Me.leisure_val_label)
        Me.Panel2.Controls.Add(Me.durable_val_label)
        Me.Panel2.Controls.Add(Me.chimari_val_label)
        Me.Panel2.Controls.Add(Me.chiedu_val_label)
        Me.Panel2.Controls.Add(Me.vitality_power_label)
        Me.Panel2.Controls.Add(Me.housing_val_label)
        Me.Panel2.Controls.Add(Me.living_power_label)
        Me.Panel2.Controls.Add(Me.payment_val_label)
        Me.Panel2.Controls.Add(Me.protect_power_label1)
        Me.Panel2.Controls.Add(Me.tax_val_label)
        Me.Panel2.Controls.Add(Me.socins_val_label)
        Me.Panel2.Controls.Add(Me.income_all_label)
        Me.Panel2.Controls.Add(Me.income_power_label)
        Me.Panel2.Controls.Add(Me.anoinc_val_label)
        Me.Panel2.Controls.Add(Me.tmpinc_val_label)
        Me.Panel2.Controls.Add(Me.reint_val_label)
        Me.Panel2.Controls.Add(Me.priinc_val_label)
        Me.Panel2.Controls.Add(Me.cominc_val_label)
        Me.Panel2.Controls.Add(Me.pubinc_val_label)
        Me.Panel2.Controls.Add(Me.allinc_val_label2)
        Me.Panel2.Controls.Add(Me.allinc_val_label1)
        Me.Panel2.Controls.Add(Me.protect_power_label2)
        Me.Panel2.Controls.Add(Me.housing_up_label)
        Me.Panel2.Controls.Add(Me.allinc_up_label1)
        Me.Panel2.Controls.Add(Me.damage_ins_up_label)
        Me.Panel2.Controls.Add(Me.allinc_up_label2)
        Me.Panel2.Controls.Add(Me.life_ins_up_label)
        Me.Panel2.Controls.Add(Me.pubinc_up_label)
        Me.Panel2.Controls.Add(Me.loan_up_label)
        Me.Panel2.Controls.Add(Me.cominc_up_label)
        Me.Panel2.Controls.Add(Me.leisure_up_label)
        Me.Panel2.Controls.Add(Me.priinc_up_label)
        Me.Panel2.Controls.Add(Me.durable_up_label)
        Me.Panel2.Controls.Add(Me.reint_up_label)
        Me.Panel2.Controls.Add(Me.chimari_up_label)
        Me.Panel2.Controls.Add(Me.tmpinc_up_label)
        Me.Panel2.Controls.Add(Me.chiedu_up_label)
        Me.Panel2.Controls.Add(Me.anoinc_up_label)
        Me.Panel2.Controls.Add(Me.socins_up_label)
        Me.Panel2.Controls.Add(Me.tax_up_label)
        Me.Panel2.Controls.Add(Me.payment_up_label)
        Me.Panel2.Controls.Add(Me.finass_val_label5)
        Me.Panel2.Location = New System.Drawing.Point(2, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(221, 589)
        Me.Panel2.TabIndex = 8
        '
        'finass_up_label5
        '
        Me.finass_up_label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.finass_up_label5.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_up_label5.ForeColor = System.Drawing.Color.Transparent
        Me.finass_up_label5.Location = New System.Drawing.Point(177, 549)
        Me.finass_up_label5.Name = "finass_up_label5"
        Me.finass_up_label5.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.finass_up_label5.Size = New System.Drawing.Size(40, 20)
        Me.finass_up_label5.TabIndex = 55
        Me.finass_up_label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'increase_power_label
        '
        Me.increase_power_label.BackColor = System.Drawing.Color.Firebrick
        Me.increase_power_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.increase_power_label.ForeColor = System.Drawing.Color.White
        Me.increase_power_label.Location = New System.Drawing.Point(29, 469)
        Me.increase_power_label.Name = "increase_power_label"
        Me.increase_power_label.Padding = New System.Windows.Forms.Padding(5, 5, 0, 4)
        Me.increase_power_label.Size = New System.Drawing.Size(34, 100)
        Me.increase_power_label.TabIndex = 48
        Me.increase_power_label.Text = "殖やす力"
        Me.increase_power_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'finass_up_label4
        '
        Me.finass_up_label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.finass_up_label4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_up_label4.ForeColor = System.Drawing.Color.Transparent
        Me.finass_up_label4.Location = New System.Drawing.Point(177, 529)
        Me.finass_up_label4.Name = "finass_up_label4"
        Me.finass_up_label4.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.finass_up_label4.Size = New System.Drawing.Size(40, 20)
        Me.finass_up_label4.TabIndex = 53
        Me.finass_up_label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'finass_up_label3
        '
        Me.finass_up_label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.finass_up_label3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_up_label3.ForeColor = System.Drawing.Color.Transparent
        Me.finass_up_label3.Location = New System.Drawing.Point(177, 509)
        Me.finass_up_label3.Name = "finass_up_label3"
        Me.finass_up_label3.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.finass_up_label3.Size = New System.Drawing.Size(40, 20)
        Me.finass_up_label3.TabIndex = 52
        Me.finass_up_label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'finass_up_label2
        '
        Me.finass_up_label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.finass_up_label2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_up_label2.ForeColor = System.Drawing.Color.Transparent
        Me.finass_up_label2.Location = New System.Drawing.Point(177, 489)
        Me.finass_up_label2.Name = "finass_up_label2"
        Me.finass_up_label2.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.finass_up_label2.Size = New System.Drawing.Size(40, 20)
        Me.finass_up_label2.TabIndex = 51
        Me.finass_up_label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'finass_up_label1
        '
        Me.finass_up_label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.finass_up_label1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_up_label1.ForeColor = System.Drawing.Color.Transparent
        Me.finass_up_label1.Location = New System.Drawing.Point(177, 469)
        Me.finass_up_label1.Name = "finass_up_label1"
        Me.finass_up_label1.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.finass_up_label1.Size = New System.Drawing.Size(40, 20)
        Me.finass_up_label1.TabIndex = 50
        Me.finass_up_label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'finass_val_label4
        '
        Me.finass_val_label4.BackColor = System.Drawing.Color.Red
        Me.finass_val_label4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_val_label4.ForeColor = System.Drawing.Color.White
        Me.finass_val_label4.Location = New System.Drawing.Point(61, 529)
        Me.finass_val_label4.Name = "finass_val_label4"
        Me.finass_val_label4.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.finass_val_label4.Size = New System.Drawing.Size(122, 20)
        Me.finass_val_label4.TabIndex = 49
        Me.finass_val_label4.Text = "金融資産④利・配・単"
        '
        'earning_power_label
        '
        Me.earning_power_label.BackColor = System.Drawing.Color.Yellow
        Me.earning_power_label.Font = New System.Drawing.Font("MS UI Gothic", 6.0!)
        Me.earning_power_label.ForeColor = System.Drawing.Color.Black
        Me.earning_power_label.Location = New System.Drawing.Point(29, 449)
        Me.earning_power_label.Name = "earning_power_label"
        Me.earning_power_label.Padding = New System.Windows.Forms.Padding(0, 5, 0, 4)
        Me.earning_power_label.Size = New System.Drawing.Size(34, 20)
        Me.earning_power_label.TabIndex = 47
        Me.earning_power_label.Text = "貯める力"
        Me.earning_power_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'finass_val_label3
        '
        Me.finass_val_label3.BackColor = System.Drawing.Color.Red
        Me.finass_val_label3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_val_label3.ForeColor = System.Drawing.Color.White
        Me.finass_val_label3.Location = New System.Drawing.Point(61, 509)
        Me.finass_val_label3.Name = "finass_val_label3"
        Me.finass_val_label3.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.finass_val_label3.Size = New System.Drawing.Size(122, 20)
        Me.finass_val_label3.TabIndex = 45
        Me.finass_val_label3.Text = "金融資産③確実性元本"
        '
        'finass_val_label2
        '
        Me.finass_val_label2.BackColor = System.Drawing.Color.Red
        Me.finass_val_label2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_val_label2.ForeColor = System.Drawing.Color.White
        Me.finass_val_label2.Location = New System.Drawing.Point(61, 489)
        Me.finass_val_label2.Name = "finass_val_label2"
        Me.finass_val_label2.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.finass_val_label2.Size = New System.Drawing.Size(122, 20)
        Me.finass_val_label2.TabIndex = 43
        Me.finass_val_label2.Text = "金融資産②利殖性複利"
        '
        'finass_val_label1
        '
        Me.finass_val_label1.BackColor = System.Drawing.Color.Red
        Me.finass_val_label1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_val_label1.ForeColor = System.Drawing.Color.White
        Me.finass_val_label1.Location = New System.Drawing.Point(61, 469)
        Me.finass_val_label1.Name = "finass_val_label1"
        Me.finass_val_label1.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.finass_val_label1.Size = New System.Drawing.Size(122, 20)
        Me.finass_val_label1.TabIndex = 42
        Me.finass_val_label1.Text = "金融資産①換金性複利"
        '
        'earning_val_label
        '
        Me.earning_val_label.BackColor = System.Drawing.Color.Yellow
        Me.earning_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.earning_val_label.ForeColor = System.Drawing.Color.Black
        Me.earning_val_label.Location = New System.Drawing.Point(64, 449)
        Me.earning_val_label.Name = "earning_val_label"
        Me.earning_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.earning_val_label.Size = New System.Drawing.Size(155, 20)
        Me.earning_val_label.TabIndex = 41
        Me.earning_val_label.Text = "収入-支出"
        '
        'pay_all_label
        '
        Me.pay_all_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pay_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.pay_all_label.ForeColor = System.Drawing.Color.Black
        Me.pay_all_label.Location = New System.Drawing.Point(29, 429)
        Me.pay_all_label.Name = "pay_all_label"
        Me.pay_all_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.pay_all_label.Size = New System.Drawing.Size(190, 20)
        Me.pay_all_label.TabIndex = 40
        Me.pay_all_label.Text = "支 出 合 計"
        Me.pay_all_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'damage_ins_val_label
        '
        Me.damage_ins_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.damage_ins_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.damage_ins_val_label.ForeColor = System.Drawing.Color.Black
        Me.damage_ins_val_label.Location = New System.Drawing.Point(29, 409)
        Me.damage_ins_val_label.Name = "damage_ins_val_label"
        Me.damage_ins_val_label.Padding = New System.Windows.Forms.Padding(40, 5, 20, 4)
        Me.damage_ins_val_label.Size = New System.Drawing.Size(150, 20)
        Me.damage_ins_val_label.TabIndex = 39
        Me.damage_ins_val_label.Text = "損害保険料"
        '
        'life_ins_val_label
        '
        Me.life_ins_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.life_ins_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.life_ins_val_label.ForeColor = System.Drawing.Color.Black
        Me.life_ins_val_label.Location = New System.Drawing.Point(29, 389)
        Me.life_ins_val_label.Name = "life_ins_val_label"
        Me.life_ins_val_label.Padding = New System.Windows.Forms.Padding(40, 5, 20, 4)
        Me.life_ins_val_label.Size = New System.Drawing.Size(150, 20)
        Me.life_ins_val_label.TabIndex = 38
        Me.life_ins_val_label.Text = "生命保険料"
        '
        'loan_val_label
        '
        Me.loan_val_label.BackColor = System.Drawing.Color.White
        Me.loan_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.loan_val_label.ForeColor = System.Drawing.Color.Black
        Me.loan_val_label.Location = New System.Drawing.Point(29, 369)
        Me.loan_val_label.Name = "loan_val_label"
        Me.loan_val_label.Padding = New System.Windows.Forms.Padding(40, 5, 20, 4)
        Me.loan_val_label.Size = New System.Drawing.Size(150, 20)
        Me.loan_val_label.TabIndex = 37
        Me.loan_val_label.Text = "ローン"
        '
        'leisure_val_label
        '
        Me.leisure_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leisure_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.leisure_val_label.ForeColor = System.Drawing.Color.Black
        Me.leisure_val_label.Location = New System.Drawing.Point(64, 349)
        Me.leisure_val_label.Name = "leisure_val_label"
        Me.leisure_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.leisure_val_label.Size = New System.Drawing.Size(115, 20)
        Me.leisure_val_label.TabIndex = 36
        Me.leisure_val_label.Text = "レジャー費"
        '
        'durable_val_label
        '
        Me.durable_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.durable_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.durable_val_label.ForeColor = System.Drawing.Color.Black
        Me.durable_val_label.Location = New System.Drawing.Point(64, 329)
        Me.durable_val_label.Name = "durable_val_label"
        Me.durable_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.durable_val_label.Size = New System.Drawing.Size(115, 20)
        Me.durable_val_label.TabIndex = 35
        Me.durable_val_label.Text = "耐久財"
        '
        'chimari_val_label
        '
        Me.chimari_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chimari_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.chimari_val_label.ForeColor = System.Drawing.Color.Black
        Me.chimari_val_label.Location = New System.Drawing.Point(64, 309)
        Me.chimari_val_label.Name = "chimari_val_label"
        Me.chimari_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.chimari_val_label.Size = New System.Drawing.Size(115, 20)
        Me.chimari_val_label.TabIndex = 34
        Me.chimari_val_label.Text = "お子様への援助"
        '
        'chiedu_val_label
        '
        Me.chiedu_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chiedu_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.chiedu_val_label.ForeColor = System.Drawing.Color.Black
        Me.chiedu_val_label.Location = New System.Drawing.Point(64, 289)
        Me.chiedu_val_label.Name = "chiedu_val_label"
        Me.chiedu_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.chiedu_val_label.Size = New System.Drawing.Size(115, 20)
        Me.chiedu_val_label.TabIndex = 33
        Me.chiedu_val_label.Text = "教育費"
        '
        'vitality_power_label
        '
        Me.vitality_power_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.vitality_power_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.vitality_power_label.ForeColor = System.Drawing.Color.Black
        Me.vitality_power_label.Location = New System.Drawing.Point(0, 269)
        Me.vitality_power_label.Name = "vitality_power_label"
        Me.vitality_power_label.Padding = New System.Windows.Forms.Padding(0, 5, 0, 4)
        Me.vitality_power_label.Size = New System.Drawing.Size(63, 100)
        Me.vitality_power_label.TabIndex = 32
        Me.vitality_power_label.Text = "活きる力"
        Me.vitality_power_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'housing_val_label
        '
        Me.housing_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.housing_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.housing_val_label.ForeColor = System.Drawing.Color.Black
        Me.housing_val_label.Location = New System.Drawing.Point(64, 269)
        Me.housing_val_label.Name = "housing_val_label"
        Me.housing_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.housing_val_label.Size = New System.Drawing.Size(115, 20)
        Me.housing_val_label.TabIndex = 31
        Me.housing_val_label.Text = "住居費"
        '
        'living_power_label
        '
        Me.living_power_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.living_power_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.living_power_label.ForeColor = System.Drawing.Color.Black
        Me.living_power_label.Location = New System.Drawing.Point(0, 249)
        Me.living_power_label.Name = "living_power_label"
        Me.living_power_label.Padding = New System.Windows.Forms.Padding(0, 5, 0, 4)
        Me.living_power_label.Size = New System.Drawing.Size(63, 20)
        Me.living_power_label.TabIndex = 30
        Me.living_power_label.Text = "生きる力"
        Me.living_power_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'payment_val_label
        '
        Me.payment_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.payment_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.payment_val_label.ForeColor = System.Drawing.Color.Black
        Me.payment_val_label.Location = New System.Drawing.Point(64, 249)
        Me.payment_val_label.Name = "payment_val_label"
        Me.payment_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.payment_val_label.Size = New System.Drawing.Size(115, 20)
        Me.payment_val_label.TabIndex = 29
        Me.payment_val_label.Text = "基本生活費"
        '
        'protect_power_label1
        '
        Me.protect_power_label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.protect_power_label1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.protect_power_label1.ForeColor = System.Drawing.Color.Black
        Me.protect_power_label1.Location = New System.Drawing.Point(0, 29)
        Me.protect_power_label1.Name = "protect_power_label1"
        Me.protect_power_label1.Padding = New System.Windows.Forms.Padding(10, 4, 4, 4)
        Me.protect_power_label1.Size = New System.Drawing.Size(29, 220)
        Me.protect_power_label1.TabIndex = 28
        Me.protect_power_label1.Text = "守る力"
        Me.protect_power_label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tax_val_label
        '
        Me.tax_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tax_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.tax_val_label.ForeColor = System.Drawing.Color.Black
        Me.tax_val_label.Location = New System.Drawing.Point(29, 229)
        Me.tax_val_label.Name = "tax_val_label"
        Me.tax_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.tax_val_label.Size = New System.Drawing.Size(150, 20)
        Me.tax_val_label.TabIndex = 27
        Me.tax_val_label.Text = "税金"
        '
        'socins_val_label
        '
        Me.socins_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.socins_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.socins_val_label.ForeColor = System.Drawing.Color.Black
        Me.socins_val_label.Location = New System.Drawing.Point(29, 209)
        Me.socins_val_label.Name = "socins_val_label"
        Me.socins_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.socins_val_label.Size = New System.Drawing.Size(150, 20)
        Me.socins_val_label.TabIndex = 26
        Me.socins_val_label.Text = "社会保険"
        '
        'income_all_label
        '
        Me.income_all_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.income_all_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.income_all_label.ForeColor = System.Drawing.Color.Black
        Me.income_all_label.Location = New System.Drawing.Point(29, 189)
        Me.income_all_label.Name = "income_all_label"
        Me.income_all_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.income_all_label.Size = New System.Drawing.Size(190, 20)
        Me.income_all_label.TabIndex = 25
        Me.income_all_label.Text = "収 入 合 計"
        Me.income_all_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'income_power_label
        '
        Me.income_power_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.income_power_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.income_power_label.ForeColor = System.Drawing.Color.Black
        Me.income_power_label.Location = New System.Drawing.Point(29, 29)
        Me.income_power_label.Name = "income_power_label"
        Me.income_power_label.Padding = New System.Windows.Forms.Padding(5)
        Me.income_power_label.Size = New System.Drawing.Size(32, 160)
        Me.income_power_label.TabIndex = 24
        Me.income_power_label.Text = "稼ぐ力"
        Me.income_power_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'anoinc_val_label
        '
        Me.anoinc_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.anoinc_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.anoinc_val_label.ForeColor = System.Drawing.Color.Black
        Me.anoinc_val_label.Location = New System.Drawing.Point(62, 169)
        Me.anoinc_val_label.Name = "anoinc_val_label"
        Me.anoinc_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.anoinc_val_label.Size = New System.Drawing.Size(119, 20)
        Me.anoinc_val_label.TabIndex = 23
        Me.anoinc_val_label.Text = "その他収入"
        '
        'tmpinc_val_label
        '
        Me.tmpinc_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tmpinc_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.tmpinc_val_label.ForeColor = System.Drawing.Color.Black
        Me.tmpinc_val_label.Location = New System.Drawing.Point(62, 149)
        Me.tmpinc_val_label.Name = "tmpinc_val_label"
        Me.tmpinc_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.tmpinc_val_label.Size = New System.Drawing.Size(119, 20)
        Me.tmpinc_val_label.TabIndex = 22
        Me.tmpinc_val_label.Text = "一時的な所得収入"
        '
        'reint_val_label
        '
        Me.reint_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reint_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.reint_val_label.ForeColor = System.Drawing.Color.Black
        Me.reint_val_label.Location = New System.Drawing.Point(62, 129)
        Me.reint_val_label.Name = "reint_val_label"
        Me.reint_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.reint_val_label.Size = New System.Drawing.Size(119, 20)
        Me.reint_val_label.TabIndex = 21
        Me.reint_val_label.Text = "利子・配当・不動産収入"
        '
        'priinc_val_label
        '
        Me.priinc_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.priinc_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.priinc_val_label.ForeColor = System.Drawing.Color.Black
        Me.priinc_val_label.Location = New System.Drawing.Point(62, 89)
        Me.priinc_val_label.Name = "priinc_val_label"
        Me.priinc_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.priinc_val_label.Size = New System.Drawing.Size(119, 20)
        Me.priinc_val_label.TabIndex = 20
        Me.priinc_val_label.Text = "私的年金収入"
        '
        'cominc_val_label
        '
        Me.cominc_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cominc_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.cominc_val_label.ForeColor = System.Drawing.Color.Black
        Me.cominc_val_label.Location = New System.Drawing.Point(62, 109)
        Me.cominc_val_label.Name = "cominc_val_label"
        Me.cominc_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.cominc_val_label.Size = New System.Drawing.Size(119, 20)
        Me.cominc_val_label.TabIndex = 20
        Me.cominc_val_label.Text = "企業年金収入"
        '
        'pubinc_val_label
        '
        Me.pubinc_val_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pubinc_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.pubinc_val_label.ForeColor = System.Drawing.Color.Black
        Me.pubinc_val_label.Location = New System.Drawing.Point(62, 69)
        Me.pubinc_val_label.Name = "pubinc_val_label"
        Me.pubinc_val_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.pubinc_val_label.Size = New System.Drawing.Size(119, 20)
        Me.pubinc_val_label.TabIndex = 19
        Me.pubinc_val_label.Text = "公的年金収入"
        '
        'allinc_val_label2
        '
        Me.allinc_val_label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.allinc_val_label2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.allinc_val_label2.ForeColor = System.Drawing.Color.Black
        Me.allinc_val_label2.Location = New System.Drawing.Point(62, 49)
        Me.allinc_val_label2.Name = "allinc_val_label2"
        Me.allinc_val_label2.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.allinc_val_label2.Size = New System.Drawing.Size(119, 20)
        Me.allinc_val_label2.TabIndex = 18
        Me.allinc_val_label2.Text = "給与収入２"
        '
        'allinc_val_label1
        '
        Me.allinc_val_label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.allinc_val_label1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.allinc_val_label1.ForeColor = System.Drawing.Color.Black
        Me.allinc_val_label1.Location = New System.Drawing.Point(62, 29)
        Me.allinc_val_label1.Name = "allinc_val_label1"
        Me.allinc_val_label1.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.allinc_val_label1.Size = New System.Drawing.Size(119, 20)
        Me.allinc_val_label1.TabIndex = 17
        Me.allinc_val_label1.Text = "給与収入１"
        '
        'protect_power_label2
        '
        Me.protect_power_label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.protect_power_label2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.protect_power_label2.ForeColor = System.Drawing.Color.Black
        Me.protect_power_label2.Location = New System.Drawing.Point(0, 369)
        Me.protect_power_label2.Name = "protect_power_label2"
        Me.protect_power_label2.Padding = New System.Windows.Forms.Padding(10, 4, 4, 4)
        Me.protect_power_label2.Size = New System.Drawing.Size(29, 200)
        Me.protect_power_label2.TabIndex = 46
        Me.protect_power_label2.Text = "守る力"
        Me.protect_power_label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'housing_up_label
        '
        Me.housing_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.housing_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.housing_up_label.ForeColor = System.Drawing.Color.Black
        Me.housing_up_label.Location = New System.Drawing.Point(179, 269)
        Me.housing_up_label.Name = "housing_up_label"
        Me.housing_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.housing_up_label.Size = New System.Drawing.Size(40, 20)
        Me.housing_up_label.TabIndex = 31
        Me.housing_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'allinc_up_label1
        '
        Me.allinc_up_label1.BackColor = System.Drawing.Color.Yellow
        Me.allinc_up_label1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.allinc_up_label1.ForeColor = System.Drawing.Color.Black
        Me.allinc_up_label1.Location = New System.Drawing.Point(179, 29)
        Me.allinc_up_label1.Name = "allinc_up_label1"
        Me.allinc_up_label1.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.allinc_up_label1.Size = New System.Drawing.Size(40, 20)
        Me.allinc_up_label1.TabIndex = 17
        Me.allinc_up_label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'damage_ins_up_label
        '
        Me.damage_ins_up_label.BackColor = System.Drawing.Color.Red
        Me.damage_ins_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.damage_ins_up_label.ForeColor = System.Drawing.Color.Black
        Me.damage_ins_up_label.Location = New System.Drawing.Point(179, 409)
        Me.damage_ins_up_label.Name = "damage_ins_up_label"
        Me.damage_ins_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.damage_ins_up_label.Size = New System.Drawing.Size(40, 20)
        Me.damage_ins_up_label.TabIndex = 39
        Me.damage_ins_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'allinc_up_label2
        '
        Me.allinc_up_label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.allinc_up_label2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.allinc_up_label2.ForeColor = System.Drawing.Color.Black
        Me.allinc_up_label2.Location = New System.Drawing.Point(179, 49)
        Me.allinc_up_label2.Name = "allinc_up_label2"
        Me.allinc_up_label2.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.allinc_up_label2.Size = New System.Drawing.Size(40, 20)
        Me.allinc_up_label2.TabIndex = 18
        Me.allinc_up_label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'life_ins_up_label
        '
        Me.life_ins_up_label.BackColor = System.Drawing.Color.Red
        Me.life_ins_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.life_ins_up_label.ForeColor = System.Drawing.Color.Black
        Me.life_ins_up_label.Location = New System.Drawing.Point(179, 389)
        Me.life_ins_up_label.Name = "life_ins_up_label"
        Me.life_ins_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.life_ins_up_label.Size = New System.Drawing.Size(40, 20)
        Me.life_ins_up_label.TabIndex = 38
        Me.life_ins_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pubinc_up_label
        '
        Me.pubinc_up_label.BackColor = System.Drawing.Color.Yellow
        Me.pubinc_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.pubinc_up_label.ForeColor = System.Drawing.Color.Black
        Me.pubinc_up_label.Location = New System.Drawing.Point(179, 69)
        Me.pubinc_up_label.Name = "pubinc_up_label"
        Me.pubinc_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.pubinc_up_label.Size = New System.Drawing.Size(40, 20)
        Me.pubinc_up_label.TabIndex = 19
        Me.pubinc_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'loan_up_label
        '
        Me.loan_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.loan_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.loan_up_label.ForeColor = System.Drawing.Color.Black
        Me.loan_up_label.Location = New System.Drawing.Point(179, 369)
        Me.loan_up_label.Name = "loan_up_label"
        Me.loan_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.loan_up_label.Size = New System.Drawing.Size(40, 20)
        Me.loan_up_label.TabIndex = 37
        Me.loan_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cominc_up_label
        '
        Me.cominc_up_label.BackColor = System.Drawing.Color.Yellow
        Me.cominc_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.cominc_up_label.ForeColor = System.Drawing.Color.Black
        Me.cominc_up_label.Location = New System.Drawing.Point(179, 109)
        Me.cominc_up_label.Name = "cominc_up_label"
        Me.cominc_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.cominc_up_label.Size = New System.Drawing.Size(40, 20)
        Me.cominc_up_label.TabIndex = 20
        Me.cominc_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'leisure_up_label
        '
        Me.leisure_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.leisure_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.leisure_up_label.ForeColor = System.Drawing.Color.Black
        Me.leisure_up_label.Location = New System.Drawing.Point(179, 349)
        Me.leisure_up_label.Name = "leisure_up_label"
        Me.leisure_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.leisure_up_label.Size = New System.Drawing.Size(40, 20)
        Me.leisure_up_label.TabIndex = 36
        Me.leisure_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'priinc_up_label
        '
        Me.priinc_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.priinc_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.priinc_up_label.ForeColor = System.Drawing.Color.Black
        Me.priinc_up_label.Location = New System.Drawing.Point(179, 89)
        Me.priinc_up_label.Name = "priinc_up_label"
        Me.priinc_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.priinc_up_label.Size = New System.Drawing.Size(40, 20)
        Me.priinc_up_label.TabIndex = 20
        Me.priinc_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'durable_up_label
        '
        Me.durable_up_label.BackColor = System.Drawing.Color.Blue
        Me.durable_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.durable_up_label.ForeColor = System.Drawing.Color.Black
        Me.durable_up_label.Location = New System.Drawing.Point(179, 329)
        Me.durable_up_label.Name = "durable_up_label"
        Me.durable_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.durable_up_label.Size = New System.Drawing.Size(40, 20)
        Me.durable_up_label.TabIndex = 35
        Me.durable_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'reint_up_label
        '
        Me.reint_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reint_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.reint_up_label.ForeColor = System.Drawing.Color.Black
        Me.reint_up_label.Location = New System.Drawing.Point(179, 129)
        Me.reint_up_label.Name = "reint_up_label"
        Me.reint_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.reint_up_label.Size = New System.Drawing.Size(40, 20)
        Me.reint_up_label.TabIndex = 21
        Me.reint_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chimari_up_label
        '
        Me.chimari_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chimari_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.chimari_up_label.ForeColor = System.Drawing.Color.Black
        Me.chimari_up_label.Location = New System.Drawing.Point(179, 309)
        Me.chimari_up_label.Name = "chimari_up_label"
        Me.chimari_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.chimari_up_label.Size = New System.Drawing.Size(40, 20)
        Me.chimari_up_label.TabIndex = 34
        Me.chimari_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmpinc_up_label
        '
        Me.tmpinc_up_label.BackColor = System.Drawing.Color.Yellow
        Me.tmpinc_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.tmpinc_up_label.ForeColor = System.Drawing.Color.Black
        Me.tmpinc_up_label.Location = New System.Drawing.Point(179, 149)
        Me.tmpinc_up_label.Name = "tmpinc_up_label"
        Me.tmpinc_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.tmpinc_up_label.Size = New System.Drawing.Size(40, 20)
        Me.tmpinc_up_label.TabIndex = 22
        Me.tmpinc_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chiedu_up_label
        '
        Me.chiedu_up_label.BackColor = System.Drawing.Color.Blue
        Me.chiedu_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.chiedu_up_label.ForeColor = System.Drawing.Color.Black
        Me.chiedu_up_label.Location = New System.Drawing.Point(179, 289)
        Me.chiedu_up_label.Name = "chiedu_up_label"
        Me.chiedu_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.chiedu_up_label.Size = New System.Drawing.Size(40, 20)
        Me.chiedu_up_label.TabIndex = 33
        Me.chiedu_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'anoinc_up_label
        '
        Me.anoinc_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.anoinc_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.anoinc_up_label.ForeColor = System.Drawing.Color.Black
        Me.anoinc_up_label.Location = New System.Drawing.Point(179, 169)
        Me.anoinc_up_label.Name = "anoinc_up_label"
        Me.anoinc_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.anoinc_up_label.Size = New System.Drawing.Size(40, 20)
        Me.anoinc_up_label.TabIndex = 23
        Me.anoinc_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'socins_up_label
        '
        Me.socins_up_label.BackColor = System.Drawing.Color.Yellow
        Me.socins_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.socins_up_label.ForeColor = System.Drawing.Color.Black
        Me.socins_up_label.Location = New System.Drawing.Point(179, 209)
        Me.socins_up_label.Name = "socins_up_label"
        Me.socins_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.socins_up_label.Size = New System.Drawing.Size(40, 20)
        Me.socins_up_label.TabIndex = 26
        Me.socins_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tax_up_label
        '
        Me.tax_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tax_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.tax_up_label.ForeColor = System.Drawing.Color.Black
        Me.tax_up_label.Location = New System.Drawing.Point(179, 229)
        Me.tax_up_label.Name = "tax_up_label"
        Me.tax_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.tax_up_label.Size = New System.Drawing.Size(40, 20)
        Me.tax_up_label.TabIndex = 27
        Me.tax_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'payment_up_label
        '
        Me.payment_up_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.payment_up_label.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.payment_up_label.ForeColor = System.Drawing.Color.Black
        Me.payment_up_label.Location = New System.Drawing.Point(179, 249)
        Me.payment_up_label.Name = "payment_up_label"
        Me.payment_up_label.Padding = New System.Windows.Forms.Padding(1, 5, 1, 4)
        Me.payment_up_label.Size = New System.Drawing.Size(40, 20)
        Me.payment_up_label.TabIndex = 29
        Me.payment_up_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'finass_val_label5
        '
        Me.finass_val_label5.BackColor = System.Drawing.Color.Red
        Me.finass_val_label5.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.finass_val_label5.ForeColor = System.Drawing.Color.White
        Me.finass_val_label5.Location = New System.Drawing.Point(60, 549)
        Me.finass_val_label5.Name = "finass_val_label5"
        Me.finass_val_label5.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.finass_val_label5.Size = New System.Drawing.Size(122, 20)
        Me.finass_val_label5.TabIndex = 54
        Me.finass_val_label5.Text = "金融資産④利・配・累"
        '
        'main_age_panel
        '
        Me.main_age_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.main_age_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.main_age_panel.Controls.Add(Me.main_age_arrow_label)
        Me.main_age_panel.Controls.Add(Me.main_age_age_label)
        Me.main_age_panel.Controls.Add(Me.main_age_label)
        Me.main_age_panel.Location = New System.Drawing.Point(827, 37)
        Me.main_age_panel.Name = "main_age_panel"
        Me.main_age_panel.Size = New System.Drawing.Size(126, 30)
        Me.main_age_panel.TabIndex = 43
        '
        'main_age_arrow_label
        '
        Me.main_age_arrow_label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.main_age_arrow_label.ForeColor = System.Drawing.Color.Black
        Me.main_age_arrow_label.Location = New System.Drawing.Point(6, 6)
        Me.main_age_arrow_label.Name = "main_age_arrow_label"
        Me.main_age_arrow_label.Size = New System.Drawing.Size(22, 12)
        Me.main_age_arrow_label.TabIndex = 25
        Me.main_age_arrow_label.Text = "←"
        '
        'main_age_age_label
        '
        Me.main_age_age_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.main_age_age_label.ForeColor = System.Drawing.Color.Black
        Me.main_age_age_label.Location = New System.Drawing.Point(106, 12)
        Me.main_age_age_label.Name = "main_age_age_label"
        Me.main_age_age_label.Size = New System.Drawing.Size(22, 12)
        Me.main_age_age_label.TabIndex = 24
        Me.main_age_age_label.Text = "歳"
        '
        'main_age_label
        '
        Me.main_age_label.BackColor = System.Drawing.Color.IndianRed
        Me.main_age_label.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.main_age_label.ForeColor = System.Drawing.Color.Black
        Me.main_age_label.Location = New System.Drawing.Point(34, 0)
        Me.main_age_label.Name = "main_age_label"
        Me.main_age_label.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.main_age_label.Size = New System.Drawing.Size(66, 26)
        Me.main_age_label.TabIndex = 20
        Me.main_age_label.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'no1_now_panel
        '
        Me.no1_now_panel.BackColor = System.Drawing.Color.Red
        Me.no1_now_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.no1_now_panel.Controls.Add(Me.no1_now_no_label)
        Me.no1_now_panel.Controls.Add(Me.no1_now_unit_label)
        Me.no1_now_panel.Controls.Add(Me.no1_now_val_label)
        Me.no1_now_panel.ForeColor = System.Drawing.Color.White
        Me.no1_now_panel.Location = New System.Drawing.Point(827, 506)
        Me.no1_now_panel.Name = "no1_now_panel"
        Me.no1_now_panel.Size = New System.Drawing.Size(126, 20)
        Me.no1_now_panel.TabIndex = 44
        '
        'no1_now_no_label
        '
        Me.no1_now_no_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no1_now_no_label.ForeColor = System.Drawing.Color.White
        Me.no1_now_no_label.Location = New System.Drawing.Point(6, 1)
        Me.no1_now_no_label.Name = "no1_now_no_label"
        Me.no1_now_no_label.Size = New System.Drawing.Size(22, 12)
        Me.no1_now_no_label.TabIndex = 25
        Me.no1_now_no_label.Text = "①"
        '
        'no1_now_unit_label
        '
        Me.no1_now_unit_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no1_now_unit_label.ForeColor = System.Drawing.Color.White
        Me.no1_now_unit_label.Location = New System.Drawing.Point(90, 4)
        Me.no1_now_unit_label.Margin = New System.Windows.Forms.Padding(0)
        Me.no1_now_unit_label.Name = "no1_now_unit_label"
        Me.no1_now_unit_label.Size = New System.Drawing.Size(32, 20)
        Me.no1_now_unit_label.TabIndex = 24
        Me.no1_now_unit_label.Text = "万円"
        Me.no1_now_unit_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'no1_now_val_label
        '
        Me.no1_now_val_label.BackColor = System.Drawing.Color.Brown
        Me.no1_now_val_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no1_now_val_label.ForeColor = System.Drawing.Color.White
        Me.no1_now_val_label.Location = New System.Drawing.Point(34, -1)
        Me.no1_now_val_label.Name = "no1_now_val_label"
        Me.no1_now_val_label.Size = New System.Drawing.Size(54, 17)
        Me.no1_now_val_label.TabIndex = 20
        Me.no1_now_val_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'no2_now_panel
        '
        Me.no2_now_panel.BackColor = System.Drawing.Color.Red
        Me.no2_now_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.no2_now_panel.Controls.Add(Me.no2_now_no_label)
        Me.no2_now_panel.Controls.Add(Me.no2_now_unit_label)
        Me.no2_now_panel.Controls.Add(Me.no2_now_val_label)
        Me.no2_now_panel.ForeColor = System.Drawing.Color.White
        Me.no2_now_panel.Location = New System.Drawing.Point(827, 526)
        Me.no2_now_panel.Name = "no2_now_panel"
        Me.no2_now_panel.Size = New System.Drawing.Size(126, 20)
        Me.no2_now_panel.TabIndex = 45
        '
        'no2_now_no_label
        '
        Me.no2_now_no_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no2_now_no_label.ForeColor = System.Drawing.Color.White
        Me.no2_now_no_label.Location = New System.Drawing.Point(6, 1)
        Me.no2_now_no_label.Name = "no2_now_no_label"
        Me.no2_now_no_label.Size = New System.Drawing.Size(22, 12)
        Me.no2_now_no_label.TabIndex = 25
        Me.no2_now_no_label.Text = "②"
        '
        'no2_now_unit_label
        '
        Me.no2_now_unit_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no2_now_unit_label.ForeColor = System.Drawing.Color.White
        Me.no2_now_unit_label.Location = New System.Drawing.Point(90, 4)
        Me.no2_now_unit_label.Margin = New System.Windows.Forms.Padding(0)
        Me.no2_now_unit_label.Name = "no2_now_unit_label"
        Me.no2_now_unit_label.Size = New System.Drawing.Size(32, 20)
        Me.no2_now_unit_label.TabIndex = 24
        Me.no2_now_unit_label.Text = "万円"
        Me.no2_now_unit_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'no2_now_val_label
        '
        Me.no2_now_val_label.BackColor = System.Drawing.Color.Brown
        Me.no2_now_val_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no2_now_val_label.ForeColor = System.Drawing.Color.White
        Me.no2_now_val_label.Location = New System.Drawing.Point(34, -1)
        Me.no2_now_val_label.Name = "no2_now_val_label"
        Me.no2_now_val_label.Size = New System.Drawing.Size(54, 17)
        Me.no2_now_val_label.TabIndex = 20
        Me.no2_now_val_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'no3_now_panel
        '
        Me.no3_now_panel.BackColor = System.Drawing.Color.Red
        Me.no3_now_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.no3_now_panel.Controls.Add(Me.no3_now_no_label)
        Me.no3_now_panel.Controls.Add(Me.no3_now_unit_label)
        Me.no3_now_panel.Controls.Add(Me.no3_now_val_label)
        Me.no3_now_panel.ForeColor = System.Drawing.Color.White
        Me.no3_now_panel.Location = New System.Drawing.Point(827, 546)
        Me.no3_now_panel.Name = "no3_now_panel"
        Me.no3_now_panel.Size = New System.Drawing.Size(126, 20)
        Me.no3_now_panel.TabIndex = 46
        '
        'no3_now_no_label
        '
        Me.no3_now_no_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no3_now_no_label.ForeColor = System.Drawing.Color.White
        Me.no3_now_no_label.Location = New System.Drawing.Point(6, 1)
        Me.no3_now_no_label.Name = "no3_now_no_label"
        Me.no3_now_no_label.Size = New System.Drawing.Size(22, 12)
        Me.no3_now_no_label.TabIndex = 25
        Me.no3_now_no_label.Text = "③"
        '
        'no3_now_unit_label
        '
        Me.no3_now_unit_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no3_now_unit_label.ForeColor = System.Drawing.Color.White
        Me.no3_now_unit_label.Location = New System.Drawing.Point(90, 4)
        Me.no3_now_unit_label.Margin = New System.Windows.Forms.Padding(0)
        Me.no3_now_unit_label.Name = "no3_now_unit_label"
        Me.no3_now_unit_label.Size = New System.Drawing.Size(32, 20)
        Me.no3_now_unit_label.TabIndex = 24
        Me.no3_now_unit_label.Text = "万円"
        Me.no3_now_unit_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'no3_now_val_label
        '
        Me.no3_now_val_label.BackColor = System.Drawing.Color.Brown
        Me.no3_now_val_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no3_now_val_label.ForeColor = System.Drawing.Color.White
        Me.no3_now_val_label.Location = New System.Drawing.Point(34, -1)
        Me.no3_now_val_label.Name = "no3_now_val_label"
        Me.no3_now_val_label.Size = New System.Drawing.Size(54, 17)
        Me.no3_now_val_label.TabIndex = 20
        Me.no3_now_val_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'no4_now_panel
        '
        Me.no4_now_panel.BackColor = System.Drawing.Color.Red
        Me.no4_now_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.no4_now_panel.Controls.Add(Me.no4_now_no_label)
        Me.no4_now_panel.Controls.Add(Me.no4_now_unit_label)
        Me.no4_now_panel.Controls.Add(Me.no4_now_val_label)
        Me.no4_now_panel.ForeColor = System.Drawing.Color.White
        Me.no4_now_panel.Location = New System.Drawing.Point(827, 566)
        Me.no4_now_panel.Name = "no4_now_panel"
        Me.no4_now_panel.Size = New System.Drawing.Size(126, 20)
        Me.no4_now_panel.TabIndex = 47
        '
        'no4_now_no_label
        '
        Me.no4_now_no_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no4_now_no_label.ForeColor = System.Drawing.Color.White
        Me.no4_now_no_label.Location = New System.Drawing.Point(0, 1)
        Me.no4_now_no_label.Name = "no4_now_no_label"
        Me.no4_now_no_label.Size = New System.Drawing.Size(34, 12)
        Me.no4_now_no_label.TabIndex = 25
        Me.no4_now_no_label.Text = "④単"
        '
        'no4_now_unit_label
        '
        Me.no4_now_unit_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no4_now_unit_label.ForeColor = System.Drawing.Color.White
        Me.no4_now_unit_label.Location = New System.Drawing.Point(90, 4)
        Me.no4_now_unit_label.Margin = New System.Windows.Forms.Padding(0)
        Me.no4_now_unit_label.Name = "no4_now_unit_label"
        Me.no4_now_unit_label.Size = New System.Drawing.Size(32, 20)
        Me.no4_now_unit_label.TabIndex = 24
        Me.no4_now_unit_label.Text = "万円"
        Me.no4_now_unit_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'no4_now_val_label
        '
        Me.no4_now_val_label.BackColor = System.Drawing.Color.Brown
        Me.no4_now_val_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no4_now_val_label.ForeColor = System.Drawing.Color.White
        Me.no4_now_val_label.Location = New System.Drawing.Point(34, -1)
        Me.no4_now_val_label.Name = "no4_now_val_label"
        Me.no4_now_val_label.Size = New System.Drawing.Size(54, 17)
        Me.no4_now_val_label.TabIndex = 20
        Me.no4_now_val_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'data_control_panel
        '
        Me.data_control_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.data_control_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.data_control_panel.Controls.Add(Me.cash_move_help_label3)
        Me.data_control_panel.Controls.Add(Me.cash_move_help_label2)
        Me.data_control_panel.Controls.Add(Me.cash_move_help_label1)
        Me.data_control_panel.Controls.Add(Me.cash_move_help_label)
        Me.data_control_panel.Controls.Add(Me.back_btn)
        Me.data_control_panel.Controls.Add(Me.cont_move_btn)
        Me.data_control_panel.Controls.Add(Me.tmp_move_btn)
        Me.data_control_panel.Controls.Add(Me.cash_val_label)
        Me.data_control_panel.Controls.Add(Me.cash_val_text)
        Me.data_control_panel.Controls.Add(Me.cash_to_label)
        Me.data_control_panel.Controls.Add(Me.cash_to_combo)
        Me.data_control_panel.Controls.Add(Me.cash_from_label)
        Me.data_control_panel.Controls.Add(Me.cash_from_combo)
        Me.data_control_panel.Controls.Add(Me.cash_move_val_label)
        Me.data_control_panel.Location = New System.Drawing.Point(827, 73)
        Me.data_control_panel.Name = "data_control_panel"
        Me.data_control_panel.Size = New System.Drawing.Size(126, 431)
        Me.data_control_panel.TabIndex = 48
        '
        'cash_move_help_label3
        '
        Me.cash_move_help_label3.BackColor = System.Drawing.Color.IndianRed
        Me.cash_move_help_label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_move_help_label3.ForeColor = System.Drawing.Color.White
        Me.cash_move_help_label3.Location = New System.Drawing.Point(11, 356)
        Me.cash_move_help_label3.Name = "cash_move_help_label3"
        Me.cash_move_help_label3.Padding = New System.Windows.Forms.Padding(5)
        Me.cash_move_help_label3.Size = New System.Drawing.Size(97, 56)
        Me.cash_move_help_label3.TabIndex = 29
        Me.cash_move_help_label3.Text = "一時的な移動か、将来的に継続する移動かのボタンを選択"
        '
        'cash_move_help_label2
        '
        Me.cash_move_help_label2.BackColor = System.Drawing.Color.IndianRed
        Me.cash_move_help_label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_move_help_label2.ForeColor = System.Drawing.Color.White
        Me.cash_move_help_label2.Location = New System.Drawing.Point(11, 286)
        Me.cash_move_help_label2.Name = "cash_move_help_label2"
        Me.cash_move_help_label2.Padding = New System.Windows.Forms.Padding(5)
        Me.cash_move_help_label2.Size = New System.Drawing.Size(97, 63)
        Me.cash_move_help_label2.TabIndex = 28
        Me.cash_move_help_label2.Text = "次に移動したい箇所（～から～へ）を選択し、金額を設定"
        '
        'cash_move_help_label1
        '
        Me.cash_move_help_label1.BackColor = System.Drawing.Color.IndianRed
        Me.cash_move_help_label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_move_help_label1.ForeColor = System.Drawing.Color.White
        Me.cash_move_help_label1.Location = New System.Drawing.Point(11, 223)
        Me.cash_move_help_label1.Name = "cash_move_help_label1"
        Me.cash_move_help_label1.Padding = New System.Windows.Forms.Padding(5)
        Me.cash_move_help_label1.Size = New System.Drawing.Size(97, 57)
        Me.cash_move_help_label1.TabIndex = 27
        Me.cash_move_help_label1.Text = "まず資金移動したい年齢の金融資産のいずれかを選択"
        '
        'cash_move_help_label
        '
        Me.cash_move_help_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cash_move_help_label.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_move_help_label.ForeColor = System.Drawing.Color.Black
        Me.cash_move_help_label.Location = New System.Drawing.Point(4, 201)
        Me.cash_move_help_label.Margin = New System.Windows.Forms.Padding(0)
        Me.cash_move_help_label.Name = "cash_move_help_label"
        Me.cash_move_help_label.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.cash_move_help_label.Size = New System.Drawing.Size(114, 218)
        Me.cash_move_help_label.TabIndex = 26
        Me.cash_move_help_label.Text = "資金移動の使い方"
        Me.cash_move_help_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'back_btn
        '
        Me.back_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.back_btn.Location = New System.Drawing.Point(3, 172)
        Me.back_btn.Name = "back_btn"
        Me.back_btn.Size = New System.Drawing.Size(94, 20)
        Me.back_btn.TabIndex = 25
        Me.back_btn.Text = "ひとつ戻る"
        Me.back_btn.UseVisualStyleBackColor = False
        '
        'cont_move_btn
        '
        Me.cont_move_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cont_move_btn.Location = New System.Drawing.Point(3, 146)
        Me.cont_move_btn.Name = "cont_move_btn"
        Me.cont_move_btn.Size = New System.Drawing.Size(94, 20)
        Me.cont_move_btn.TabIndex = 25
        Me.cont_move_btn.Text = "継続的移動"
        Me.cont_move_btn.UseVisualStyleBackColor = False
        '
        'tmp_move_btn
        '
        Me.tmp_move_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tmp_move_btn.Location = New System.Drawing.Point(3, 121)
        Me.tmp_move_btn.Name = "tmp_move_btn"
        Me.tmp_move_btn.Size = New System.Drawing.Size(94, 20)
        Me.tmp_move_btn.TabIndex = 24
        Me.tmp_move_btn.Text = "一時的移動"
        Me.tmp_move_btn.UseVisualStyleBackColor = False
        '
        'cash_val_label
        '
        Me.cash_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_val_label.ForeColor = System.Drawing.Color.White
        Me.cash_val_label.Location = New System.Drawing.Point(71, 100)
        Me.cash_val_label.Name = "cash_val_label"
        Me.cash_val_label.Size = New System.Drawing.Size(49, 20)
        Me.cash_val_label.TabIndex = 23
        Me.cash_val_label.Text = "万円移動"
        '
        'cash_val_text
        '
        Me.cash_val_text.Location = New System.Drawing.Point(3, 94)
        Me.cash_val_text.Name = "cash_val_text"
        Me.cash_val_text.Size = New System.Drawing.Size(62, 19)
        Me.cash_val_text.TabIndex = 22
        '
        'cash_to_label
        '
        Me.cash_to_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_to_label.ForeColor = System.Drawing.Color.White
        Me.cash_to_label.Location = New System.Drawing.Point(73, 74)
        Me.cash_to_label.Name = "cash_to_label"
        Me.cash_to_label.Size = New System.Drawing.Size(24, 14)
        Me.cash_to_label.TabIndex = 10
        Me.cash_to_label.Text = "へ"
        '
        'cash_to_combo
        '
        Me.cash_to_combo.FormattingEnabled = True
        Me.cash_to_combo.Location = New System.Drawing.Point(3, 68)
        Me.cash_to_combo.Name = "cash_to_combo"
        Me.cash_to_combo.Size = New System.Drawing.Size(62, 20)
        Me.cash_to_combo.TabIndex = 9
        '
        'cash_from_label
        '
        Me.cash_from_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_from_label.ForeColor = System.Drawing.Color.White
        Me.cash_from_label.Location = New System.Drawing.Point(72, 47)
        Me.cash_from_label.Name = "cash_from_label"
        Me.cash_from_label.Size = New System.Drawing.Size(24, 14)
        Me.cash_from_label.TabIndex = 8
        Me.cash_from_label.Text = "から"
        '
        'cash_from_combo
        '
        Me.cash_from_combo.FormattingEnabled = True
        Me.cash_from_combo.Items.AddRange(New Object() {"①", "②", "③", "④"})
        Me.cash_from_combo.Location = New System.Drawing.Point(3, 41)
        Me.cash_from_combo.Name = "cash_from_combo"
        Me.cash_from_combo.Size = New System.Drawing.Size(62, 20)
        Me.cash_from_combo.TabIndex = 7
        '
        'cash_move_val_label
        '
        Me.cash_move_val_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cash_move_val_label.ForeColor = System.Drawing.Color.White
        Me.cash_move_val_label.Location = New System.Drawing.Point(33, 10)
        Me.cash_move_val_label.Name = "cash_move_val_label"
        Me.cash_move_val_label.Size = New System.Drawing.Size(49, 28)
        Me.cash_move_val_label.TabIndex = 6
        Me.cash_move_val_label.Text = "移動金額　（万円）"
        '
        'FampattblBindingSource
        '
        Me.FampattblBindingSource.DataMember = "fam_pat_tbl"
        Me.FampattblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fam_pat_tblTableAdapter
        '
        Me.Fam_pat_tblTableAdapter.ClearBeforeFill = True
        '
        'FamstrutblBindingSource
        '
        Me.FamstrutblBindingSource.DataMember = "fam_stru_tbl"
        Me.FamstrutblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Fam_stru_tblTableAdapter
        '
        Me.Fam_stru_tblTableAdapter.ClearBeforeFill = True
        '
        'AllincomeyeartblBindingSource
        '
        Me.AllincomeyeartblBindingSource.DataMember = "all_incomeyear_tbl"
        Me.AllincomeyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'All_incomeyear_tblTableAdapter
        '
        Me.All_incomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'OthincomeyeartblBindingSource
        '
        Me.OthincomeyeartblBindingSource.DataMember = "oth_incomeyear_tbl"
        Me.OthincomeyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Oth_incomeyear_tblTableAdapter
        '
        Me.Oth_incomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'ReinterdyeartblBindingSource
        '
        Me.ReinterdyeartblBindingSource.DataMember = "re_interdyear_tbl"
        Me.ReinterdyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Re_interdyear_tblTableAdapter
        '
        Me.Re_interdyear_tblTableAdapter.ClearBeforeFill = True
        '
        'TmpimcomeyeartblBindingSource
        '
        Me.TmpimcomeyeartblBindingSource.DataMember = "tmp_imcomeyear_tbl"
        Me.TmpimcomeyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Tmp_imcomeyear_tblTableAdapter
        '
        Me.Tmp_imcomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'AnoimcomeyeartblBindingSource
        '
        Me.AnoimcomeyeartblBindingSource.DataMember = "ano_imcomeyear_tbl"
        Me.AnoimcomeyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Ano_imcomeyear_tblTableAdapter
        '
        Me.Ano_imcomeyear_tblTableAdapter.ClearBeforeFill = True
        '
        'SocinsyeartblBindingSource
        '
        Me.SocinsyeartblBindingSource.DataMember = "soc_insyear_tbl"
        Me.SocinsyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Soc_insyear_tblTableAdapter
        '
        Me.Soc_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'TaxyeartblBindingSource
        '
        Me.TaxyeartblBindingSource.DataMember = "taxyear_tbl"
        Me.TaxyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Taxyear_tblTableAdapter
        '
        Me.Taxyear_tblTableAdapter.ClearBeforeFill = True
        '
        'PaymentyeartblBindingSource
        '
        Me.PaymentyeartblBindingSource.DataMember = "paymentyear_tbl"
        Me.PaymentyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Paymentyear_tblTableAdapter
        '
        Me.Paymentyear_tblTableAdapter.ClearBeforeFill = True
        '
        'SecondlifyeartblBindingSource
        '
        Me.SecondlifyeartblBindingSource.DataMember = "second_lifyear_tbl"
        Me.SecondlifyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Second_lifyear_tblTableAdapter
        '
        Me.Second_lifyear_tblTableAdapter.ClearBeforeFill = True
        '
        'HouseyeartblBindingSource
        '
        Me.HouseyeartblBindingSource.DataMember = "houseyear_tbl"
        Me.HouseyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Houseyear_tblTableAdapter
        '
        Me.Houseyear_tblTableAdapter.ClearBeforeFill = True
        '
        'ChildmaryeartblBindingSource
        '
        Me.ChildmaryeartblBindingSource.DataMember = "child_maryear_tbl"
        Me.ChildmaryeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_maryear_tblTableAdapter
        '
        Me.Child_maryear_tblTableAdapter.ClearBeforeFill = True
        '
        'ChildeduyeartblBindingSource
        '
        Me.ChildeduyeartblBindingSource.DataMember = "child_eduyear_tbl"
        Me.ChildeduyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_eduyear_tblTableAdapter
        '
        Me.Child_eduyear_tblTableAdapter.ClearBeforeFill = True
        '
        'DurablegoodsyeartblBindingSource
        '
        Me.DurablegoodsyeartblBindingSource.DataMember = "durable_goodsyear_tbl"
        Me.DurablegoodsyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Durable_goodsyear_tblTableAdapter
        '
        Me.Durable_goodsyear_tblTableAdapter.ClearBeforeFill = True
        '
        'LeisureyeartblBindingSource
        '
        Me.LeisureyeartblBindingSource.DataMember = "leisureyear_tbl"
        Me.LeisureyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Leisureyear_tblTableAdapter
        '
        Me.Leisureyear_tblTableAdapter.ClearBeforeFill = True
        '
        'LoanyeartblBindingSource
        '
        Me.LoanyeartblBindingSource.DataMember = "loanyear_tbl"
        Me.LoanyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Loanyear_tblTableAdapter
        '
        Me.Loanyear_tblTableAdapter.ClearBeforeFill = True
        '
        'LifeinsyeartblBindingSource
        '
        Me.LifeinsyeartblBindingSource.DataMember = "life_insyear_tbl"
        Me.LifeinsyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Life_insyear_tblTableAdapter
        '
        Me.Life_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'DamageinsyeartblBindingSource
        '
        Me.DamageinsyeartblBindingSource.DataMember = "damage_insyear_tbl"
        Me.DamageinsyeartblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Damage_insyear_tblTableAdapter
        '
        Me.Damage_insyear_tblTableAdapter.ClearBeforeFill = True
        '
        'Fin_assetyear_tblTableAdapter
        '
        Me.Fin_assetyear_tblTableAdapter.ClearBeforeFill = True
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
        'AllincometblBindingSource
        '
        Me.AllincometblBindingSource.DataMember = "all_income_tbl"
        Me.AllincometblBindingSource.DataSource = Me.MoneyDataSet
        '
        'All_income_tblTableAdapter
        '
        Me.All_income_tblTableAdapter.ClearBeforeFill = True
        '
        'IncreasebudgetintblBindingSource
        '
        Me.IncreasebudgetintblBindingSource.DataMember = "increase_budget_in_tbl"
        Me.IncreasebudgetintblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Increase_budget_in_tblTableAdapter
        '
        Me.Increase_budget_in_tblTableAdapter.ClearBeforeFill = True
        '
        'IncreasebudgetpaytblBindingSource
        '
        Me.IncreasebudgetpaytblBindingSource.DataMember = "increase_budget_pay_tbl"
        Me.IncreasebudgetpaytblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Increase_budget_pay_tblTableAdapter
        '
        Me.Increase_budget_pay_tblTableAdapter.ClearBeforeFill = True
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
        'IncreasebudgetdeptblBindingSource
        '
        Me.IncreasebudgetdeptblBindingSource.DataMember = "increase_budget_dep_tbl"
        Me.IncreasebudgetdeptblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Increase_budget_dep_tblTableAdapter
        '
        Me.Increase_budget_dep_tblTableAdapter.ClearBeforeFill = True
        '
        'Finassettbl1BindingSource
        '
        Me.Finassettbl1BindingSource.DataMember = "fin_asset_tbl1"
        Me.Finassettbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Fin_asset_tbl1TableAdapter
        '
        Me.Fin_asset_tbl1TableAdapter.ClearBeforeFill = True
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
        'no5_now_panel
        '
        Me.no5_now_panel.BackColor = System.Drawing.Color.Red
        Me.no5_now_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.no5_now_panel.Controls.Add(Me.no5_now_no_label)
        Me.no5_now_panel.Controls.Add(Me.no5_now_unit_label)
        Me.no5_now_panel.Controls.Add(Me.no5_now_val_label)
        Me.no5_now_panel.ForeColor = System.Drawing.Color.White
        Me.no5_now_panel.Location = New System.Drawing.Point(827, 586)
        Me.no5_now_panel.Name = "no5_now_panel"
        Me.no5_now_panel.Size = New System.Drawing.Size(126, 20)
        Me.no5_now_panel.TabIndex = 49
        '
        'no5_now_no_label
        '
        Me.no5_now_no_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no5_now_no_label.ForeColor = System.Drawing.Color.White
        Me.no5_now_no_label.Location = New System.Drawing.Point(0, 1)
        Me.no5_now_no_label.Name = "no5_now_no_label"
        Me.no5_now_no_label.Size = New System.Drawing.Size(34, 12)
        Me.no5_now_no_label.TabIndex = 25
        Me.no5_now_no_label.Text = "④累"
        '
        'no5_now_unit_label
        '
        Me.no5_now_unit_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no5_now_unit_label.ForeColor = System.Drawing.Color.White
        Me.no5_now_unit_label.Location = New System.Drawing.Point(90, 4)
        Me.no5_now_unit_label.Margin = New System.Windows.Forms.Padding(0)
        Me.no5_now_unit_label.Name = "no5_now_unit_label"
        Me.no5_now_unit_label.Size = New System.Drawing.Size(32, 20)
        Me.no5_now_unit_label.TabIndex = 24
        Me.no5_now_unit_label.Text = "万円"
        Me.no5_now_unit_label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'no5_now_val_label
        '
        Me.no5_now_val_label.BackColor = System.Drawing.Color.Brown
        Me.no5_now_val_label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.no5_now_val_label.ForeColor = System.Drawing.Color.White
        Me.no5_now_val_label.Location = New System.Drawing.Point(34, -1)
        Me.no5_now_val_label.Name = "no5_now_val_label"
        Me.no5_now_val_label.Size = New System.Drawing.Size(54, 17)
        Me.no5_now_val_label.TabIndex = 20
        Me.no5_now_val_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(957, 627)
        Me.Controls.Add(Me.data_control_panel)
        Me.Controls.Add(Me.no5_now_panel)
        Me.Controls.Add(Me.no4_now_panel)
        Me.Controls.Add(Me.no3_now_panel)
        Me.Controls.Add(Me.no2_now_panel)
        Me.Controls.Add(Me.no1_now_panel)
        Me.Controls.Add(Me.main_age_panel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.title_panel)
        Me.Controls.Add(Me.dg_f)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form21"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MONEY BALANCE PLANNING"
        Me.TopMost = True
        CType(Me.dg_f, System.ComponentModel.ISupportInitialize).EndInit()
        Me.title_panel.ResumeLayout(False)
        Me.title_panel.PerformLayout()
        CType(Me.FinassetyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.main_age_panel.ResumeLayout(False)
        Me.no1_now_panel.ResumeLayout(False)
        Me.no2_now_panel.ResumeLayout(False)
        Me.no3_now_panel.ResumeLayout(False)
        Me.no4_now_panel.ResumeLayout(False)
        Me.data_control_panel.ResumeLayout(False)
        Me.data_control_panel.PerformLayout()
        CType(Me.FampattblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamstrutblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllincomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OthincomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReinterdyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TmpimcomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnoimcomeyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SocinsyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondlifyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HouseyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildmaryeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildeduyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DurablegoodsyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeisureyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoanyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LifeinsyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DamageinsyeartblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromtotblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllincometblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncreasebudgetintblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncreasebudgetpaytblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SocinstblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxtblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncreasebudgetdeptblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Finassettbl1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fampattblf1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.no5_now_panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
