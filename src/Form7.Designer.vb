Partial Class Form7
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.deposi_up_per1 = New System.Windows.Forms.TextBox
        Me.IncreasebudgetdeptblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MoneyDataSet = New MONEY_BALANCE_PLANNING.moneyDataSet
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.education_up_per = New System.Windows.Forms.TextBox
        Me.IncreasebudgetpaytblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.housing_up_per = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.payment_up_per = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.ano_ins_up_per = New System.Windows.Forms.TextBox
        Me.IncreasebudgetintblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.re_interd_up_per = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel136 = New System.Windows.Forms.Panel
        Me.oth_inc_up_per1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.window_close_btn = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tmp_inc_up_per = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.deposi_up_per2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.deposi_up_per3 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.family_no_text = New System.Windows.Forms.TextBox
        Me.fami_pat_no_text = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.dis_deposi_up_per1 = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.eme_deposi_up_per1 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.durable_goods_up_per = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.leisure_up_per = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.disp_up_per = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.oth_inc_up_per3 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.oth_inc_up_per2 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.death_arrd_up_per = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.IncreasebudgetaintblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Increase_budget_pay_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter
        Me.Increase_budget_dep_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_dep_tblTableAdapter
        Me.TableAdapterManager1 = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager
        Me.Increase_budget_ain_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_ain_tblTableAdapter
        Me.Increase_budget_in_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_in_tblTableAdapter
        Me.Panel46.SuspendLayout()
        CType(Me.IncreasebudgetdeptblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel40.SuspendLayout()
        CType(Me.IncreasebudgetpaytblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel34.SuspendLayout()
        CType(Me.IncreasebudgetintblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        Me.Panel136.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.IncreasebudgetaintblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel46.Controls.Add(Me.deposi_up_per1)
        Me.Panel46.Controls.Add(Me.Label59)
        Me.Panel46.Controls.Add(Me.Label61)
        Me.Panel46.Controls.Add(Me.Label62)
        Me.Panel46.Controls.Add(Me.Label63)
        Me.Panel46.Controls.Add(Me.Label64)
        Me.Panel46.Location = New System.Drawing.Point(2, 413)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(414, 32)
        Me.Panel46.TabIndex = 211
        '
        'deposi_up_per1
        '
        Me.deposi_up_per1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetdeptblBindingSource, "deposi_up_per1", True))
        Me.deposi_up_per1.Location = New System.Drawing.Point(319, 5)
        Me.deposi_up_per1.Name = "deposi_up_per1"
        Me.deposi_up_per1.Size = New System.Drawing.Size(65, 19)
        Me.deposi_up_per1.TabIndex = 21
        '
        'IncreasebudgetdeptblBindingSource
        '
        Me.IncreasebudgetdeptblBindingSource.DataMember = "increase_budget_dep_tbl"
        Me.IncreasebudgetdeptblBindingSource.DataSource = Me.MoneyDataSet
        '
        'MoneyDataSet
        '
        Me.MoneyDataSet.DataSetName = "moneyDataSet"
        Me.MoneyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(392, 4)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 19)
        Me.Label59.TabIndex = 59
        Me.Label59.Text = "％"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(63, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label61.Size = New System.Drawing.Size(72, 28)
        Me.Label61.TabIndex = 48
        Me.Label61.Text = "金融資産①"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(143, 5)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(167, 19)
        Me.Label62.TabIndex = 47
        Me.Label62.Text = "金融資産①（換金性）の複利利率"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(3, 5)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(56, 19)
        Me.Label63.TabIndex = 46
        Me.Label63.Text = "貯蓄"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(316, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label64.Size = New System.Drawing.Size(72, 28)
        Me.Label64.TabIndex = 41
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.education_up_per)
        Me.Panel40.Controls.Add(Me.Label41)
        Me.Panel40.Controls.Add(Me.Label43)
        Me.Panel40.Controls.Add(Me.Label44)
        Me.Panel40.Controls.Add(Me.Label45)
        Me.Panel40.Controls.Add(Me.Label46)
        Me.Panel40.Location = New System.Drawing.Point(1, 276)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(414, 32)
        Me.Panel40.TabIndex = 208
        '
        'education_up_per
        '
        Me.education_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetpaytblBindingSource, "education_up_per", True))
        Me.education_up_per.Location = New System.Drawing.Point(319, 5)
        Me.education_up_per.Name = "education_up_per"
        Me.education_up_per.Size = New System.Drawing.Size(65, 19)
        Me.education_up_per.TabIndex = 18
        '
        'IncreasebudgetpaytblBindingSource
        '
        Me.IncreasebudgetpaytblBindingSource.DataMember = "increase_budget_pay_tbl"
        Me.IncreasebudgetpaytblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(392, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(13, 19)
        Me.Label41.TabIndex = 59
        Me.Label41.Text = "％"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(63, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label43.Size = New System.Drawing.Size(72, 28)
        Me.Label43.TabIndex = 48
        Me.Label43.Text = "教育費"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(143, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(167, 19)
        Me.Label44.TabIndex = 47
        Me.Label44.Text = "教育費の上昇率"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(3, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 19)
        Me.Label45.TabIndex = 46
        Me.Label45.Text = "支　出"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(316, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label46.Size = New System.Drawing.Size(72, 28)
        Me.Label46.TabIndex = 41
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.housing_up_per)
        Me.Panel38.Controls.Add(Me.Label35)
        Me.Panel38.Controls.Add(Me.Label37)
        Me.Panel38.Controls.Add(Me.Label38)
        Me.Panel38.Controls.Add(Me.Label39)
        Me.Panel38.Controls.Add(Me.Label40)
        Me.Panel38.Location = New System.Drawing.Point(1, 243)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(414, 32)
        Me.Panel38.TabIndex = 207
        '
        'housing_up_per
        '
        Me.housing_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetpaytblBindingSource, "housing_up_per", True))
        Me.housing_up_per.Location = New System.Drawing.Point(319, 5)
        Me.housing_up_per.Name = "housing_up_per"
        Me.housing_up_per.Size = New System.Drawing.Size(65, 19)
        Me.housing_up_per.TabIndex = 17
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(392, 4)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 19)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "％"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(63, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label37.Size = New System.Drawing.Size(72, 28)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "住居費"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(143, 5)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(167, 19)
        Me.Label38.TabIndex = 47
        Me.Label38.Text = "住居費の上昇率"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(3, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 19)
        Me.Label39.TabIndex = 46
        Me.Label39.Text = "支　出"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(316, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label40.Size = New System.Drawing.Size(72, 28)
        Me.Label40.TabIndex = 41
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.payment_up_per)
        Me.Panel36.Controls.Add(Me.Label34)
        Me.Panel36.Controls.Add(Me.Label29)
        Me.Panel36.Controls.Add(Me.Label31)
        Me.Panel36.Controls.Add(Me.Label32)
        Me.Panel36.Controls.Add(Me.Label33)
        Me.Panel36.Location = New System.Drawing.Point(1, 210)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(414, 32)
        Me.Panel36.TabIndex = 206
        '
        'payment_up_per
        '
        Me.payment_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetpaytblBindingSource, "payment_up_per", True))
        Me.payment_up_per.Location = New System.Drawing.Point(319, 5)
        Me.payment_up_per.Name = "payment_up_per"
        Me.payment_up_per.Size = New System.Drawing.Size(65, 19)
        Me.payment_up_per.TabIndex = 16
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(392, 4)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 19)
        Me.Label34.TabIndex = 59
        Me.Label34.Text = "％"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(63, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label29.Size = New System.Drawing.Size(72, 28)
        Me.Label29.TabIndex = 48
        Me.Label29.Text = "基本生活費"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(143, 5)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(167, 19)
        Me.Label31.TabIndex = 47
        Me.Label31.Text = "基本生活費の上昇率"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(3, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 19)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "支　出"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(316, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label33.Size = New System.Drawing.Size(72, 28)
        Me.Label33.TabIndex = 41
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.ano_ins_up_per)
        Me.Panel34.Controls.Add(Me.Label27)
        Me.Panel34.Controls.Add(Me.Label22)
        Me.Panel34.Controls.Add(Me.Label23)
        Me.Panel34.Controls.Add(Me.Label24)
        Me.Panel34.Controls.Add(Me.Label25)
        Me.Panel34.Location = New System.Drawing.Point(1, 165)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(414, 32)
        Me.Panel34.TabIndex = 205
        '
        'ano_ins_up_per
        '
        Me.ano_ins_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetintblBindingSource, "ano_inc_up_per", True))
        Me.ano_ins_up_per.Location = New System.Drawing.Point(319, 5)
        Me.ano_ins_up_per.Name = "ano_ins_up_per"
        Me.ano_ins_up_per.Size = New System.Drawing.Size(65, 19)
        Me.ano_ins_up_per.TabIndex = 15
        '
        'IncreasebudgetintblBindingSource
        '
        Me.IncreasebudgetintblBindingSource.DataMember = "increase_budget_in_tbl"
        Me.IncreasebudgetintblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(392, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 19)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "％"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(63, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label22.Size = New System.Drawing.Size(72, 28)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "その他収入"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(143, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(167, 19)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "その他収入の上昇率"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(3, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 19)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "収　入"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(316, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label25.Size = New System.Drawing.Size(72, 28)
        Me.Label25.TabIndex = 41
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.re_interd_up_per)
        Me.Panel32.Controls.Add(Me.Label26)
        Me.Panel32.Controls.Add(Me.Label17)
        Me.Panel32.Controls.Add(Me.Label18)
        Me.Panel32.Controls.Add(Me.Label19)
        Me.Panel32.Controls.Add(Me.Label20)
        Me.Panel32.Location = New System.Drawing.Point(1, 99)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(414, 32)
        Me.Panel32.TabIndex = 203
        '
        're_interd_up_per
        '
        Me.re_interd_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetintblBindingSource, "re_interd_up_per", True))
        Me.re_interd_up_per.Location = New System.Drawing.Point(319, 5)
        Me.re_interd_up_per.Name = "re_interd_up_per"
        Me.re_interd_up_per.Size = New System.Drawing.Size(65, 19)
        Me.re_interd_up_per.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(392, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 19)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "％"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(63, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label17.Size = New System.Drawing.Size(72, 28)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "利子・配当・不動産"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(143, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(167, 19)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "利子・配当・不動産の上昇率"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(3, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 19)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "収　入"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(316, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label20.Size = New System.Drawing.Size(72, 28)
        Me.Label20.TabIndex = 41
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel136.Controls.Add(Me.oth_inc_up_per1)
        Me.Panel136.Controls.Add(Me.Label13)
        Me.Panel136.Controls.Add(Me.Label12)
        Me.Panel136.Controls.Add(Me.Label15)
        Me.Panel136.Controls.Add(Me.Label98)
        Me.Panel136.Controls.Add(Me.Label103)
        Me.Panel136.Location = New System.Drawing.Point(1, 0)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(414, 32)
        Me.Panel136.TabIndex = 200
        '
        'oth_inc_up_per1
        '
        Me.oth_inc_up_per1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetintblBindingSource, "oth_inc_up_per1", True))
        Me.oth_inc_up_per1.Location = New System.Drawing.Point(319, 5)
        Me.oth_inc_up_per1.Name = "oth_inc_up_per1"
        Me.oth_inc_up_per1.Size = New System.Drawing.Size(65, 19)
        Me.oth_inc_up_per1.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(63, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label13.Size = New System.Drawing.Size(72, 28)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "公的年金収入"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(143, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(167, 19)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "公的年金収入の上昇率"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(392, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 19)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "％"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(3, 5)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(56, 19)
        Me.Label98.TabIndex = 46
        Me.Label98.Text = "収　入"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(316, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label103.Size = New System.Drawing.Size(72, 28)
        Me.Label103.TabIndex = 41
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'window_close_btn
        '
        Me.window_close_btn.Location = New System.Drawing.Point(341, 486)
        Me.window_close_btn.Name = "window_close_btn"
        Me.window_close_btn.Size = New System.Drawing.Size(75, 23)
        Me.window_close_btn.TabIndex = 77
        Me.window_close_btn.Text = "閉じる"
        Me.window_close_btn.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.tmp_inc_up_per)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(1, 132)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(414, 32)
        Me.Panel1.TabIndex = 204
        '
        'tmp_inc_up_per
        '
        Me.tmp_inc_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetintblBindingSource, "tmp_inc_up_per", True))
        Me.tmp_inc_up_per.Location = New System.Drawing.Point(319, 5)
        Me.tmp_inc_up_per.Name = "tmp_inc_up_per"
        Me.tmp_inc_up_per.Size = New System.Drawing.Size(65, 19)
        Me.tmp_inc_up_per.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(392, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 19)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "％"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(63, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label2.Size = New System.Drawing.Size(72, 28)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "一時的収入"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(143, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 19)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "一時的な収入の上昇率"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 19)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "収　入"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(316, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label5.Size = New System.Drawing.Size(72, 28)
        Me.Label5.TabIndex = 41
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.deposi_up_per2)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Location = New System.Drawing.Point(2, 449)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(414, 32)
        Me.Panel3.TabIndex = 212
        '
        'deposi_up_per2
        '
        Me.deposi_up_per2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetdeptblBindingSource, "deposi_up_per2", True))
        Me.deposi_up_per2.Location = New System.Drawing.Point(319, 5)
        Me.deposi_up_per2.Name = "deposi_up_per2"
        Me.deposi_up_per2.Size = New System.Drawing.Size(65, 19)
        Me.deposi_up_per2.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(392, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 19)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "％"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(63, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label14.Size = New System.Drawing.Size(72, 28)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "金融資産②"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(143, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(167, 19)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "金融資産②（利殖性）の複利利率"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(3, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 19)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "貯蓄"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(316, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label28.Size = New System.Drawing.Size(72, 28)
        Me.Label28.TabIndex = 41
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.deposi_up_per3)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.Label48)
        Me.Panel4.Controls.Add(Me.Label54)
        Me.Panel4.Location = New System.Drawing.Point(2, 485)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(414, 32)
        Me.Panel4.TabIndex = 213
        '
        'deposi_up_per3
        '
        Me.deposi_up_per3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetdeptblBindingSource, "deposi_up_per3", True))
        Me.deposi_up_per3.Location = New System.Drawing.Point(319, 5)
        Me.deposi_up_per3.Name = "deposi_up_per3"
        Me.deposi_up_per3.Size = New System.Drawing.Size(65, 19)
        Me.deposi_up_per3.TabIndex = 23
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(392, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 19)
        Me.Label30.TabIndex = 59
        Me.Label30.Text = "％"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(63, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label36.Size = New System.Drawing.Size(72, 28)
        Me.Label36.TabIndex = 48
        Me.Label36.Text = "金融資産③"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(143, 5)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(167, 19)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "金融資産③（確実性）の単利利率"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(3, 5)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(56, 19)
        Me.Label48.TabIndex = 46
        Me.Label48.Text = "貯蓄"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(316, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label54.Size = New System.Drawing.Size(72, 28)
        Me.Label54.TabIndex = 41
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'family_no_text
        '
        Me.family_no_text.Location = New System.Drawing.Point(12, 490)
        Me.family_no_text.Name = "family_no_text"
        Me.family_no_text.Size = New System.Drawing.Size(100, 19)
        Me.family_no_text.TabIndex = 78
        Me.family_no_text.Visible = False
        '
        'fami_pat_no_text
        '
        Me.fami_pat_no_text.Location = New System.Drawing.Point(127, 490)
        Me.fami_pat_no_text.Name = "fami_pat_no_text"
        Me.fami_pat_no_text.Size = New System.Drawing.Size(100, 19)
        Me.fami_pat_no_text.TabIndex = 79
        Me.fami_pat_no_text.Visible = False
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.Label113)
        Me.Panel6.Controls.Add(Me.Label112)
        Me.Panel6.Controls.Add(Me.Panel15)
        Me.Panel6.Controls.Add(Me.Panel12)
        Me.Panel6.Controls.Add(Me.Label111)
        Me.Panel6.Controls.Add(Me.Panel4)
        Me.Panel6.Controls.Add(Me.Panel46)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Controls.Add(Me.Panel136)
        Me.Panel6.Controls.Add(Me.Panel40)
        Me.Panel6.Controls.Add(Me.Panel44)
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.Panel32)
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Panel38)
        Me.Panel6.Controls.Add(Me.Panel34)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.Panel36)
        Me.Panel6.Location = New System.Drawing.Point(1, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(436, 468)
        Me.Panel6.TabIndex = 1
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(7, 670)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(53, 12)
        Me.Label113.TabIndex = 87
        Me.Label113.Text = "就労不能"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(8, 601)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(39, 12)
        Me.Label112.TabIndex = 86
        Me.Label112.Text = "万が一"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.dis_deposi_up_per1)
        Me.Panel15.Controls.Add(Me.Label106)
        Me.Panel15.Controls.Add(Me.Label107)
        Me.Panel15.Controls.Add(Me.Label108)
        Me.Panel15.Controls.Add(Me.Label109)
        Me.Panel15.Controls.Add(Me.Label110)
        Me.Panel15.Location = New System.Drawing.Point(4, 691)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(414, 32)
        Me.Panel15.TabIndex = 248
        '
        'dis_deposi_up_per1
        '
        Me.dis_deposi_up_per1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetdeptblBindingSource, "dis_deposi_up_per1", True))
        Me.dis_deposi_up_per1.Location = New System.Drawing.Point(319, 5)
        Me.dis_deposi_up_per1.Name = "dis_deposi_up_per1"
        Me.dis_deposi_up_per1.Size = New System.Drawing.Size(65, 19)
        Me.dis_deposi_up_per1.TabIndex = 29
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(392, 4)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(13, 19)
        Me.Label106.TabIndex = 59
        Me.Label106.Text = "％"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(63, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label107.Size = New System.Drawing.Size(72, 28)
        Me.Label107.TabIndex = 48
        Me.Label107.Text = "金融資産"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(143, 5)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(167, 19)
        Me.Label108.TabIndex = 47
        Me.Label108.Text = "一時金換算の単利利率"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(3, 5)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(56, 19)
        Me.Label109.TabIndex = 46
        Me.Label109.Text = "貯蓄"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(316, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label110.Size = New System.Drawing.Size(72, 28)
        Me.Label110.TabIndex = 41
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.eme_deposi_up_per1)
        Me.Panel12.Controls.Add(Me.Label89)
        Me.Panel12.Controls.Add(Me.Label90)
        Me.Panel12.Controls.Add(Me.Label91)
        Me.Panel12.Controls.Add(Me.Label92)
        Me.Panel12.Controls.Add(Me.Label93)
        Me.Panel12.Location = New System.Drawing.Point(4, 621)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(414, 32)
        Me.Panel12.TabIndex = 216
        '
        'eme_deposi_up_per1
        '
        Me.eme_deposi_up_per1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetdeptblBindingSource, "eme_deposi_up_per1", True))
        Me.eme_deposi_up_per1.Location = New System.Drawing.Point(319, 5)
        Me.eme_deposi_up_per1.Name = "eme_deposi_up_per1"
        Me.eme_deposi_up_per1.Size = New System.Drawing.Size(65, 19)
        Me.eme_deposi_up_per1.TabIndex = 26
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(392, 4)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(13, 19)
        Me.Label89.TabIndex = 59
        Me.Label89.Text = "％"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(63, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label90.Size = New System.Drawing.Size(72, 28)
        Me.Label90.TabIndex = 48
        Me.Label90.Text = "金融資産"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(143, 5)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(167, 19)
        Me.Label91.TabIndex = 47
        Me.Label91.Text = "一時金換算の単利利率"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.Label92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(3, 5)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(56, 19)
        Me.Label92.TabIndex = 46
        Me.Label92.Text = "貯蓄"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(316, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label93.Size = New System.Drawing.Size(72, 28)
        Me.Label93.TabIndex = 41
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(8, 393)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(70, 12)
        Me.Label111.TabIndex = 85
        Me.Label111.Text = "生きてるプラン"
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel44.Controls.Add(Me.durable_goods_up_per)
        Me.Panel44.Controls.Add(Me.Label53)
        Me.Panel44.Controls.Add(Me.Label55)
        Me.Panel44.Controls.Add(Me.Label56)
        Me.Panel44.Controls.Add(Me.Label57)
        Me.Panel44.Controls.Add(Me.Label58)
        Me.Panel44.Location = New System.Drawing.Point(1, 309)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(414, 32)
        Me.Panel44.TabIndex = 209
        '
        'durable_goods_up_per
        '
        Me.durable_goods_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetpaytblBindingSource, "durable_goods_ip_per", True))
        Me.durable_goods_up_per.Location = New System.Drawing.Point(319, 5)
        Me.durable_goods_up_per.Name = "durable_goods_up_per"
        Me.durable_goods_up_per.Size = New System.Drawing.Size(65, 19)
        Me.durable_goods_up_per.TabIndex = 19
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(392, 4)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 19)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = "％"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(63, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label55.Size = New System.Drawing.Size(72, 28)
        Me.Label55.TabIndex = 48
        Me.Label55.Text = "耐久消費財"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(143, 5)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(167, 19)
        Me.Label56.TabIndex = 47
        Me.Label56.Text = "耐久消費財の上昇率"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(3, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(56, 19)
        Me.Label57.TabIndex = 46
        Me.Label57.Text = "支　出"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(316, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label58.Size = New System.Drawing.Size(72, 28)
        Me.Label58.TabIndex = 41
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.leisure_up_per)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(1, 342)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(414, 32)
        Me.Panel2.TabIndex = 210
        '
        'leisure_up_per
        '
        Me.leisure_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetpaytblBindingSource, "leisure_up_per", True))
        Me.leisure_up_per.Location = New System.Drawing.Point(319, 5)
        Me.leisure_up_per.Name = "leisure_up_per"
        Me.leisure_up_per.Size = New System.Drawing.Size(65, 19)
        Me.leisure_up_per.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(392, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 19)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "％"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(63, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label7.Size = New System.Drawing.Size(72, 28)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "レジャー費"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(143, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(167, 19)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "レジャー費の上昇率"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(3, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 19)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "支　出"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(316, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label10.Size = New System.Drawing.Size(72, 28)
        Me.Label10.TabIndex = 41
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.disp_up_per)
        Me.Panel9.Controls.Add(Me.Label60)
        Me.Panel9.Controls.Add(Me.Label65)
        Me.Panel9.Controls.Add(Me.Label66)
        Me.Panel9.Controls.Add(Me.Label67)
        Me.Panel9.Controls.Add(Me.Label68)
        Me.Panel9.Location = New System.Drawing.Point(2, 518)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(414, 32)
        Me.Panel9.TabIndex = 214
        '
        'disp_up_per
        '
        Me.disp_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetpaytblBindingSource, "disp_up_per", True))
        Me.disp_up_per.Location = New System.Drawing.Point(319, 5)
        Me.disp_up_per.Name = "disp_up_per"
        Me.disp_up_per.Size = New System.Drawing.Size(65, 19)
        Me.disp_up_per.TabIndex = 24
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(392, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 19)
        Me.Label60.TabIndex = 59
        Me.Label60.Text = "％"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(63, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label65.Size = New System.Drawing.Size(72, 28)
        Me.Label65.TabIndex = 48
        Me.Label65.Text = "介護費用"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(143, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(167, 19)
        Me.Label66.TabIndex = 47
        Me.Label66.Text = "介護費用の上昇率"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(3, 5)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(56, 19)
        Me.Label67.TabIndex = 46
        Me.Label67.Text = "支　出"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(316, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label68.Size = New System.Drawing.Size(72, 28)
        Me.Label68.TabIndex = 41
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.oth_inc_up_per3)
        Me.Panel8.Controls.Add(Me.Label74)
        Me.Panel8.Controls.Add(Me.Label75)
        Me.Panel8.Controls.Add(Me.Label76)
        Me.Panel8.Controls.Add(Me.Label77)
        Me.Panel8.Controls.Add(Me.Label78)
        Me.Panel8.Location = New System.Drawing.Point(2, 66)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(414, 32)
        Me.Panel8.TabIndex = 202
        '
        'oth_inc_up_per3
        '
        Me.oth_inc_up_per3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetintblBindingSource, "oth_inc_up_per3", True))
        Me.oth_inc_up_per3.Location = New System.Drawing.Point(319, 5)
        Me.oth_inc_up_per3.Name = "oth_inc_up_per3"
        Me.oth_inc_up_per3.Size = New System.Drawing.Size(65, 19)
        Me.oth_inc_up_per3.TabIndex = 12
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(63, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label74.Size = New System.Drawing.Size(72, 28)
        Me.Label74.TabIndex = 48
        Me.Label74.Text = "私的年金収入"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(143, 5)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(167, 19)
        Me.Label75.TabIndex = 47
        Me.Label75.Text = "私的年金収入の上昇率"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(392, 4)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(13, 19)
        Me.Label76.TabIndex = 47
        Me.Label76.Text = "％"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(3, 5)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(56, 19)
        Me.Label77.TabIndex = 46
        Me.Label77.Text = "収　入"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(316, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label78.Size = New System.Drawing.Size(72, 28)
        Me.Label78.TabIndex = 41
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.oth_inc_up_per2)
        Me.Panel7.Controls.Add(Me.Label69)
        Me.Panel7.Controls.Add(Me.Label70)
        Me.Panel7.Controls.Add(Me.Label71)
        Me.Panel7.Controls.Add(Me.Label72)
        Me.Panel7.Controls.Add(Me.Label73)
        Me.Panel7.Location = New System.Drawing.Point(1, 33)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(414, 32)
        Me.Panel7.TabIndex = 201
        '
        'oth_inc_up_per2
        '
        Me.oth_inc_up_per2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetintblBindingSource, "oth_inc_up_per2", True))
        Me.oth_inc_up_per2.Location = New System.Drawing.Point(319, 5)
        Me.oth_inc_up_per2.Name = "oth_inc_up_per2"
        Me.oth_inc_up_per2.Size = New System.Drawing.Size(65, 19)
        Me.oth_inc_up_per2.TabIndex = 11
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(63, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label69.Size = New System.Drawing.Size(72, 28)
        Me.Label69.TabIndex = 48
        Me.Label69.Text = "企業年金収入"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(143, 5)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(167, 19)
        Me.Label70.TabIndex = 47
        Me.Label70.Text = "企業年金収入の上昇率"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(392, 4)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(13, 19)
        Me.Label71.TabIndex = 47
        Me.Label71.Text = "％"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(3, 5)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(56, 19)
        Me.Label72.TabIndex = 46
        Me.Label72.Text = "収　入"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(316, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label73.Size = New System.Drawing.Size(72, 28)
        Me.Label73.TabIndex = 41
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.death_arrd_up_per)
        Me.Panel5.Controls.Add(Me.Label47)
        Me.Panel5.Controls.Add(Me.Label49)
        Me.Panel5.Controls.Add(Me.Label50)
        Me.Panel5.Controls.Add(Me.Label51)
        Me.Panel5.Controls.Add(Me.Label52)
        Me.Panel5.Location = New System.Drawing.Point(1, 551)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(414, 32)
        Me.Panel5.TabIndex = 215
        '
        'death_arrd_up_per
        '
        Me.death_arrd_up_per.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncreasebudgetpaytblBindingSource, "detha_arrd_up_per", True))
        Me.death_arrd_up_per.Location = New System.Drawing.Point(319, 5)
        Me.death_arrd_up_per.Name = "death_arrd_up_per"
        Me.death_arrd_up_per.Size = New System.Drawing.Size(65, 19)
        Me.death_arrd_up_per.TabIndex = 725
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(392, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(13, 19)
        Me.Label47.TabIndex = 59
        Me.Label47.Text = "％"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(63, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label49.Size = New System.Drawing.Size(72, 28)
        Me.Label49.TabIndex = 48
        Me.Label49.Text = "死亡時整理資金"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(143, 5)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(167, 19)
        Me.Label50.TabIndex = 47
        Me.Label50.Text = "死亡時整理資金の上昇率"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(3, 5)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 19)
        Me.Label51.TabIndex = 46
        Me.Label51.Text = "支　出"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(316, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.Label52.Size = New System.Drawing.Size(72, 28)
        Me.Label52.TabIndex = 41
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IncreasebudgetaintblBindingSource
        '
        Me.IncreasebudgetaintblBindingSource.DataMember = "increase_budget_ain_tbl"
        Me.IncreasebudgetaintblBindingSource.DataSource = Me.MoneyDataSet
        '
        'Increase_budget_pay_tblTableAdapter
        '
        Me.Increase_budget_pay_tblTableAdapter.ClearBeforeFill = True
        '
        'Increase_budget_dep_tblTableAdapter
        '
        Me.Increase_budget_dep_tblTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager1.eme_chi_edu_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_mar_tbl1TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_mar_tbl2TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_mar_tbl3TableAdapter = Nothing
        Me.TableAdapterManager1.eme_chi_mar_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_child_eduyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_child_maryear_tblTableAdapter = Nothing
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
        Me.TableAdapterManager1.eme_life_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.eme_life_insyear_tblTableAdapter = Nothing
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
        Me.TableAdapterManager1.increase_budget_ain_tblTableAdapter = Me.Increase_budget_ain_tblTableAdapter
        Me.TableAdapterManager1.increase_budget_dep_tblTableAdapter = Me.Increase_budget_dep_tblTableAdapter
        Me.TableAdapterManager1.increase_budget_in_tblTableAdapter = Me.Increase_budget_in_tblTableAdapter
        Me.TableAdapterManager1.increase_budget_pay_tblTableAdapter = Me.Increase_budget_pay_tblTableAdapter
        Me.TableAdapterManager1.leisure_mstTableAdapter = Nothing
        Me.TableAdapterManager1.leisure_tblTableAdapter = Nothing
        Me.TableAdapterManager1.leisureyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.li_company_mstTableAdapter = Nothing
        Me.TableAdapterManager1.li_tax_mstTableAdapter = Nothing
        Me.TableAdapterManager1.li_type_mstTableAdapter = Nothing
        Me.TableAdapterManager1.life_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager1.life_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager1.loan_mstTableAdapter = Nothing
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
        'Increase_budget_ain_tblTableAdapter
        '
        Me.Increase_budget_ain_tblTableAdapter.ClearBeforeFill = True
        '
        'Increase_budget_in_tblTableAdapter
        '
        Me.Increase_budget_in_tblTableAdapter.ClearBeforeFill = True
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 520)
        Me.Controls.Add(Me.fami_pat_no_text)
        Me.Controls.Add(Me.family_no_text)
        Me.Controls.Add(Me.window_close_btn)
        Me.Controls.Add(Me.Panel6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MONEY BALANCE PLANNING"
        Me.TopMost = True
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        CType(Me.IncreasebudgetdeptblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.IncreasebudgetpaytblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.IncreasebudgetintblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel136.ResumeLayout(False)
        Me.Panel136.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.IncreasebudgetaintblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
