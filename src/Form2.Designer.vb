Partial Class Form2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.main_program_panel = New System.Windows.Forms.Panel()
        Me.pat_panel1 = New System.Windows.Forms.Panel()
        Me.up_btn1 = New System.Windows.Forms.Button()
        Me.tab_imagelist = New System.Windows.Forms.ImageList(Me.components)
        Me.pat_name_label1 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_name_text1 = New System.Windows.Forms.TextBox()
        Me.Fampattbl1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MoneyDataSet = New MONEY_BALANCE_PLANNING.moneyDataSet()
        Me.base_date_label1 = New System.Windows.Forms.Label()
        Me.pat_sel_base_date_text1 = New System.Windows.Forms.MaskedTextBox()
        Me.pat_detail_label1 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_detail_text1 = New System.Windows.Forms.TextBox()
        Me.last_date_label1 = New System.Windows.Forms.Label()
        Me.pat_sel_last_date_text1 = New System.Windows.Forms.TextBox()
        Me.copy_btn1 = New System.Windows.Forms.Button()
        Me.del_btn1 = New System.Windows.Forms.Button()
        Me.pat_panel2 = New System.Windows.Forms.Panel()
        Me.up_btn2 = New System.Windows.Forms.Button()
        Me.pat_name_label2 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_name_text2 = New System.Windows.Forms.TextBox()
        Me.Fampattbl2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.base_date_label2 = New System.Windows.Forms.Label()
        Me.pat_sel_base_date_text2 = New System.Windows.Forms.MaskedTextBox()
        Me.pat_detail_label2 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_detail_text2 = New System.Windows.Forms.TextBox()
        Me.last_date_label2 = New System.Windows.Forms.Label()
        Me.pat_sel_last_date_text2 = New System.Windows.Forms.TextBox()
        Me.copy_btn2 = New System.Windows.Forms.Button()
        Me.del_btn2 = New System.Windows.Forms.Button()
        Me.pat_panel3 = New System.Windows.Forms.Panel()
        Me.up_btn3 = New System.Windows.Forms.Button()
        Me.pat_name_label3 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_name_text3 = New System.Windows.Forms.TextBox()
        Me.Fampattbl3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.base_date_label3 = New System.Windows.Forms.Label()
        Me.pat_sel_base_date_text3 = New System.Windows.Forms.MaskedTextBox()
        Me.pat_detail_label3 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_detail_text3 = New System.Windows.Forms.TextBox()
        Me.last_date_label3 = New System.Windows.Forms.Label()
        Me.pat_sel_last_date_text3 = New System.Windows.Forms.TextBox()
        Me.copy_btn3 = New System.Windows.Forms.Button()
        Me.del_btn3 = New System.Windows.Forms.Button()
        Me.pat_panel4 = New System.Windows.Forms.Panel()
        Me.up_btn4 = New System.Windows.Forms.Button()
        Me.pat_name_label4 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_name_text4 = New System.Windows.Forms.TextBox()
        Me.Fampattbl4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.base_date_label4 = New System.Windows.Forms.Label()
        Me.pat_sel_base_date_text4 = New System.Windows.Forms.MaskedTextBox()
        Me.pat_detail_label4 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_detail_text4 = New System.Windows.Forms.TextBox()
        Me.last_date_label4 = New System.Windows.Forms.Label()
        Me.pat_sel_last_date_text4 = New System.Windows.Forms.TextBox()
        Me.copy_btn4 = New System.Windows.Forms.Button()
        Me.del_btn4 = New System.Windows.Forms.Button()
        Me.pat_panel5 = New System.Windows.Forms.Panel()
        Me.up_btn5 = New System.Windows.Forms.Button()
        Me.pat_name_label5 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_name_text5 = New System.Windows.Forms.TextBox()
        Me.Fampattbl5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.base_date_label5 = New System.Windows.Forms.Label()
        Me.pat_sel_base_date_text5 = New System.Windows.Forms.MaskedTextBox()
        Me.pat_detail_label5 = New System.Windows.Forms.Label()
        Me.pat_sel_pat_detail_text5 = New System.Windows.Forms.TextBox()
        Me.last_date_label5 = New System.Windows.Forms.Label()
        Me.pat_sel_last_date_text5 = New System.Windows.Forms.TextBox()
        Me.del_btn5 = New System.Windows.Forms.Button()
        Me.memo_group = New System.Windows.Forms.GroupBox()
        Me.memo_big_text = New System.Windows.Forms.TextBox()
        Me.main_name_big_panel = New System.Windows.Forms.Panel()
        Me.main_name_big_label = New System.Windows.Forms.Label()
        Me.pat_sel_no_label = New System.Windows.Forms.Label()
        Me.FampattblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pat_sel_base_date_text111 = New System.Windows.Forms.TextBox()
        Me.pat_sel_base_date_text21 = New System.Windows.Forms.TextBox()
        Me.pat_sel_base_date_text31 = New System.Windows.Forms.TextBox()
        Me.pat_sel_base_date_text51 = New System.Windows.Forms.TextBox()
        Me.pat_sel_base_date_text41 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.back_menu_panel = New System.Windows.Forms.Panel()
        Me.back_menu_btn = New System.Windows.Forms.Button()
        Me.tab_plan = New System.Windows.Forms.TabControl()
        Me.tab_plan_1 = New System.Windows.Forms.TabPage()
        Me.sel_pat_text = New System.Windows.Forms.TextBox()
        Me.plan_sel_family_no = New System.Windows.Forms.TextBox()
        Me.name_fam7 = New System.Windows.Forms.Label()
        Me.pic_fam7 = New System.Windows.Forms.PictureBox()
        Me.name_fam6 = New System.Windows.Forms.Label()
        Me.pic_fam6 = New System.Windows.Forms.PictureBox()
        Me.name_fam5 = New System.Windows.Forms.Label()
        Me.pic_fam5 = New System.Windows.Forms.PictureBox()
        Me.name_fam4 = New System.Windows.Forms.Label()
        Me.pic_fam4 = New System.Windows.Forms.PictureBox()
        Me.name_fam3 = New System.Windows.Forms.Label()
        Me.pic_fam3 = New System.Windows.Forms.PictureBox()
        Me.name_fam2 = New System.Windows.Forms.Label()
        Me.pic_fam2 = New System.Windows.Forms.PictureBox()
        Me.name_fam1 = New System.Windows.Forms.Label()
        Me.pic_fam1 = New System.Windows.Forms.PictureBox()
        Me.pattern_sel = New System.Windows.Forms.ComboBox()
        Me.plan_title_label = New System.Windows.Forms.Label()
        Me.lifeplan_title_label = New System.Windows.Forms.Label()
        Me.lifeplan_pay_panel = New System.Windows.Forms.TextBox()
        Me.lifeplan_income_panel = New System.Windows.Forms.TextBox()
        Me.family_data_label = New System.Windows.Forms.Label()
        Me.family_datalist = New System.Windows.Forms.DataGridView()
        Me.family_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.family_age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.last_update_panel = New System.Windows.Forms.TextBox()
        Me.base_date_panel = New System.Windows.Forms.TextBox()
        Me.closing_month_title_label = New System.Windows.Forms.Label()
        Me.closing_month = New System.Windows.Forms.TextBox()
        Me.last_update_title_label = New System.Windows.Forms.Label()
        Me.base_date_title_label = New System.Windows.Forms.Label()
        Me.main_name_panel = New System.Windows.Forms.Panel()
        Me.main_name = New System.Windows.Forms.Label()
        Me.main_name_title_label = New System.Windows.Forms.Label()
        Me.lifeplan_income_title_label = New System.Windows.Forms.Label()
        Me.lifeplan_pay_titile_label = New System.Windows.Forms.Label()
        Me.FamilytblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.help_panel = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.help_label = New System.Windows.Forms.Label()
        Me.tab_botton = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Cover_btn = New System.Windows.Forms.Button()
        Me.reflect_btn = New System.Windows.Forms.Button()
        Me.hearing_sheet_btn = New System.Windows.Forms.Button()
        Me.loan_plan_btn = New System.Windows.Forms.Button()
        Me.easy_alocation_btn = New System.Windows.Forms.Button()
        Me.flow_stock_btn = New System.Windows.Forms.Button()
        Me.saving_graph_btn = New System.Windows.Forms.Button()
        Me.cash_flow_btn = New System.Windows.Forms.Button()
        Me.master_btn = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dataRead = New System.Windows.Forms.Button()
        Me.dataOut = New System.Windows.Forms.Button()
        Me.Fam_pat_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tblTableAdapter()
        Me.TableAdapterManager = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager()
        Me.Fam_pat_tbl1TableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tbl1TableAdapter()
        Me.Fam_pat_tbl2TableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tbl2TableAdapter()
        Me.Fam_pat_tbl3TableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tbl3TableAdapter()
        Me.Fam_pat_tbl4TableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tbl4TableAdapter()
        Me.Fam_pat_tbl5TableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tbl5TableAdapter()
        Me.Family_tblTableAdapter = New MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.family_tblTableAdapter()
        Me.main_program_panel.SuspendLayout()
        Me.pat_panel1.SuspendLayout()
        CType(Me.Fampattbl1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pat_panel2.SuspendLayout()
        CType(Me.Fampattbl2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pat_panel3.SuspendLayout()
        CType(Me.Fampattbl3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pat_panel4.SuspendLayout()
        CType(Me.Fampattbl4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pat_panel5.SuspendLayout()
        CType(Me.Fampattbl5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.memo_group.SuspendLayout()
        Me.main_name_big_panel.SuspendLayout()
        CType(Me.FampattblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.back_menu_panel.SuspendLayout()
        Me.tab_plan.SuspendLayout()
        Me.tab_plan_1.SuspendLayout()
        CType(Me.pic_fam7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_fam6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_fam5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_fam4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_fam3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_fam2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_fam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.family_datalist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.main_name_panel.SuspendLayout()
        CType(Me.FamilytblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.help_panel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_botton.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'main_program_panel
        '
        Me.main_program_panel.BackColor = System.Drawing.Color.White
        Me.main_program_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.main_program_panel.Controls.Add(Me.pat_panel1)
        Me.main_program_panel.Controls.Add(Me.pat_panel2)
        Me.main_program_panel.Controls.Add(Me.pat_panel3)
        Me.main_program_panel.Controls.Add(Me.pat_panel4)
        Me.main_program_panel.Controls.Add(Me.pat_panel5)
        Me.main_program_panel.Controls.Add(Me.memo_group)
        Me.main_program_panel.Controls.Add(Me.main_name_big_panel)
        Me.main_program_panel.Controls.Add(Me.PictureBox1)
        Me.main_program_panel.Location = New System.Drawing.Point(4, 157)
        Me.main_program_panel.Name = "main_program_panel"
        Me.main_program_panel.Size = New System.Drawing.Size(1008, 385)
        Me.main_program_panel.TabIndex = 13
        '
        'pat_panel1
        '
        Me.pat_panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pat_panel1.Controls.Add(Me.up_btn1)
        Me.pat_panel1.Controls.Add(Me.pat_name_label1)
        Me.pat_panel1.Controls.Add(Me.pat_sel_pat_name_text1)
        Me.pat_panel1.Controls.Add(Me.base_date_label1)
        Me.pat_panel1.Controls.Add(Me.pat_sel_base_date_text1)
        Me.pat_panel1.Controls.Add(Me.pat_detail_label1)
        Me.pat_panel1.Controls.Add(Me.pat_sel_pat_detail_text1)
        Me.pat_panel1.Controls.Add(Me.last_date_label1)
        Me.pat_panel1.Controls.Add(Me.pat_sel_last_date_text1)
        Me.pat_panel1.Controls.Add(Me.copy_btn1)
        Me.pat_panel1.Controls.Add(Me.del_btn1)
        Me.pat_panel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pat_panel1.Location = New System.Drawing.Point(443, 53)
        Me.pat_panel1.Name = "pat_panel1"
        Me.pat_panel1.Size = New System.Drawing.Size(555, 60)
        Me.pat_panel1.TabIndex = 5
        '
        'up_btn1
        '
        Me.up_btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.up_btn1.ImageIndex = 11
        Me.up_btn1.ImageList = Me.tab_imagelist
        Me.up_btn1.Location = New System.Drawing.Point(13, 9)
        Me.up_btn1.Name = "up_btn1"
        Me.up_btn1.Size = New System.Drawing.Size(45, 45)
        Me.up_btn1.TabIndex = 1
        Me.up_btn1.Text = "編集"
        Me.up_btn1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.up_btn1.UseVisualStyleBackColor = False
        '
        'tab_imagelist
        '
        Me.tab_imagelist.ImageStream = CType(resources.GetObject("tab_imagelist.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.tab_imagelist.Tag = "9"
        Me.tab_imagelist.TransparentColor = System.Drawing.Color.Transparent
        Me.tab_imagelist.Images.SetKeyName(0, "bts_print.gif")
        Me.tab_imagelist.Images.SetKeyName(1, "bts_seek.gif")
        Me.tab_imagelist.Images.SetKeyName(2, "bts_new.gif")
        Me.tab_imagelist.Images.SetKeyName(3, "bts_copy.gif")
        Me.tab_imagelist.Images.SetKeyName(4, "bts_fuo.gif")
        Me.tab_imagelist.Images.SetKeyName(5, "bts_kai_sei.gif")
        Me.tab_imagelist.Images.SetKeyName(6, "bts_kai_mitu.gif")
        Me.tab_imagelist.Images.SetKeyName(7, "bts_kai_kei.gif")
        Me.tab_imagelist.Images.SetKeyName(8, "kurikosic.gif")
        Me.tab_imagelist.Images.SetKeyName(9, "ico_home1.gif")
        Me.tab_imagelist.Images.SetKeyName(10, "ico_foldero2.gif")
        Me.tab_imagelist.Images.SetKeyName(11, "ico_write1_x.gif")
        Me.tab_imagelist.Images.SetKeyName(12, "ico_man2.gif")
        Me.tab_imagelist.Images.SetKeyName(13, "ico_xmark4a_2.gif")
        '
        'pat_name_label1
        '
        Me.pat_name_label1.AutoSize = True
        Me.pat_name_label1.Location = New System.Drawing.Point(69, 15)
        Me.pat_name_label1.Name = "pat_name_label1"
        Me.pat_name_label1.Size = New System.Drawing.Size(50, 11)
        Me.pat_name_label1.TabIndex = 8
        Me.pat_name_label1.Text = "パターン名"
        '
        'pat_sel_pat_name_text1
        '
        Me.pat_sel_pat_name_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl1BindingSource, "pat_name", True))
        Me.pat_sel_pat_name_text1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_name_text1.Location = New System.Drawing.Point(135, 12)
        Me.pat_sel_pat_name_text1.Name = "pat_sel_pat_name_text1"
        Me.pat_sel_pat_name_text1.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_name_text1.TabIndex = 2
        '
        'Fampattbl1BindingSource
        '
        Me.Fampattbl1BindingSource.DataMember = "fam_pat_tbl1"
        Me.Fampattbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'MoneyDataSet
        '
        Me.MoneyDataSet.DataSetName = "moneyDataSet"
        Me.MoneyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'base_date_label1
        '
        Me.base_date_label1.AutoSize = True
        Me.base_date_label1.Location = New System.Drawing.Point(288, 15)
        Me.base_date_label1.Name = "base_date_label1"
        Me.base_date_label1.Size = New System.Drawing.Size(38, 11)
        Me.base_date_label1.TabIndex = 10
        Me.base_date_label1.Text = "基準日"
        '
        'pat_sel_base_date_text1
        '
        Me.pat_sel_base_date_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl1BindingSource, "base_date", True))
        Me.pat_sel_base_date_text1.Location = New System.Drawing.Point(352, 12)
        Me.pat_sel_base_date_text1.Mask = "0000/00/00"
        Me.pat_sel_base_date_text1.Name = "pat_sel_base_date_text1"
        Me.pat_sel_base_date_text1.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text1.TabIndex = 3
        Me.pat_sel_base_date_text1.ValidatingType = GetType(Date)
        '
        'pat_detail_label1
        '
        Me.pat_detail_label1.AutoSize = True
        Me.pat_detail_label1.Location = New System.Drawing.Point(69, 35)
        Me.pat_detail_label1.Name = "pat_detail_label1"
        Me.pat_detail_label1.Size = New System.Drawing.Size(61, 11)
        Me.pat_detail_label1.TabIndex = 9
        Me.pat_detail_label1.Text = "パターン説明"
        '
        'pat_sel_pat_detail_text1
        '
        Me.pat_sel_pat_detail_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl1BindingSource, "pat_detail", True))
        Me.pat_sel_pat_detail_text1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_detail_text1.Location = New System.Drawing.Point(135, 32)
        Me.pat_sel_pat_detail_text1.Name = "pat_sel_pat_detail_text1"
        Me.pat_sel_pat_detail_text1.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_detail_text1.TabIndex = 4
        '
        'last_date_label1
        '
        Me.last_date_label1.AutoSize = True
        Me.last_date_label1.Location = New System.Drawing.Point(288, 35)
        Me.last_date_label1.Name = "last_date_label1"
        Me.last_date_label1.Size = New System.Drawing.Size(60, 11)
        Me.last_date_label1.TabIndex = 12
        Me.last_date_label1.Text = "最終更新日"
        '
        'pat_sel_last_date_text1
        '
        Me.pat_sel_last_date_text1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl1BindingSource, "update_date", True))
        Me.pat_sel_last_date_text1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_last_date_text1.Location = New System.Drawing.Point(352, 32)
        Me.pat_sel_last_date_text1.MaxLength = 10
        Me.pat_sel_last_date_text1.Name = "pat_sel_last_date_text1"
        Me.pat_sel_last_date_text1.ReadOnly = True
        Me.pat_sel_last_date_text1.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_last_date_text1.TabIndex = 5
        '
        'copy_btn1
        '
        Me.copy_btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.copy_btn1.ImageIndex = 10
        Me.copy_btn1.ImageList = Me.tab_imagelist
        Me.copy_btn1.Location = New System.Drawing.Point(451, 8)
        Me.copy_btn1.Name = "copy_btn1"
        Me.copy_btn1.Size = New System.Drawing.Size(45, 45)
        Me.copy_btn1.TabIndex = 7
        Me.copy_btn1.Text = "複製"
        Me.copy_btn1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.copy_btn1.UseVisualStyleBackColor = False
        '
        'del_btn1
        '
        Me.del_btn1.BackColor = System.Drawing.Color.Silver
        Me.del_btn1.ImageIndex = 13
        Me.del_btn1.ImageList = Me.tab_imagelist
        Me.del_btn1.Location = New System.Drawing.Point(504, 8)
        Me.del_btn1.Name = "del_btn1"
        Me.del_btn1.Size = New System.Drawing.Size(45, 45)
        Me.del_btn1.TabIndex = 8
        Me.del_btn1.Text = "削除"
        Me.del_btn1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.del_btn1.UseVisualStyleBackColor = False
        '
        'pat_panel2
        '
        Me.pat_panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pat_panel2.Controls.Add(Me.up_btn2)
        Me.pat_panel2.Controls.Add(Me.pat_name_label2)
        Me.pat_panel2.Controls.Add(Me.pat_sel_pat_name_text2)
        Me.pat_panel2.Controls.Add(Me.base_date_label2)
        Me.pat_panel2.Controls.Add(Me.pat_sel_base_date_text2)
        Me.pat_panel2.Controls.Add(Me.pat_detail_label2)
        Me.pat_panel2.Controls.Add(Me.pat_sel_pat_detail_text2)
        Me.pat_panel2.Controls.Add(Me.last_date_label2)
        Me.pat_panel2.Controls.Add(Me.pat_sel_last_date_text2)
        Me.pat_panel2.Controls.Add(Me.copy_btn2)
        Me.pat_panel2.Controls.Add(Me.del_btn2)
        Me.pat_panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pat_panel2.Location = New System.Drawing.Point(443, 119)
        Me.pat_panel2.Name = "pat_panel2"
        Me.pat_panel2.Size = New System.Drawing.Size(555, 60)
        Me.pat_panel2.TabIndex = 11
        '
        'up_btn2
        '
        Me.up_btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.up_btn2.ImageIndex = 11
        Me.up_btn2.ImageList = Me.tab_imagelist
        Me.up_btn2.Location = New System.Drawing.Point(13, 8)
        Me.up_btn2.Name = "up_btn2"
        Me.up_btn2.Size = New System.Drawing.Size(45, 45)
        Me.up_btn2.TabIndex = 1
        Me.up_btn2.Text = "編集"
        Me.up_btn2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.up_btn2.UseVisualStyleBackColor = False
        '
        'pat_name_label2
        '
        Me.pat_name_label2.AutoSize = True
        Me.pat_name_label2.Location = New System.Drawing.Point(69, 15)
        Me.pat_name_label2.Name = "pat_name_label2"
        Me.pat_name_label2.Size = New System.Drawing.Size(50, 11)
        Me.pat_name_label2.TabIndex = 15
        Me.pat_name_label2.Text = "パターン名"
        '
        'pat_sel_pat_name_text2
        '
        Me.pat_sel_pat_name_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl2BindingSource, "pat_name", True))
        Me.pat_sel_pat_name_text2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_name_text2.Location = New System.Drawing.Point(134, 12)
        Me.pat_sel_pat_name_text2.Name = "pat_sel_pat_name_text2"
        Me.pat_sel_pat_name_text2.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_name_text2.TabIndex = 2
        '
        'Fampattbl2BindingSource
        '
        Me.Fampattbl2BindingSource.DataMember = "fam_pat_tbl2"
        Me.Fampattbl2BindingSource.DataSource = Me.MoneyDataSet
        '
        'base_date_label2
        '
        Me.base_date_label2.AutoSize = True
        Me.base_date_label2.Location = New System.Drawing.Point(288, 15)
        Me.base_date_label2.Name = "base_date_label2"
        Me.base_date_label2.Size = New System.Drawing.Size(38, 11)
        Me.base_date_label2.TabIndex = 4
        Me.base_date_label2.Text = "基準日"
        '
        'pat_sel_base_date_text2
        '
        Me.pat_sel_base_date_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl2BindingSource, "base_date", True))
        Me.pat_sel_base_date_text2.Location = New System.Drawing.Point(351, 12)
        Me.pat_sel_base_date_text2.Mask = "0000/00/00"
        Me.pat_sel_base_date_text2.Name = "pat_sel_base_date_text2"
        Me.pat_sel_base_date_text2.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text2.TabIndex = 3
        Me.pat_sel_base_date_text2.ValidatingType = GetType(Date)
        '
        'pat_detail_label2
        '
        Me.pat_detail_label2.AutoSize = True
        Me.pat_detail_label2.Location = New System.Drawing.Point(69, 35)
        Me.pat_detail_label2.Name = "pat_detail_label2"
        Me.pat_detail_label2.Size = New System.Drawing.Size(61, 11)
        Me.pat_detail_label2.TabIndex = 14
        Me.pat_detail_label2.Text = "パターン説明"
        '
        'pat_sel_pat_detail_text2
        '
        Me.pat_sel_pat_detail_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl2BindingSource, "pat_detail", True))
        Me.pat_sel_pat_detail_text2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_detail_text2.Location = New System.Drawing.Point(134, 32)
        Me.pat_sel_pat_detail_text2.Name = "pat_sel_pat_detail_text2"
        Me.pat_sel_pat_detail_text2.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_detail_text2.TabIndex = 4
        '
        'last_date_label2
        '
        Me.last_date_label2.AutoSize = True
        Me.last_date_label2.Location = New System.Drawing.Point(288, 35)
        Me.last_date_label2.Name = "last_date_label2"
        Me.last_date_label2.Size = New System.Drawing.Size(60, 11)
        Me.last_date_label2.TabIndex = 3
        Me.last_date_label2.Text = "最終更新日"
        '
        'pat_sel_last_date_text2
        '
        Me.pat_sel_last_date_text2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl2BindingSource, "update_date", True))
        Me.pat_sel_last_date_text2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_last_date_text2.Location = New System.Drawing.Point(351, 32)
        Me.pat_sel_last_date_text2.MaxLength = 10
        Me.pat_sel_last_date_text2.Name = "pat_sel_last_date_text2"
        Me.pat_sel_last_date_text2.ReadOnly = True
        Me.pat_sel_last_date_text2.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_last_date_text2.TabIndex = 5
        '
        'copy_btn2
        '
        Me.copy_btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.copy_btn2.ImageIndex = 10
        Me.copy_btn2.ImageList = Me.tab_imagelist
        Me.copy_btn2.Location = New System.Drawing.Point(451, 8)
        Me.copy_btn2.Name = "copy_btn2"
        Me.copy_btn2.Size = New System.Drawing.Size(45, 45)
        Me.copy_btn2.TabIndex = 7
        Me.copy_btn2.Text = "複製"
        Me.copy_btn2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.copy_btn2.UseVisualStyleBackColor = False
        '
        'del_btn2
        '
        Me.del_btn2.BackColor = System.Drawing.Color.Silver
        Me.del_btn2.ImageIndex = 13
        Me.del_btn2.ImageList = Me.tab_imagelist
        Me.del_btn2.Location = New System.Drawing.Point(504, 8)
        Me.del_btn2.Name = "del_btn2"
        Me.del_btn2.Size = New System.Drawing.Size(45, 45)
        Me.del_btn2.TabIndex = 8
        Me.del_btn2.Text = "削除"
        Me.del_btn2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.del_btn2.UseVisualStyleBackColor = False
        '
        'pat_panel3
        '
        Me.pat_panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pat_panel3.Controls.Add(Me.up_btn3)
        Me.pat_panel3.Controls.Add(Me.pat_name_label3)
        Me.pat_panel3.Controls.Add(Me.pat_sel_pat_name_text3)
        Me.pat_panel3.Controls.Add(Me.base_date_label3)
        Me.pat_panel3.Controls.Add(Me.pat_sel_base_date_text3)
        Me.pat_panel3.Controls.Add(Me.pat_detail_label3)
        Me.pat_panel3.Controls.Add(Me.pat_sel_pat_detail_text3)
        Me.pat_panel3.Controls.Add(Me.last_date_label3)
        Me.pat_panel3.Controls.Add(Me.pat_sel_last_date_text3)
        Me.pat_panel3.Controls.Add(Me.copy_btn3)
        Me.pat_panel3.Controls.Add(Me.del_btn3)
        Me.pat_panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pat_panel3.Location = New System.Drawing.Point(443, 185)
        Me.pat_panel3.Name = "pat_panel3"
        Me.pat_panel3.Size = New System.Drawing.Size(555, 60)
        Me.pat_panel3.TabIndex = 12
        '
        'up_btn3
        '
        Me.up_btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.up_btn3.ImageIndex = 11
        Me.up_btn3.ImageList = Me.tab_imagelist
        Me.up_btn3.Location = New System.Drawing.Point(13, 8)
        Me.up_btn3.Name = "up_btn3"
        Me.up_btn3.Size = New System.Drawing.Size(45, 45)
        Me.up_btn3.TabIndex = 1
        Me.up_btn3.Text = "編集"
        Me.up_btn3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.up_btn3.UseVisualStyleBackColor = False
        '
        'pat_name_label3
        '
        Me.pat_name_label3.AutoSize = True
        Me.pat_name_label3.Location = New System.Drawing.Point(69, 15)
        Me.pat_name_label3.Name = "pat_name_label3"
        Me.pat_name_label3.Size = New System.Drawing.Size(50, 11)
        Me.pat_name_label3.TabIndex = 17
        Me.pat_name_label3.Text = "パターン名"
        '
        'pat_sel_pat_name_text3
        '
        Me.pat_sel_pat_name_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl3BindingSource, "pat_name", True))
        Me.pat_sel_pat_name_text3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_name_text3.Location = New System.Drawing.Point(134, 12)
        Me.pat_sel_pat_name_text3.Name = "pat_sel_pat_name_text3"
        Me.pat_sel_pat_name_text3.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_name_text3.TabIndex = 2
        '
        'Fampattbl3BindingSource
        '
        Me.Fampattbl3BindingSource.DataMember = "fam_pat_tbl3"
        Me.Fampattbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'base_date_label3
        '
        Me.base_date_label3.AutoSize = True
        Me.base_date_label3.Location = New System.Drawing.Point(288, 15)
        Me.base_date_label3.Name = "base_date_label3"
        Me.base_date_label3.Size = New System.Drawing.Size(38, 11)
        Me.base_date_label3.TabIndex = 4
        Me.base_date_label3.Text = "基準日"
        '
        'pat_sel_base_date_text3
        '
        Me.pat_sel_base_date_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl3BindingSource, "base_date", True))
        Me.pat_sel_base_date_text3.Location = New System.Drawing.Point(351, 12)
        Me.pat_sel_base_date_text3.Mask = "0000/00/00"
        Me.pat_sel_base_date_text3.Name = "pat_sel_base_date_text3"
        Me.pat_sel_base_date_text3.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text3.TabIndex = 3
        Me.pat_sel_base_date_text3.ValidatingType = GetType(Date)
        '
        'pat_detail_label3
        '
        Me.pat_detail_label3.AutoSize = True
        Me.pat_detail_label3.Location = New System.Drawing.Point(69, 35)
        Me.pat_detail_label3.Name = "pat_detail_label3"
        Me.pat_detail_label3.Size = New System.Drawing.Size(61, 11)
        Me.pat_detail_label3.TabIndex = 16
        Me.pat_detail_label3.Text = "パターン説明"
        '
        'pat_sel_pat_detail_text3
        '
        Me.pat_sel_pat_detail_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl3BindingSource, "pat_detail", True))
        Me.pat_sel_pat_detail_text3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_detail_text3.Location = New System.Drawing.Point(134, 32)
        Me.pat_sel_pat_detail_text3.Name = "pat_sel_pat_detail_text3"
        Me.pat_sel_pat_detail_text3.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_detail_text3.TabIndex = 4
        '
        'last_date_label3
        '
        Me.last_date_label3.AutoSize = True
        Me.last_date_label3.Location = New System.Drawing.Point(288, 35)
        Me.last_date_label3.Name = "last_date_label3"
        Me.last_date_label3.Size = New System.Drawing.Size(60, 11)
        Me.last_date_label3.TabIndex = 3
        Me.last_date_label3.Text = "最終更新日"
        '
        'pat_sel_last_date_text3
        '
        Me.pat_sel_last_date_text3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl3BindingSource, "update_date", True))
        Me.pat_sel_last_date_text3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_last_date_text3.Location = New System.Drawing.Point(351, 32)
        Me.pat_sel_last_date_text3.MaxLength = 10
        Me.pat_sel_last_date_text3.Name = "pat_sel_last_date_text3"
        Me.pat_sel_last_date_text3.ReadOnly = True
        Me.pat_sel_last_date_text3.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_last_date_text3.TabIndex = 5
        '
        'copy_btn3
        '
        Me.copy_btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.copy_btn3.ImageIndex = 10
        Me.copy_btn3.ImageList = Me.tab_imagelist
        Me.copy_btn3.Location = New System.Drawing.Point(451, 8)
        Me.copy_btn3.Name = "copy_btn3"
        Me.copy_btn3.Size = New System.Drawing.Size(45, 45)
        Me.copy_btn3.TabIndex = 7
        Me.copy_btn3.Text = "複製"
        Me.copy_btn3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.copy_btn3.UseVisualStyleBackColor = False
        '
        'del_btn3
        '
        Me.del_btn3.BackColor = System.Drawing.Color.Silver
        Me.del_btn3.ImageIndex = 13
        Me.del_btn3.ImageList = Me.tab_imagelist
        Me.del_btn3.Location = New System.Drawing.Point(504, 8)
        Me.del_btn3.Name = "del_btn3"
        Me.del_btn3.Size = New System.Drawing.Size(45, 45)
        Me.del_btn3.TabIndex = 8
        Me.del_btn3.Text = "削除"
        Me.del_btn3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.del_btn3.UseVisualStyleBackColor = False
        '
        'pat_panel4
        '
        Me.pat_panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pat_panel4.Controls.Add(Me.up_btn4)
        Me.pat_panel4.Controls.Add(Me.pat_name_label4)
        Me.pat_panel4.Controls.Add(Me.pat_sel_pat_name_text4)
        Me.pat_panel4.Controls.Add(Me.base_date_label4)
        Me.pat_panel4.Controls.Add(Me.pat_sel_base_date_text4)
        Me.pat_panel4.Controls.Add(Me.pat_detail_label4)
        Me.pat_panel4.Controls.Add(Me.pat_sel_pat_detail_text4)
        Me.pat_panel4.Controls.Add(Me.last_date_label4)
        Me.pat_panel4.Controls.Add(Me.pat_sel_last_date_text4)
        Me.pat_panel4.Controls.Add(Me.copy_btn4)
        Me.pat_panel4.Controls.Add(Me.del_btn4)
        Me.pat_panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pat_panel4.Location = New System.Drawing.Point(443, 251)
        Me.pat_panel4.Name = "pat_panel4"
        Me.pat_panel4.Size = New System.Drawing.Size(555, 60)
        Me.pat_panel4.TabIndex = 13
        '
        'up_btn4
        '
        Me.up_btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.up_btn4.ImageIndex = 11
        Me.up_btn4.ImageList = Me.tab_imagelist
        Me.up_btn4.Location = New System.Drawing.Point(13, 8)
        Me.up_btn4.Name = "up_btn4"
        Me.up_btn4.Size = New System.Drawing.Size(45, 45)
        Me.up_btn4.TabIndex = 1
        Me.up_btn4.Text = "編集"
        Me.up_btn4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.up_btn4.UseVisualStyleBackColor = False
        '
        'pat_name_label4
        '
        Me.pat_name_label4.AutoSize = True
        Me.pat_name_label4.Location = New System.Drawing.Point(69, 15)
        Me.pat_name_label4.Name = "pat_name_label4"
        Me.pat_name_label4.Size = New System.Drawing.Size(50, 11)
        Me.pat_name_label4.TabIndex = 17
        Me.pat_name_label4.Text = "パターン名"
        '
        'pat_sel_pat_name_text4
        '
        Me.pat_sel_pat_name_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl4BindingSource, "pat_name", True))
        Me.pat_sel_pat_name_text4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_name_text4.Location = New System.Drawing.Point(134, 12)
        Me.pat_sel_pat_name_text4.Name = "pat_sel_pat_name_text4"
        Me.pat_sel_pat_name_text4.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_name_text4.TabIndex = 2
        '
        'Fampattbl4BindingSource
        '
        Me.Fampattbl4BindingSource.DataMember = "fam_pat_tbl4"
        Me.Fampattbl4BindingSource.DataSource = Me.MoneyDataSet
        '
        'base_date_label4
        '
        Me.base_date_label4.AutoSize = True
        Me.base_date_label4.Location = New System.Drawing.Point(288, 15)
        Me.base_date_label4.Name = "base_date_label4"
        Me.base_date_label4.Size = New System.Drawing.Size(38, 11)
        Me.base_date_label4.TabIndex = 4
        Me.base_date_label4.Text = "基準日"
        '
        'pat_sel_base_date_text4
        '
        Me.pat_sel_base_date_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl4BindingSource, "base_date", True))
        Me.pat_sel_base_date_text4.Location = New System.Drawing.Point(351, 12)
        Me.pat_sel_base_date_text4.Mask = "0000/00/00"
        Me.pat_sel_base_date_text4.Name = "pat_sel_base_date_text4"
        Me.pat_sel_base_date_text4.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text4.TabIndex = 3
        Me.pat_sel_base_date_text4.ValidatingType = GetType(Date)
        '
        'pat_detail_label4
        '
        Me.pat_detail_label4.AutoSize = True
        Me.pat_detail_label4.Location = New System.Drawing.Point(69, 35)
        Me.pat_detail_label4.Name = "pat_detail_label4"
        Me.pat_detail_label4.Size = New System.Drawing.Size(61, 11)
        Me.pat_detail_label4.TabIndex = 16
        Me.pat_detail_label4.Text = "パターン説明"
        '
        'pat_sel_pat_detail_text4
        '
        Me.pat_sel_pat_detail_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl4BindingSource, "pat_detail", True))
        Me.pat_sel_pat_detail_text4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_detail_text4.Location = New System.Drawing.Point(134, 32)
        Me.pat_sel_pat_detail_text4.Name = "pat_sel_pat_detail_text4"
        Me.pat_sel_pat_detail_text4.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_detail_text4.TabIndex = 4
        '
        'last_date_label4
        '
        Me.last_date_label4.AutoSize = True
        Me.last_date_label4.Location = New System.Drawing.Point(288, 35)
        Me.last_date_label4.Name = "last_date_label4"
        Me.last_date_label4.Size = New System.Drawing.Size(60, 11)
        Me.last_date_label4.TabIndex = 3
        Me.last_date_label4.Text = "最終更新日"
        '
        'pat_sel_last_date_text4
        '
        Me.pat_sel_last_date_text4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl4BindingSource, "update_date", True))
        Me.pat_sel_last_date_text4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_last_date_text4.Location = New System.Drawing.Point(351, 32)
        Me.pat_sel_last_date_text4.MaxLength = 10
        Me.pat_sel_last_date_text4.Name = "pat_sel_last_date_text4"
        Me.pat_sel_last_date_text4.ReadOnly = True
        Me.pat_sel_last_date_text4.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_last_date_text4.TabIndex = 5
        '
        'copy_btn4
        '
        Me.copy_btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.copy_btn4.ImageIndex = 10
        Me.copy_btn4.ImageList = Me.tab_imagelist
        Me.copy_btn4.Location = New System.Drawing.Point(451, 8)
        Me.copy_btn4.Name = "copy_btn4"
        Me.copy_btn4.Size = New System.Drawing.Size(45, 45)
        Me.copy_btn4.TabIndex = 7
        Me.copy_btn4.Text = "複製"
        Me.copy_btn4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.copy_btn4.UseVisualStyleBackColor = False
        '
        'del_btn4
        '
        Me.del_btn4.BackColor = System.Drawing.Color.Silver
        Me.del_btn4.ImageIndex = 13
        Me.del_btn4.ImageList = Me.tab_imagelist
        Me.del_btn4.Location = New System.Drawing.Point(504, 8)
        Me.del_btn4.Name = "del_btn4"
        Me.del_btn4.Size = New System.Drawing.Size(45, 45)
        Me.del_btn4.TabIndex = 8
        Me.del_btn4.Text = "削除"
        Me.del_btn4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.del_btn4.UseVisualStyleBackColor = False
        '
        'pat_panel5
        '
        Me.pat_panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pat_panel5.Controls.Add(Me.up_btn5)
        Me.pat_panel5.Controls.Add(Me.pat_name_label5)
        Me.pat_panel5.Controls.Add(Me.pat_sel_pat_name_text5)
        Me.pat_panel5.Controls.Add(Me.base_date_label5)
        Me.pat_panel5.Controls.Add(Me.pat_sel_base_date_text5)
        Me.pat_panel5.Controls.Add(Me.pat_detail_label5)
        Me.pat_panel5.Controls.Add(Me.pat_sel_pat_detail_text5)
        Me.pat_panel5.Controls.Add(Me.last_date_label5)
        Me.pat_panel5.Controls.Add(Me.pat_sel_last_date_text5)
        Me.pat_panel5.Controls.Add(Me.del_btn5)
        Me.pat_panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pat_panel5.Location = New System.Drawing.Point(443, 317)
        Me.pat_panel5.Name = "pat_panel5"
        Me.pat_panel5.Size = New System.Drawing.Size(555, 60)
        Me.pat_panel5.TabIndex = 14
        '
        'up_btn5
        '
        Me.up_btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.up_btn5.ImageIndex = 11
        Me.up_btn5.ImageList = Me.tab_imagelist
        Me.up_btn5.Location = New System.Drawing.Point(13, 8)
        Me.up_btn5.Name = "up_btn5"
        Me.up_btn5.Size = New System.Drawing.Size(45, 45)
        Me.up_btn5.TabIndex = 1
        Me.up_btn5.Text = "編集"
        Me.up_btn5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.up_btn5.UseVisualStyleBackColor = False
        '
        'pat_name_label5
        '
        Me.pat_name_label5.AutoSize = True
        Me.pat_name_label5.Location = New System.Drawing.Point(69, 15)
        Me.pat_name_label5.Name = "pat_name_label5"
        Me.pat_name_label5.Size = New System.Drawing.Size(50, 11)
        Me.pat_name_label5.TabIndex = 17
        Me.pat_name_label5.Text = "パターン名"
        '
        'pat_sel_pat_name_text5
        '
        Me.pat_sel_pat_name_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl5BindingSource, "pat_name", True))
        Me.pat_sel_pat_name_text5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_name_text5.Location = New System.Drawing.Point(134, 12)
        Me.pat_sel_pat_name_text5.Name = "pat_sel_pat_name_text5"
        Me.pat_sel_pat_name_text5.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_name_text5.TabIndex = 2
        '
        'Fampattbl5BindingSource
        '
        Me.Fampattbl5BindingSource.DataMember = "fam_pat_tbl5"
        Me.Fampattbl5BindingSource.DataSource = Me.MoneyDataSet
        '
        'base_date_label5
        '
        Me.base_date_label5.AutoSize = True
        Me.base_date_label5.Location = New System.Drawing.Point(288, 15)
        Me.base_date_label5.Name = "base_date_label5"
        Me.base_date_label5.Size = New System.Drawing.Size(38, 11)
        Me.base_date_label5.TabIndex = 4
        Me.base_date_label5.Text = "基準日"
        '
        'pat_sel_base_date_text5
        '
        Me.pat_sel_base_date_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl5BindingSource, "base_date", True))
        Me.pat_sel_base_date_text5.Location = New System.Drawing.Point(351, 12)
        Me.pat_sel_base_date_text5.Mask = "0000/00/00"
        Me.pat_sel_base_date_text5.Name = "pat_sel_base_date_text5"
        Me.pat_sel_base_date_text5.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text5.TabIndex = 3
        Me.pat_sel_base_date_text5.ValidatingType = GetType(Date)
        '
        'pat_detail_label5
        '
        Me.pat_detail_label5.AutoSize = True
        Me.pat_detail_label5.Location = New System.Drawing.Point(69, 35)
        Me.pat_detail_label5.Name = "pat_detail_label5"
        Me.pat_detail_label5.Size = New System.Drawing.Size(61, 11)
        Me.pat_detail_label5.TabIndex = 16
        Me.pat_detail_label5.Text = "パターン説明"
        '
        'pat_sel_pat_detail_text5
        '
        Me.pat_sel_pat_detail_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl5BindingSource, "pat_detail", True))
        Me.pat_sel_pat_detail_text5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.pat_sel_pat_detail_text5.Location = New System.Drawing.Point(134, 32)
        Me.pat_sel_pat_detail_text5.Name = "pat_sel_pat_detail_text5"
        Me.pat_sel_pat_detail_text5.Size = New System.Drawing.Size(147, 18)
        Me.pat_sel_pat_detail_text5.TabIndex = 4
        '
        'last_date_label5
        '
        Me.last_date_label5.AutoSize = True
        Me.last_date_label5.Location = New System.Drawing.Point(288, 35)
        Me.last_date_label5.Name = "last_date_label5"
        Me.last_date_label5.Size = New System.Drawing.Size(60, 11)
        Me.last_date_label5.TabIndex = 3
        Me.last_date_label5.Text = "最終更新日"
        '
        'pat_sel_last_date_text5
        '
        Me.pat_sel_last_date_text5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl5BindingSource, "update_date", True))
        Me.pat_sel_last_date_text5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_last_date_text5.Location = New System.Drawing.Point(351, 32)
        Me.pat_sel_last_date_text5.MaxLength = 10
        Me.pat_sel_last_date_text5.Name = "pat_sel_last_date_text5"
        Me.pat_sel_last_date_text5.ReadOnly = True
        Me.pat_sel_last_date_text5.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_last_date_text5.TabIndex = 5
        '
        'del_btn5
        '
        Me.del_btn5.BackColor = System.Drawing.Color.Silver
        Me.del_btn5.ImageIndex = 13
        Me.del_btn5.ImageList = Me.tab_imagelist
        Me.del_btn5.Location = New System.Drawing.Point(504, 8)
        Me.del_btn5.Name = "del_btn5"
        Me.del_btn5.Size = New System.Drawing.Size(45, 45)
        Me.del_btn5.TabIndex = 7
        Me.del_btn5.Text = "削除"
        Me.del_btn5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.del_btn5.UseVisualStyleBackColor = False
        '
        'memo_group
        '
        Me.memo_group.Controls.Add(Me.memo_big_text)
        Me.memo_group.Location = New System.Drawing.Point(254, 56)
        Me.memo_group.Name = "memo_group"
        Me.memo_group.Size = New System.Drawing.Size(183, 321)
        Me.memo_group.TabIndex = 10
        Me.memo_group.TabStop = False
        Me.memo_group.Text = " 特記事項 "
        '
        'memo_big_text
        '
        Me.memo_big_text.Location = New System.Drawing.Point(6, 16)
        Me.memo_big_text.Multiline = True
        Me.memo_big_text.Name = "memo_big_text"
        Me.memo_big_text.Size = New System.Drawing.Size(170, 298)
        Me.memo_big_text.TabIndex = 10
        '
        'main_name_big_panel
        '
        Me.main_name_big_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.main_name_big_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.main_name_big_panel.Controls.Add(Me.main_name_big_label)
        Me.main_name_big_panel.Controls.Add(Me.pat_sel_no_label)
        Me.main_name_big_panel.Controls.Add(Me.pat_sel_base_date_text111)
        Me.main_name_big_panel.Controls.Add(Me.pat_sel_base_date_text21)
        Me.main_name_big_panel.Controls.Add(Me.pat_sel_base_date_text31)
        Me.main_name_big_panel.Controls.Add(Me.pat_sel_base_date_text51)
        Me.main_name_big_panel.Controls.Add(Me.pat_sel_base_date_text41)
        Me.main_name_big_panel.Location = New System.Drawing.Point(254, 4)
        Me.main_name_big_panel.Name = "main_name_big_panel"
        Me.main_name_big_panel.Size = New System.Drawing.Size(747, 43)
        Me.main_name_big_panel.TabIndex = 3
        '
        'main_name_big_label
        '
        Me.main_name_big_label.AutoSize = True
        Me.main_name_big_label.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.main_name_big_label.ForeColor = System.Drawing.Color.White
        Me.main_name_big_label.Location = New System.Drawing.Point(6, 4)
        Me.main_name_big_label.Name = "main_name_big_label"
        Me.main_name_big_label.Size = New System.Drawing.Size(0, 36)
        Me.main_name_big_label.TabIndex = 0
        '
        'pat_sel_no_label
        '
        Me.pat_sel_no_label.AutoSize = True
        Me.pat_sel_no_label.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FampattblBindingSource, "fami_pat_no", True))
        Me.pat_sel_no_label.Location = New System.Drawing.Point(632, 4)
        Me.pat_sel_no_label.Name = "pat_sel_no_label"
        Me.pat_sel_no_label.Size = New System.Drawing.Size(0, 11)
        Me.pat_sel_no_label.TabIndex = 8
        Me.pat_sel_no_label.Visible = False
        '
        'FampattblBindingSource
        '
        Me.FampattblBindingSource.DataMember = "fam_pat_tbl"
        Me.FampattblBindingSource.DataSource = Me.MoneyDataSet
        '
        'pat_sel_base_date_text111
        '
        Me.pat_sel_base_date_text111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl1BindingSource, "base_date", True))
        Me.pat_sel_base_date_text111.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_base_date_text111.Location = New System.Drawing.Point(83, 17)
        Me.pat_sel_base_date_text111.MaxLength = 10
        Me.pat_sel_base_date_text111.Name = "pat_sel_base_date_text111"
        Me.pat_sel_base_date_text111.ReadOnly = True
        Me.pat_sel_base_date_text111.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text111.TabIndex = 10
        Me.pat_sel_base_date_text111.Visible = False
        '
        'pat_sel_base_date_text21
        '
        Me.pat_sel_base_date_text21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl2BindingSource, "base_date", True))
        Me.pat_sel_base_date_text21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_base_date_text21.Location = New System.Drawing.Point(176, 17)
        Me.pat_sel_base_date_text21.MaxLength = 10
        Me.pat_sel_base_date_text21.Name = "pat_sel_base_date_text21"
        Me.pat_sel_base_date_text21.ReadOnly = True
        Me.pat_sel_base_date_text21.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text21.TabIndex = 10
        Me.pat_sel_base_date_text21.Visible = False
        '
        'pat_sel_base_date_text31
        '
        Me.pat_sel_base_date_text31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl3BindingSource, "base_date", True))
        Me.pat_sel_base_date_text31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_base_date_text31.Location = New System.Drawing.Point(281, 17)
        Me.pat_sel_base_date_text31.MaxLength = 10
        Me.pat_sel_base_date_text31.Name = "pat_sel_base_date_text31"
        Me.pat_sel_base_date_text31.ReadOnly = True
        Me.pat_sel_base_date_text31.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text31.TabIndex = 10
        Me.pat_sel_base_date_text31.Visible = False
        '
        'pat_sel_base_date_text51
        '
        Me.pat_sel_base_date_text51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl5BindingSource, "base_date", True))
        Me.pat_sel_base_date_text51.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_base_date_text51.Location = New System.Drawing.Point(492, 17)
        Me.pat_sel_base_date_text51.MaxLength = 10
        Me.pat_sel_base_date_text51.Name = "pat_sel_base_date_text51"
        Me.pat_sel_base_date_text51.ReadOnly = True
        Me.pat_sel_base_date_text51.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text51.TabIndex = 10
        Me.pat_sel_base_date_text51.Visible = False
        '
        'pat_sel_base_date_text41
        '
        Me.pat_sel_base_date_text41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Fampattbl4BindingSource, "base_date", True))
        Me.pat_sel_base_date_text41.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pat_sel_base_date_text41.Location = New System.Drawing.Point(385, 17)
        Me.pat_sel_base_date_text41.MaxLength = 10
        Me.pat_sel_base_date_text41.Name = "pat_sel_base_date_text41"
        Me.pat_sel_base_date_text41.ReadOnly = True
        Me.pat_sel_base_date_text41.Size = New System.Drawing.Size(87, 18)
        Me.pat_sel_base_date_text41.TabIndex = 10
        Me.pat_sel_base_date_text41.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.fami_sel
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(250, 437)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'back_menu_panel
        '
        Me.back_menu_panel.BackColor = System.Drawing.Color.Silver
        Me.back_menu_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.back_menu_panel.Controls.Add(Me.back_menu_btn)
        Me.back_menu_panel.Location = New System.Drawing.Point(893, 27)
        Me.back_menu_panel.Name = "back_menu_panel"
        Me.back_menu_panel.Size = New System.Drawing.Size(116, 126)
        Me.back_menu_panel.TabIndex = 32
        '
        'back_menu_btn
        '
        Me.back_menu_btn.BackColor = System.Drawing.Color.LightGray
        Me.back_menu_btn.Location = New System.Drawing.Point(5, 5)
        Me.back_menu_btn.Name = "back_menu_btn"
        Me.back_menu_btn.Size = New System.Drawing.Size(104, 55)
        Me.back_menu_btn.TabIndex = 1
        Me.back_menu_btn.Text = "リストに戻る"
        Me.back_menu_btn.UseVisualStyleBackColor = False
        Me.back_menu_btn.Visible = False
        '
        'tab_plan
        '
        Me.tab_plan.Controls.Add(Me.tab_plan_1)
        Me.tab_plan.ImageList = Me.tab_imagelist
        Me.tab_plan.Location = New System.Drawing.Point(4, 27)
        Me.tab_plan.Name = "tab_plan"
        Me.tab_plan.SelectedIndex = 0
        Me.tab_plan.Size = New System.Drawing.Size(880, 126)
        Me.tab_plan.TabIndex = 26
        '
        'tab_plan_1
        '
        Me.tab_plan_1.BackColor = System.Drawing.Color.Silver
        Me.tab_plan_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tab_plan_1.Controls.Add(Me.sel_pat_text)
        Me.tab_plan_1.Controls.Add(Me.plan_sel_family_no)
        Me.tab_plan_1.Controls.Add(Me.name_fam7)
        Me.tab_plan_1.Controls.Add(Me.pic_fam7)
        Me.tab_plan_1.Controls.Add(Me.name_fam6)
        Me.tab_plan_1.Controls.Add(Me.pic_fam6)
        Me.tab_plan_1.Controls.Add(Me.name_fam5)
        Me.tab_plan_1.Controls.Add(Me.pic_fam5)
        Me.tab_plan_1.Controls.Add(Me.name_fam4)
        Me.tab_plan_1.Controls.Add(Me.pic_fam4)
        Me.tab_plan_1.Controls.Add(Me.name_fam3)
        Me.tab_plan_1.Controls.Add(Me.pic_fam3)
        Me.tab_plan_1.Controls.Add(Me.name_fam2)
        Me.tab_plan_1.Controls.Add(Me.pic_fam2)
        Me.tab_plan_1.Controls.Add(Me.name_fam1)
        Me.tab_plan_1.Controls.Add(Me.pic_fam1)
        Me.tab_plan_1.Controls.Add(Me.pattern_sel)
        Me.tab_plan_1.Controls.Add(Me.plan_title_label)
        Me.tab_plan_1.Controls.Add(Me.lifeplan_title_label)
        Me.tab_plan_1.Controls.Add(Me.lifeplan_pay_panel)
        Me.tab_plan_1.Controls.Add(Me.lifeplan_income_panel)
        Me.tab_plan_1.Controls.Add(Me.family_data_label)
        Me.tab_plan_1.Controls.Add(Me.family_datalist)
        Me.tab_plan_1.Controls.Add(Me.last_update_panel)
        Me.tab_plan_1.Controls.Add(Me.base_date_panel)
        Me.tab_plan_1.Controls.Add(Me.closing_month_title_label)
        Me.tab_plan_1.Controls.Add(Me.closing_month)
        Me.tab_plan_1.Controls.Add(Me.last_update_title_label)
        Me.tab_plan_1.Controls.Add(Me.base_date_title_label)
        Me.tab_plan_1.Controls.Add(Me.main_name_panel)
        Me.tab_plan_1.Controls.Add(Me.main_name_title_label)
        Me.tab_plan_1.Controls.Add(Me.lifeplan_income_title_label)
        Me.tab_plan_1.Controls.Add(Me.lifeplan_pay_titile_label)
        Me.tab_plan_1.ImageIndex = 10
        Me.tab_plan_1.Location = New System.Drawing.Point(4, 23)
        Me.tab_plan_1.Name = "tab_plan_1"
        Me.tab_plan_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_plan_1.Size = New System.Drawing.Size(872, 99)
        Me.tab_plan_1.TabIndex = 0
        Me.tab_plan_1.Text = "プラン詳細"
        '
        'sel_pat_text
        '
        Me.sel_pat_text.Location = New System.Drawing.Point(113, 50)
        Me.sel_pat_text.Name = "sel_pat_text"
        Me.sel_pat_text.Size = New System.Drawing.Size(100, 18)
        Me.sel_pat_text.TabIndex = 54
        Me.sel_pat_text.Visible = False
        '
        'plan_sel_family_no
        '
        Me.plan_sel_family_no.Location = New System.Drawing.Point(7, 50)
        Me.plan_sel_family_no.Name = "plan_sel_family_no"
        Me.plan_sel_family_no.Size = New System.Drawing.Size(100, 18)
        Me.plan_sel_family_no.TabIndex = 53
        Me.plan_sel_family_no.Visible = False
        '
        'name_fam7
        '
        Me.name_fam7.AutoSize = True
        Me.name_fam7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.name_fam7.Location = New System.Drawing.Point(743, 79)
        Me.name_fam7.Name = "name_fam7"
        Me.name_fam7.Size = New System.Drawing.Size(0, 11)
        Me.name_fam7.TabIndex = 51
        '
        'pic_fam7
        '
        Me.pic_fam7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_fam7.Location = New System.Drawing.Point(729, 76)
        Me.pic_fam7.Name = "pic_fam7"
        Me.pic_fam7.Size = New System.Drawing.Size(10, 15)
        Me.pic_fam7.TabIndex = 50
        Me.pic_fam7.TabStop = False
        '
        'name_fam6
        '
        Me.name_fam6.AutoSize = True
        Me.name_fam6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.name_fam6.Location = New System.Drawing.Point(635, 79)
        Me.name_fam6.Name = "name_fam6"
        Me.name_fam6.Size = New System.Drawing.Size(0, 11)
        Me.name_fam6.TabIndex = 49
        '
        'pic_fam6
        '
        Me.pic_fam6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_fam6.Location = New System.Drawing.Point(621, 76)
        Me.pic_fam6.Name = "pic_fam6"
        Me.pic_fam6.Size = New System.Drawing.Size(10, 15)
        Me.pic_fam6.TabIndex = 48
        Me.pic_fam6.TabStop = False
        '
        'name_fam5
        '
        Me.name_fam5.AutoSize = True
        Me.name_fam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.name_fam5.Location = New System.Drawing.Point(531, 79)
        Me.name_fam5.Name = "name_fam5"
        Me.name_fam5.Size = New System.Drawing.Size(0, 11)
        Me.name_fam5.TabIndex = 47
        '
        'pic_fam5
        '
        Me.pic_fam5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_fam5.Location = New System.Drawing.Point(517, 76)
        Me.pic_fam5.Name = "pic_fam5"
        Me.pic_fam5.Size = New System.Drawing.Size(10, 15)
        Me.pic_fam5.TabIndex = 46
        Me.pic_fam5.TabStop = False
        '
        'name_fam4
        '
        Me.name_fam4.AutoSize = True
        Me.name_fam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.name_fam4.Location = New System.Drawing.Point(426, 79)
        Me.name_fam4.Name = "name_fam4"
        Me.name_fam4.Size = New System.Drawing.Size(0, 11)
        Me.name_fam4.TabIndex = 45
        '
        'pic_fam4
        '
        Me.pic_fam4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_fam4.Location = New System.Drawing.Point(412, 76)
        Me.pic_fam4.Name = "pic_fam4"
        Me.pic_fam4.Size = New System.Drawing.Size(10, 15)
        Me.pic_fam4.TabIndex = 44
        Me.pic_fam4.TabStop = False
        '
        'name_fam3
        '
        Me.name_fam3.AutoSize = True
        Me.name_fam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.name_fam3.Location = New System.Drawing.Point(317, 79)
        Me.name_fam3.Name = "name_fam3"
        Me.name_fam3.Size = New System.Drawing.Size(0, 11)
        Me.name_fam3.TabIndex = 43
        '
        'pic_fam3
        '
        Me.pic_fam3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_fam3.Location = New System.Drawing.Point(303, 76)
        Me.pic_fam3.Name = "pic_fam3"
        Me.pic_fam3.Size = New System.Drawing.Size(10, 15)
        Me.pic_fam3.TabIndex = 42
        Me.pic_fam3.TabStop = False
        '
        'name_fam2
        '
        Me.name_fam2.AutoSize = True
        Me.name_fam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.name_fam2.Location = New System.Drawing.Point(207, 79)
        Me.name_fam2.Name = "name_fam2"
        Me.name_fam2.Size = New System.Drawing.Size(0, 11)
        Me.name_fam2.TabIndex = 41
        '
        'pic_fam2
        '
        Me.pic_fam2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_fam2.Location = New System.Drawing.Point(193, 76)
        Me.pic_fam2.Name = "pic_fam2"
        Me.pic_fam2.Size = New System.Drawing.Size(10, 15)
        Me.pic_fam2.TabIndex = 40
        Me.pic_fam2.TabStop = False
        '
        'name_fam1
        '
        Me.name_fam1.AutoSize = True
        Me.name_fam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.name_fam1.Location = New System.Drawing.Point(99, 79)
        Me.name_fam1.Name = "name_fam1"
        Me.name_fam1.Size = New System.Drawing.Size(0, 11)
        Me.name_fam1.TabIndex = 39
        '
        'pic_fam1
        '
        Me.pic_fam1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pic_fam1.Location = New System.Drawing.Point(85, 76)
        Me.pic_fam1.Name = "pic_fam1"
        Me.pic_fam1.Size = New System.Drawing.Size(10, 15)
        Me.pic_fam1.TabIndex = 38
        Me.pic_fam1.TabStop = False
        '
        'pattern_sel
        '
        Me.pattern_sel.DataSource = Me.FampattblBindingSource
        Me.pattern_sel.DisplayMember = "pat_name"
        Me.pattern_sel.FormattingEnabled = True
        Me.pattern_sel.Location = New System.Drawing.Point(82, 27)
        Me.pattern_sel.Name = "pattern_sel"
        Me.pattern_sel.Size = New System.Drawing.Size(135, 19)
        Me.pattern_sel.TabIndex = 37
        Me.pattern_sel.ValueMember = "fami_pat_no"
        '
        'plan_title_label
        '
        Me.plan_title_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.plan_title_label.ForeColor = System.Drawing.Color.Black
        Me.plan_title_label.Location = New System.Drawing.Point(5, 28)
        Me.plan_title_label.Name = "plan_title_label"
        Me.plan_title_label.Padding = New System.Windows.Forms.Padding(4, 5, 10, 4)
        Me.plan_title_label.Size = New System.Drawing.Size(71, 18)
        Me.plan_title_label.TabIndex = 36
        Me.plan_title_label.Text = "パターン名"
        '
        'lifeplan_title_label
        '
        Me.lifeplan_title_label.AutoSize = True
        Me.lifeplan_title_label.BackColor = System.Drawing.Color.Silver
        Me.lifeplan_title_label.ForeColor = System.Drawing.Color.Black
        Me.lifeplan_title_label.Location = New System.Drawing.Point(616, 6)
        Me.lifeplan_title_label.Name = "lifeplan_title_label"
        Me.lifeplan_title_label.Size = New System.Drawing.Size(74, 11)
        Me.lifeplan_title_label.TabIndex = 33
        Me.lifeplan_title_label.Text = "生きてるプランの"
        '
        'lifeplan_pay_panel
        '
        Me.lifeplan_pay_panel.Enabled = False
        Me.lifeplan_pay_panel.Location = New System.Drawing.Point(721, 49)
        Me.lifeplan_pay_panel.Name = "lifeplan_pay_panel"
        Me.lifeplan_pay_panel.Size = New System.Drawing.Size(135, 18)
        Me.lifeplan_pay_panel.TabIndex = 62
        '
        'lifeplan_income_panel
        '
        Me.lifeplan_income_panel.Enabled = False
        Me.lifeplan_income_panel.Location = New System.Drawing.Point(721, 23)
        Me.lifeplan_income_panel.Name = "lifeplan_income_panel"
        Me.lifeplan_income_panel.Size = New System.Drawing.Size(135, 18)
        Me.lifeplan_income_panel.TabIndex = 61
        '
        'family_data_label
        '
        Me.family_data_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.family_data_label.ForeColor = System.Drawing.Color.Black
        Me.family_data_label.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.family_data_label.Location = New System.Drawing.Point(5, 74)
        Me.family_data_label.Name = "family_data_label"
        Me.family_data_label.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.family_data_label.Size = New System.Drawing.Size(854, 19)
        Me.family_data_label.TabIndex = 30
        Me.family_data_label.Text = "家族構成"
        '
        'family_datalist
        '
        Me.family_datalist.AllowUserToAddRows = False
        Me.family_datalist.AllowUserToDeleteRows = False
        Me.family_datalist.AllowUserToResizeColumns = False
        Me.family_datalist.AllowUserToResizeRows = False
        Me.family_datalist.BackgroundColor = System.Drawing.Color.White
        Me.family_datalist.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.family_datalist.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.family_datalist.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.family_datalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.family_datalist.ColumnHeadersVisible = False
        Me.family_datalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.family_name, Me.family_age})
        Me.family_datalist.Location = New System.Drawing.Point(455, 4)
        Me.family_datalist.Name = "family_datalist"
        Me.family_datalist.ReadOnly = True
        Me.family_datalist.RowHeadersVisible = False
        Me.family_datalist.RowTemplate.Height = 21
        Me.family_datalist.Size = New System.Drawing.Size(140, 65)
        Me.family_datalist.TabIndex = 29
        Me.family_datalist.Visible = False
        '
        'family_name
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.family_name.DefaultCellStyle = DataGridViewCellStyle13
        Me.family_name.HeaderText = "Column1"
        Me.family_name.Name = "family_name"
        Me.family_name.ReadOnly = True
        Me.family_name.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.family_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.family_name.Width = 95
        '
        'family_age
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.family_age.DefaultCellStyle = DataGridViewCellStyle12
        Me.family_age.HeaderText = "Column2"
        Me.family_age.Name = "family_age"
        Me.family_age.ReadOnly = True
        Me.family_age.Width = 40
        '
        'last_update_panel
        '
        Me.last_update_panel.Enabled = False
        Me.last_update_panel.Location = New System.Drawing.Point(312, 27)
        Me.last_update_panel.Name = "last_update_panel"
        Me.last_update_panel.Size = New System.Drawing.Size(135, 18)
        Me.last_update_panel.TabIndex = 60
        '
        'base_date_panel
        '
        Me.base_date_panel.Enabled = False
        Me.base_date_panel.Location = New System.Drawing.Point(312, 4)
        Me.base_date_panel.Name = "base_date_panel"
        Me.base_date_panel.Size = New System.Drawing.Size(135, 18)
        Me.base_date_panel.TabIndex = 59
        '
        'closing_month_title_label
        '
        Me.closing_month_title_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.closing_month_title_label.ForeColor = System.Drawing.Color.Black
        Me.closing_month_title_label.Location = New System.Drawing.Point(233, 51)
        Me.closing_month_title_label.Name = "closing_month_title_label"
        Me.closing_month_title_label.Padding = New System.Windows.Forms.Padding(4, 5, 29, 4)
        Me.closing_month_title_label.Size = New System.Drawing.Size(71, 18)
        Me.closing_month_title_label.TabIndex = 25
        Me.closing_month_title_label.Text = "決算月"
        '
        'closing_month
        '
        Me.closing_month.Location = New System.Drawing.Point(312, 50)
        Me.closing_month.Name = "closing_month"
        Me.closing_month.Size = New System.Drawing.Size(135, 18)
        Me.closing_month.TabIndex = 58
        Me.closing_month.TabStop = False
        '
        'last_update_title_label
        '
        Me.last_update_title_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.last_update_title_label.ForeColor = System.Drawing.Color.Black
        Me.last_update_title_label.Location = New System.Drawing.Point(233, 28)
        Me.last_update_title_label.Name = "last_update_title_label"
        Me.last_update_title_label.Padding = New System.Windows.Forms.Padding(4, 5, 0, 4)
        Me.last_update_title_label.Size = New System.Drawing.Size(71, 18)
        Me.last_update_title_label.TabIndex = 24
        Me.last_update_title_label.Text = "最終更新日"
        '
        'base_date_title_label
        '
        Me.base_date_title_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.base_date_title_label.ForeColor = System.Drawing.Color.Black
        Me.base_date_title_label.Location = New System.Drawing.Point(233, 5)
        Me.base_date_title_label.Name = "base_date_title_label"
        Me.base_date_title_label.Padding = New System.Windows.Forms.Padding(4, 5, 29, 4)
        Me.base_date_title_label.Size = New System.Drawing.Size(71, 18)
        Me.base_date_title_label.TabIndex = 23
        Me.base_date_title_label.Text = "基準日"
        '
        'main_name_panel
        '
        Me.main_name_panel.BackColor = System.Drawing.Color.White
        Me.main_name_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.main_name_panel.Controls.Add(Me.main_name)
        Me.main_name_panel.Enabled = False
        Me.main_name_panel.Location = New System.Drawing.Point(82, 4)
        Me.main_name_panel.Name = "main_name_panel"
        Me.main_name_panel.Size = New System.Drawing.Size(135, 19)
        Me.main_name_panel.TabIndex = 17
        '
        'main_name
        '
        Me.main_name.AutoSize = True
        Me.main_name.Location = New System.Drawing.Point(3, 2)
        Me.main_name.Name = "main_name"
        Me.main_name.Size = New System.Drawing.Size(0, 11)
        Me.main_name.TabIndex = 0
        '
        'main_name_title_label
        '
        Me.main_name_title_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.main_name_title_label.ForeColor = System.Drawing.Color.Black
        Me.main_name_title_label.Location = New System.Drawing.Point(5, 5)
        Me.main_name_title_label.Name = "main_name_title_label"
        Me.main_name_title_label.Padding = New System.Windows.Forms.Padding(4, 5, 20, 4)
        Me.main_name_title_label.Size = New System.Drawing.Size(71, 18)
        Me.main_name_title_label.TabIndex = 16
        Me.main_name_title_label.Text = "お客様名"
        '
        'lifeplan_income_title_label
        '
        Me.lifeplan_income_title_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lifeplan_income_title_label.ForeColor = System.Drawing.Color.White
        Me.lifeplan_income_title_label.Location = New System.Drawing.Point(635, 20)
        Me.lifeplan_income_title_label.Name = "lifeplan_income_title_label"
        Me.lifeplan_income_title_label.Padding = New System.Windows.Forms.Padding(5, 7, 0, 0)
        Me.lifeplan_income_title_label.Size = New System.Drawing.Size(224, 24)
        Me.lifeplan_income_title_label.TabIndex = 34
        Me.lifeplan_income_title_label.Text = "総収入"
        '
        'lifeplan_pay_titile_label
        '
        Me.lifeplan_pay_titile_label.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lifeplan_pay_titile_label.ForeColor = System.Drawing.Color.White
        Me.lifeplan_pay_titile_label.Location = New System.Drawing.Point(635, 47)
        Me.lifeplan_pay_titile_label.Name = "lifeplan_pay_titile_label"
        Me.lifeplan_pay_titile_label.Padding = New System.Windows.Forms.Padding(5, 7, 0, 0)
        Me.lifeplan_pay_titile_label.Size = New System.Drawing.Size(224, 24)
        Me.lifeplan_pay_titile_label.TabIndex = 35
        Me.lifeplan_pay_titile_label.Text = "総支出"
        '
        'FamilytblBindingSource
        '
        Me.FamilytblBindingSource.DataMember = "family_tbl"
        Me.FamilytblBindingSource.DataSource = Me.MoneyDataSet
        '
        'help_panel
        '
        Me.help_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.help_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.help_panel.Controls.Add(Me.PictureBox2)
        Me.help_panel.Controls.Add(Me.help_label)
        Me.help_panel.ForeColor = System.Drawing.Color.White
        Me.help_panel.Location = New System.Drawing.Point(4, 548)
        Me.help_panel.Name = "help_panel"
        Me.help_panel.Size = New System.Drawing.Size(1008, 25)
        Me.help_panel.TabIndex = 33
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(12, 16)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'help_label
        '
        Me.help_label.AutoSize = True
        Me.help_label.ForeColor = System.Drawing.Color.BlanchedAlmond
        Me.help_label.Location = New System.Drawing.Point(21, 6)
        Me.help_label.Name = "help_label"
        Me.help_label.Size = New System.Drawing.Size(31, 11)
        Me.help_label.TabIndex = 0
        Me.help_label.Text = "ヘルプ"
        '
        'tab_botton
        '
        Me.tab_botton.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tab_botton.Controls.Add(Me.TabPage2)
        Me.tab_botton.Controls.Add(Me.TabPage1)
        Me.tab_botton.ImageList = Me.tab_imagelist
        Me.tab_botton.Location = New System.Drawing.Point(4, 577)
        Me.tab_botton.Name = "tab_botton"
        Me.tab_botton.SelectedIndex = 0
        Me.tab_botton.Size = New System.Drawing.Size(1008, 104)
        Me.tab_botton.TabIndex = 34
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.Cover_btn)
        Me.TabPage2.Controls.Add(Me.reflect_btn)
        Me.TabPage2.Controls.Add(Me.hearing_sheet_btn)
        Me.TabPage2.Controls.Add(Me.loan_plan_btn)
        Me.TabPage2.Controls.Add(Me.easy_alocation_btn)
        Me.TabPage2.Controls.Add(Me.flow_stock_btn)
        Me.TabPage2.Controls.Add(Me.saving_graph_btn)
        Me.TabPage2.Controls.Add(Me.cash_flow_btn)
        Me.TabPage2.Controls.Add(Me.master_btn)
        Me.TabPage2.ImageIndex = 11
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1000, 77)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "出力ボタン"
        '
        'Cover_btn
        '
        Me.Cover_btn.BackColor = System.Drawing.Color.Silver
        Me.Cover_btn.Enabled = False
        Me.Cover_btn.Location = New System.Drawing.Point(116, 9)
        Me.Cover_btn.Name = "Cover_btn"
        Me.Cover_btn.Size = New System.Drawing.Size(100, 55)
        Me.Cover_btn.TabIndex = 25
        Me.Cover_btn.Text = "表紙"
        Me.Cover_btn.UseVisualStyleBackColor = False
        '
        'reflect_btn
        '
        Me.reflect_btn.BackColor = System.Drawing.Color.Red
        Me.reflect_btn.Enabled = False
        Me.reflect_btn.ForeColor = System.Drawing.Color.White
        Me.reflect_btn.Location = New System.Drawing.Point(774, 9)
        Me.reflect_btn.Name = "reflect_btn"
        Me.reflect_btn.Size = New System.Drawing.Size(100, 55)
        Me.reflect_btn.TabIndex = 24
        Me.reflect_btn.Text = "反映"
        Me.reflect_btn.UseVisualStyleBackColor = False
        '
        'hearing_sheet_btn
        '
        Me.hearing_sheet_btn.BackColor = System.Drawing.Color.Silver
        Me.hearing_sheet_btn.Enabled = False
        Me.hearing_sheet_btn.Location = New System.Drawing.Point(887, 9)
        Me.hearing_sheet_btn.Name = "hearing_sheet_btn"
        Me.hearing_sheet_btn.Size = New System.Drawing.Size(100, 55)
        Me.hearing_sheet_btn.TabIndex = 23
        Me.hearing_sheet_btn.Text = "ヒアリングシート"
        Me.hearing_sheet_btn.UseVisualStyleBackColor = False
        '
        'loan_plan_btn
        '
        Me.loan_plan_btn.BackColor = System.Drawing.Color.Silver
        Me.loan_plan_btn.Enabled = False
        Me.loan_plan_btn.Location = New System.Drawing.Point(664, 9)
        Me.loan_plan_btn.Name = "loan_plan_btn"
        Me.loan_plan_btn.Size = New System.Drawing.Size(100, 55)
        Me.loan_plan_btn.TabIndex = 22
        Me.loan_plan_btn.Text = "ローン返済計画書"
        Me.loan_plan_btn.UseVisualStyleBackColor = False
        '
        'easy_alocation_btn
        '
        Me.easy_alocation_btn.BackColor = System.Drawing.Color.Silver
        Me.easy_alocation_btn.Enabled = False
        Me.easy_alocation_btn.Location = New System.Drawing.Point(554, 9)
        Me.easy_alocation_btn.Name = "easy_alocation_btn"
        Me.easy_alocation_btn.Size = New System.Drawing.Size(100, 55)
        Me.easy_alocation_btn.TabIndex = 21
        Me.easy_alocation_btn.Text = "簡単アロケーション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.easy_alocation_btn.UseVisualStyleBackColor = False
        '
        'flow_stock_btn
        '
        Me.flow_stock_btn.BackColor = System.Drawing.Color.Silver
        Me.flow_stock_btn.Enabled = False
        Me.flow_stock_btn.Location = New System.Drawing.Point(448, 9)
        Me.flow_stock_btn.Name = "flow_stock_btn"
        Me.flow_stock_btn.Size = New System.Drawing.Size(100, 55)
        Me.flow_stock_btn.TabIndex = 20
        Me.flow_stock_btn.Text = "フローストック現状" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.flow_stock_btn.UseVisualStyleBackColor = False
        '
        'saving_graph_btn
        '
        Me.saving_graph_btn.BackColor = System.Drawing.Color.Silver
        Me.saving_graph_btn.Enabled = False
        Me.saving_graph_btn.Location = New System.Drawing.Point(330, 9)
        Me.saving_graph_btn.Name = "saving_graph_btn"
        Me.saving_graph_btn.Size = New System.Drawing.Size(112, 55)
        Me.saving_graph_btn.TabIndex = 19
        Me.saving_graph_btn.Text = "      キャシュフローと      貯蓄残高推移グラフ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.saving_graph_btn.UseVisualStyleBackColor = False
        '
        'cash_flow_btn
        '
        Me.cash_flow_btn.BackColor = System.Drawing.Color.Silver
        Me.cash_flow_btn.Enabled = False
        Me.cash_flow_btn.Location = New System.Drawing.Point(222, 9)
        Me.cash_flow_btn.Name = "cash_flow_btn"
        Me.cash_flow_btn.Size = New System.Drawing.Size(100, 55)
        Me.cash_flow_btn.TabIndex = 18
        Me.cash_flow_btn.Text = "全シート"
        Me.cash_flow_btn.UseVisualStyleBackColor = False
        '
        'master_btn
        '
        Me.master_btn.BackColor = System.Drawing.Color.Yellow
        Me.master_btn.Enabled = False
        Me.master_btn.Location = New System.Drawing.Point(10, 9)
        Me.master_btn.Name = "master_btn"
        Me.master_btn.Size = New System.Drawing.Size(100, 55)
        Me.master_btn.TabIndex = 17
        Me.master_btn.Text = "マスタ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.master_btn.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dataRead)
        Me.TabPage1.Controls.Add(Me.dataOut)
        Me.TabPage1.ImageIndex = 10
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1000, 77)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "データ操作"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dataRead
        '
        Me.dataRead.BackColor = System.Drawing.Color.White
        Me.dataRead.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dataRead.Location = New System.Drawing.Point(112, 12)
        Me.dataRead.Name = "dataRead"
        Me.dataRead.Size = New System.Drawing.Size(100, 55)
        Me.dataRead.TabIndex = 21
        Me.dataRead.Text = "インポート"
        Me.dataRead.UseVisualStyleBackColor = False
        '
        'dataOut
        '
        Me.dataOut.BackColor = System.Drawing.Color.White
        Me.dataOut.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dataOut.Location = New System.Drawing.Point(6, 12)
        Me.dataOut.Name = "dataOut"
        Me.dataOut.Size = New System.Drawing.Size(100, 55)
        Me.dataOut.TabIndex = 20
        Me.dataOut.Text = "エクスポート"
        Me.dataOut.UseVisualStyleBackColor = False
        '
        'Fam_pat_tblTableAdapter
        '
        Me.Fam_pat_tblTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.all_income_tblTableAdapter = Nothing
        Me.TableAdapterManager.all_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.ano_imcome_tblTableAdapter = Nothing
        Me.TableAdapterManager.ano_imcomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.ano_income_mstTableAdapter = Nothing
        Me.TableAdapterManager.arrd_found_c1year_tblTableAdapter = Nothing
        Me.TableAdapterManager.arrd_found_c2year_tblTableAdapter = Nothing
        Me.TableAdapterManager.arrd_found_dyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.arrd_found_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.arrd_found_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.arrd_found_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.arrd_found_tblTableAdapter = Nothing
        Me.TableAdapterManager.asset_mstTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.build_type_mst1TableAdapter = Nothing
        Me.TableAdapterManager.build_type_mst2TableAdapter = Nothing
        Me.TableAdapterManager.bus_bene_cyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.bus_bene_dyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.bus_bene_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.bus_bene_tblTableAdapter = Nothing
        Me.TableAdapterManager.change1_mstTableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl_upvalTableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl4TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl5TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl6TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl7TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tbl8TableAdapter = Nothing
        Me.TableAdapterManager.child_edu_tblTableAdapter = Nothing
        Me.TableAdapterManager.child_eduyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.child_mar_tblTableAdapter = Nothing
        Me.TableAdapterManager.child_maryear_tblTableAdapter = Nothing
        Me.TableAdapterManager.da_company_mstTableAdapter = Nothing
        Me.TableAdapterManager.da_tax_mstTableAdapter = Nothing
        Me.TableAdapterManager.da_type_mstTableAdapter = Nothing
        Me.TableAdapterManager.damage_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager.damage_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager.damage_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.disurv_mstTableAdapter = Nothing
        Me.TableAdapterManager.durable_goods_mstTableAdapter = Nothing
        Me.TableAdapterManager.durable_goods_tblTableAdapter = Nothing
        Me.TableAdapterManager.durable_goodsyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.earnings_rate_tblTableAdapter = Nothing
        Me.TableAdapterManager.edu_mstTableAdapter = Nothing
        Me.TableAdapterManager.eme_ano_income_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_ano_incomeyear_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_ano_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl_upvalTableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_1TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_2TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_3TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_4TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_5TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_6TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_7TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl1_8TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_1TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_2TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_3TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_4TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_5TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_6TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_7TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl2_8TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_1TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_2TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_3TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_4TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_5TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_6TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_7TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl3_8TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_1TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_2TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_3TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_4TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_5TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_6TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_7TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tbl4_8TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_edu_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_mar_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_mar_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_mar_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.eme_chi_mar_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_child_eduyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_child_maryear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_damage_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager.eme_damage_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_damage_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_dura_goods_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_dura_goods_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.eme_dura_goods_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.eme_dura_goods_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_durable_goodsyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_fut_inc_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_hou_yc_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_house_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_house_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.eme_house_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.eme_house_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_houseyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_leisure_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_leisure_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.eme_leisure_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.eme_leisure_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_leisureyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_life_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager.eme_life_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_life_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_loan_tblsTableAdapter = Nothing
        Me.TableAdapterManager.eme_loan_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_loanyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_re_interd_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_re_interdyear_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_re_interdyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_second_life_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_second_life_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.eme_second_life_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.eme_second_life_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_second_lifeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_soc_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_soc_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_tax_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_taxyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_tmp_income_tblTableAdapter = Nothing
        Me.TableAdapterManager.eme_tmp_incomeyear_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.eme_tmp_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.emergency_in_mstTableAdapter = Nothing
        Me.TableAdapterManager.emergency_pat_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.emergency_pat_tbl2TableAdapter = Nothing
        Me.TableAdapterManager.emergency_pat_tbl3TableAdapter = Nothing
        Me.TableAdapterManager.emergency_pat_tblTableAdapter = Nothing
        Me.TableAdapterManager.era_mstTableAdapter = Nothing
        Me.TableAdapterManager.fam_pat_tbl_f1TableAdapter = Nothing
        Me.TableAdapterManager.fam_pat_tbl1TableAdapter = Me.Fam_pat_tbl1TableAdapter
        Me.TableAdapterManager.fam_pat_tbl2TableAdapter = Me.Fam_pat_tbl2TableAdapter
        Me.TableAdapterManager.fam_pat_tbl3TableAdapter = Me.Fam_pat_tbl3TableAdapter
        Me.TableAdapterManager.fam_pat_tbl4TableAdapter = Me.Fam_pat_tbl4TableAdapter
        Me.TableAdapterManager.fam_pat_tbl5TableAdapter = Me.Fam_pat_tbl5TableAdapter
        Me.TableAdapterManager.fam_pat_tblTableAdapter = Me.Fam_pat_tblTableAdapter
        Me.TableAdapterManager.fam_stru_tbl_chiTableAdapter = Nothing
        Me.TableAdapterManager.fam_stru_tblTableAdapter = Nothing
        Me.TableAdapterManager.family_tblTableAdapter = Me.Family_tblTableAdapter
        Me.TableAdapterManager.fin_asset_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.fin_asset_tblTableAdapter = Nothing
        Me.TableAdapterManager.fin_assetyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.from_to_tblTableAdapter = Nothing
        Me.TableAdapterManager.future_inc_tblTableAdapter = Nothing
        Me.TableAdapterManager.future_pay_tblTableAdapter = Nothing
        Me.TableAdapterManager.hc_type_mstTableAdapter = Nothing
        Me.TableAdapterManager.hh_item_mstTableAdapter = Nothing
        Me.TableAdapterManager.hou_yc_tblTableAdapter = Nothing
        Me.TableAdapterManager.house_inv_mstTableAdapter = Nothing
        Me.TableAdapterManager.house_rep_mstTableAdapter = Nothing
        Me.TableAdapterManager.house_tblTableAdapter = Nothing
        Me.TableAdapterManager.houseyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.if_sel_mstTableAdapter = Nothing
        Me.TableAdapterManager.increase_budget_ain_tblTableAdapter = Nothing
        Me.TableAdapterManager.increase_budget_dep_tblTableAdapter = Nothing
        Me.TableAdapterManager.increase_budget_in_tblTableAdapter = Nothing
        Me.TableAdapterManager.increase_budget_pay_tblTableAdapter = Nothing
        Me.TableAdapterManager.leisure_mstTableAdapter = Nothing
        Me.TableAdapterManager.leisure_tblTableAdapter = Nothing
        Me.TableAdapterManager.leisureyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.li_company_mstTableAdapter = Nothing
        Me.TableAdapterManager.li_tax_mstTableAdapter = Nothing
        Me.TableAdapterManager.li_type_mstTableAdapter = Nothing
        Me.TableAdapterManager.life_ins_tblsTableAdapter = Nothing
        Me.TableAdapterManager.life_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager.life_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.loan_mstTableAdapter = Nothing
        Me.TableAdapterManager.loan_tblsTableAdapter = Nothing
        Me.TableAdapterManager.loan_tblTableAdapter = Nothing
        Me.TableAdapterManager.loanyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.move_num_mstTableAdapter = Nothing
        Me.TableAdapterManager.oth_income_tblTableAdapter = Nothing
        Me.TableAdapterManager.oth_incomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.payment_tblTableAdapter = Nothing
        Me.TableAdapterManager.paymentyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.pension_cal_tblTableAdapter = Nothing
        Me.TableAdapterManager.re_interd_mstTableAdapter = Nothing
        Me.TableAdapterManager.re_interd_tblTableAdapter = Nothing
        Me.TableAdapterManager.re_interdyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.real_estate_tblTableAdapter = Nothing
        Me.TableAdapterManager.relation_mstTableAdapter = Nothing
        Me.TableAdapterManager.repayment_mst1TableAdapter = Nothing
        Me.TableAdapterManager.repayment_mstTableAdapter = Nothing
        Me.TableAdapterManager.second_life_tblTableAdapter = Nothing
        Me.TableAdapterManager.second_lifyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.setting_mstTableAdapter = Nothing
        Me.TableAdapterManager.sex_mstTableAdapter = Nothing
        Me.TableAdapterManager.soc_ins_tblTableAdapter = Nothing
        Me.TableAdapterManager.soc_insyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.surpen_fai_tbl1TableAdapter = Nothing
        Me.TableAdapterManager.surpen_fai_tblTableAdapter = Nothing
        Me.TableAdapterManager.surpen_faiyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.tax_tblTableAdapter = Nothing
        Me.TableAdapterManager.taxyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.tmp_imcome_tblTableAdapter = Nothing
        Me.TableAdapterManager.tmp_imcomeyear_tblTableAdapter = Nothing
        Me.TableAdapterManager.tmp_income_mstTableAdapter = Nothing
        Me.TableAdapterManager.transfer_fund_tblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.user_hist_tblTableAdapter = Nothing
        Me.TableAdapterManager.user_tblTableAdapter = Nothing
        Me.TableAdapterManager.user_type_mstTableAdapter = Nothing
        Me.TableAdapterManager.yesno_mst1TableAdapter = Nothing
        Me.TableAdapterManager.yesno_mstTableAdapter = Nothing
        '
        'Fam_pat_tbl1TableAdapter
        '
        Me.Fam_pat_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Fam_pat_tbl2TableAdapter
        '
        Me.Fam_pat_tbl2TableAdapter.ClearBeforeFill = True
        '
        'Fam_pat_tbl3TableAdapter
        '
        Me.Fam_pat_tbl3TableAdapter.ClearBeforeFill = True
        '
        'Fam_pat_tbl4TableAdapter
        '
        Me.Fam_pat_tbl4TableAdapter.ClearBeforeFill = True
        '
        'Fam_pat_tbl5TableAdapter
        '
        Me.Fam_pat_tbl5TableAdapter.ClearBeforeFill = True
        '
        'Family_tblTableAdapter
        '
        Me.Family_tblTableAdapter.ClearBeforeFill = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1017, 686)
        Me.Controls.Add(Me.help_panel)
        Me.Controls.Add(Me.tab_botton)
        Me.Controls.Add(Me.tab_plan)
        Me.Controls.Add(Me.back_menu_panel)
        Me.Controls.Add(Me.main_program_panel)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MONEY BALANCE PLANNING"
        Me.main_program_panel.ResumeLayout(False)
        Me.pat_panel1.ResumeLayout(False)
        Me.pat_panel1.PerformLayout()
        CType(Me.Fampattbl1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pat_panel2.ResumeLayout(False)
        Me.pat_panel2.PerformLayout()
        CType(Me.Fampattbl2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pat_panel3.ResumeLayout(False)
        Me.pat_panel3.PerformLayout()
        CType(Me.Fampattbl3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pat_panel4.ResumeLayout(False)
        Me.pat_panel4.PerformLayout()
        CType(Me.Fampattbl4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pat_panel5.ResumeLayout(False)
        Me.pat_panel5.PerformLayout()
        CType(Me.Fampattbl5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.memo_group.ResumeLayout(False)
        Me.memo_group.PerformLayout()
        Me.main_name_big_panel.ResumeLayout(False)
        Me.main_name_big_panel.PerformLayout()
        CType(Me.FampattblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.back_menu_panel.ResumeLayout(False)
        Me.tab_plan.ResumeLayout(False)
        Me.tab_plan_1.ResumeLayout(False)
        Me.tab_plan_1.PerformLayout()
        CType(Me.pic_fam7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_fam6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_fam5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_fam4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_fam3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_fam2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_fam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.family_datalist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.main_name_panel.ResumeLayout(False)
        Me.main_name_panel.PerformLayout()
        CType(Me.FamilytblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.help_panel.ResumeLayout(False)
        Me.help_panel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_botton.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
