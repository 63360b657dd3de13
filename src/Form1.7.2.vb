' Decides which tabs and buttons of the main form stay available for the selected family plan,
' fills up to seven family-member name labels and pictures, and converts between member ages,
' calendar years and school grades. Every query is keyed by the same two values,
' plan_sel_family_no.Text and sel_fami_pat_no.Text, so both must hold the selected family and
' pattern before any method here runs. Several methods read the first fam_pat_tbl row from
' GetDataBy1 and split its base_date on "/", taking the first field as the year, so that row must
' exist. create_name and create_image are the helpers family_status_list uses, and tab pages are
' only ever removed here, never added back.
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic

Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides tabs whose data or prerequisites are absent; it has no declared return type, so it
    ''' returns Object, and the result is always an empty string.
    ''' </summary>
    Public Function tab_status()

        ' A grid row count of exactly 1 removes the six planning tabs and disables the five report
        ' buttons; any other count leaves them as they are.
        If profile_family_datalist.RowCount = 1 Then
            Me.main_program_tabcontrol.TabPages.Remove(Me.financial_assets_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.income_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.pay_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.future_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.child_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.future_balance_tab)
            reflect_btn.Enabled = False
            Cover_btn.Enabled = False
            cash_flow_btn.Enabled = False
            saving_graph_btn.Enabled = False
            master_btn.Enabled = False
        End If

        ' The four emergency pattern tables are queried only to count rows for the check below;
        ' their contents are not read.
        Dim sqrdr As moneyDataSet.emergency_pat_tblDataTable
        sqrdr = Emergency_pat_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim sqrdr1 As moneyDataSet.emergency_pat_tbl1DataTable

        sqrdr1 = Emergency_pat_tbl1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim sqrdr2 As moneyDataSet.emergency_pat_tbl2DataTable
        sqrdr2 = Emergency_pat_tbl2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)


        Dim sqrdr3 As moneyDataSet.emergency_pat_tbl3DataTable

        sqrdr3 = Emergency_pat_tbl3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)


        ' The emergency and life-event tabs are removed only when all four emergency tables are
        ' empty, so one row in any of them keeps all nine tabs.
        If sqrdr.Rows.Count = 0 And sqrdr1.Rows.Count = 0 And sqrdr2.Rows.Count = 0 And sqrdr3.Rows.Count = 0 Then

            Me.main_program_tabcontrol.TabPages.Remove(Me.emergency_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.maineme_future_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.maineme_child_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.subeme_future_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.subeme_child_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.maininc_future_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.maininc_child_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.subinc_future_lifeeve_tab)
            Me.main_program_tabcontrol.TabPages.Remove(Me.subinc_child_lifeeve_tab)

        End If


        Dim sqrdr10 As moneyDataSet.all_incomeyear_tblDataTable
        Dim sqrdr11 As moneyDataSet.oth_incomeyear_tblDataTable
        Dim sqrdr12 As moneyDataSet.re_interdyear_tblDataTable
        Dim sqrdr13 As moneyDataSet.tmp_imcomeyear_tblDataTable
        Dim sqrdr14 As moneyDataSet.ano_imcomeyear_tblDataTable
        Dim sqrdr15 As moneyDataSet.soc_insyear_tblDataTable

        Dim sqlrdr47 As moneyDataSet.taxyear_tblDataTable
        Dim sqlrdr48 As moneyDataSet.paymentyear_tblDataTable
        Dim sqlrdr49 As moneyDataSet.second_lifyear_tblDataTable
        Dim sqlrdr50 As moneyDataSet.houseyear_tblDataTable
        Dim sqlrdr51 As moneyDataSet.child_eduyear_tblDataTable
        Dim sqlrdr52 As moneyDataSet.child_maryear_tblDataTable
        Dim sqlrdr53 As moneyDataSet.durable_goodsyear_tblDataTable
        Dim sqlrdr54 As moneyDataSet.leisureyear_tblDataTable
        Dim sqlrdr55 As moneyDataSet.loanyear_tblDataTable
        Dim sqlrdr56 As moneyDataSet.life_insyear_tblDataTable
        Dim sqlrdr57 As moneyDataSet.damage_insyear_tblDataTable
        Dim sqlrdr58 As moneyDataSet.fin_assetyear_tblDataTable

        Dim sqlrdr_1 As moneyDataSet.fam_pat_tblDataTable
        Dim sqrdr_x As Integer

        ' Each year table is fetched only for its row count, which is paired below with the
        ' matching check flag in the pattern row.
        sqrdr10 = All_incomeyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqrdr11 = Oth_incomeyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqrdr12 = Re_interdyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqrdr13 = Tmp_imcomeyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqrdr14 = Ano_imcomeyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqrdr15 = Soc_insyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        sqlrdr47 = Taxyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr48 = Paymentyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr49 = Second_lifyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr50 = Houseyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr51 = Child_eduyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr52 = Child_maryear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr53 = Durable_goodsyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr54 = Leisureyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr55 = Loanyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr56 = Life_insyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqlrdr57 = Damage_insyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        sqlrdr58 = Fin_assetyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' The checks below read .Item(0) directly, so this query must return at least one row or
        ' an exception is thrown.
        sqlrdr_1 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' sqrdr_x starts at 0 and each block can only raise it to 1, so one unsatisfied category
        ' is enough to hide the fund transfer tab.
        With sqlrdr_1

            ' A category counts as satisfied when its check flag is True or its year table has
            ' rows. Example: financal_asset_chk False with 0 rows sets the flag, while True with 0
            ' rows leaves it alone.
            If Not .Item(0).Isfinancal_asset_chkNull Then
                If .Item(0).financal_asset_chk = False And sqlrdr58.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                ' A null check flag is treated the same as False, so only existing rows can
                ' satisfy the category.
                If sqlrdr58.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isloan_chkNull Then
                If .Item(0).loan_chk = False And sqlrdr55.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr55.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Islife_ins_chkNull Then
                If .Item(0).life_ins_chk = False And sqlrdr56.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr56.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isdamage_ins_chkNull Then
                If .Item(0).damage_ins_chk = False And sqlrdr57.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr57.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isall_income_chkNull Then
                If .Item(0).all_income_chk = False And sqrdr10.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqrdr10.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isoth_income_chkNull Then
                If .Item(0).oth_income_chk = False And sqrdr11.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqrdr11.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isre_interd_chkNull Then
                If .Item(0).re_interd_chk = False And sqrdr12.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqrdr12.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Istmp_income_chkNull Then
                If .Item(0).tmp_income_chk = False And sqrdr13.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqrdr13.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isano_income_chkNull Then
                If .Item(0).ano_income_chk = False And sqrdr14.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqrdr14.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Issoc_ins_chkNull Then
                If .Item(0).soc_ins_chk = False And sqrdr15.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqrdr15.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Istax_chkNull Then
                If .Item(0).tax_chk = False And sqlrdr47.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr47.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Ispayment_chkNull Then

                If .Item(0).payment_chk = False And sqlrdr48.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            Else

                If sqlrdr48.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Ishouse_chkNull Then
                ' Count on the typed table gives the same number as Rows.Count used in the other
                ' blocks.
                If .Item(0).house_chk = False And sqlrdr50.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr50.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isdurable_goods_chkNull Then
                If .Item(0).durable_goods_chk = False And sqlrdr53.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr53.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Isleisure_chkNull Then

                If .Item(0).leisure_chk = False And sqlrdr54.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            Else

                If sqlrdr54.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Issecond_life_chkNull Then
                If .Item(0).second_life_chk = False And sqlrdr49.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr49.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Ischild_mar_chkNull Then

                If .Item(0).child_mar_chk = False And sqlrdr52.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            Else

                If sqlrdr52.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

            If Not .Item(0).Ischild_edu_chkNull Then
                If .Item(0).child_edu_chk = False And sqlrdr51.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If
            Else
                If sqlrdr51.Rows.Count = 0 Then
                    sqrdr_x = 1
                End If

            End If

        End With

        ' The fund transfer tab is removed only after all seventeen categories have been tested.
        If sqrdr_x = 1 Then
            Me.main_program_tabcontrol.TabPages.Remove(Me.fund_transfer_tab)
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Fills the seven fixed name and picture slots from the family structure rows in query order,
    ''' row 0 going to slot 1 and row 6 to slot 7; rows beyond the seventh are ignored and the
    ''' result is always an empty string.
    ''' </summary>
    Public Function family_status_list()
        'family member
        Dim sqrdr As moneyDataSet.fam_stru_tblDataTable

        sqrdr = Fam_stru_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        'set picture create
        If sqrdr.Rows.Count > 0 Then
            ' All four fields must be non-null before the slot is filled, although the label shows
            ' the age column, not the birthday.
            If Not sqrdr(0).Isfam_birthdayNull And Not sqrdr(0).Isfam_nameNull And Not sqrdr(0).Issex_mnoNull And Not sqrdr(0).Isrelation_mnoNull Then

                'create name
                name_fam1.Text = create_name(sqrdr(0).fam_name, (sqrdr(0).age))
                pic_fam1.Image = create_image(sqrdr(0).sex_mno, sqrdr(0).relation_mno)

            Else

                ' An incomplete row only turns the slot background gray; any Text or Image already
                ' set on that slot is left unchanged.
                pic_fam1.BackColor = Color.FromArgb(224, 224, 224)
            End If

        Else

            ' With no rows at all every slot gets the same gray, which is also what happens to
            ' each slot whose row index is past the end of the table.
            pic_fam1.BackColor = Color.FromArgb(224, 224, 224)
        End If

        If sqrdr.Rows.Count > 1 Then

            If Not sqrdr(1).Isfam_birthdayNull And Not sqrdr(1).Isfam_nameNull And Not sqrdr(1).Issex_mnoNull And Not sqrdr(1).Isrelation_mnoNull Then

                'create name
                name_fam2.Text = create_name(sqrdr(1).fam_name, sqrdr(1).age)
                pic_fam2.Image = create_image(sqrdr(1).sex_mno, sqrdr(1).relation_mno)
            Else

                pic_fam2.BackColor = Color.FromArgb(224, 224, 224)
            End If
        Else

            pic_fam2.BackColor = Color.FromArgb(224, 224, 224)


        End If

        If sqrdr.Rows.Count > 2 Then

            If Not sqrdr(2).Isfam_birthdayNull And Not sqrdr(2).Isfam_nameNull And Not sqrdr(2).Issex_mnoNull And Not sqrdr(2).Isrelation_mnoNull Then

                'create name
                name_fam3.Text = create_name(sqrdr(2).fam_name, sqrdr(2).age)
                pic_fam3.Image = create_image(sqrdr(2).sex_mno, sqrdr(2).relation_mno)
            Else

                pic_fam3.BackColor = Color.FromArgb(224, 224, 224)
            End If
        Else

            pic_fam3.BackColor = Color.FromArgb(224, 224, 224)

        End If

        If sqrdr.Rows.Count > 3 Then

            If Not sqrdr(3).Isfam_birthdayNull And Not sqrdr(3).Isfam_nameNull And Not sqrdr(3).Issex_mnoNull And Not sqrdr(3).Isrelation_mnoNull Then

                'create name
                name_fam4.Text = create_name(sqrdr(3).fam_name, sqrdr(3).age)

                pic_fam4.Image = create_image(sqrdr(3).sex_mno, sqrdr(3).relation_mno)
            Else

                pic_fam4.BackColor = Color.FromArgb(224, 224, 224)
            End If
        Else


            pic_fam4.BackColor = Color.FromArgb(224, 224, 224)

        End If

        If sqrdr.Rows.Count > 4 Then

            If Not sqrdr(4).Isfam_birthdayNull And Not sqrdr(4).Isfam_nameNull And Not sqrdr(4).Issex_mnoNull And Not sqrdr(4).Isrelation_mnoNull Then

                'create name
                name_fam5.Text = create_name(sqrdr(4).fam_name, sqrdr(4).age)
                pic_fam5.Image = create_image(sqrdr(4).sex_mno, sqrdr(4).relation_mno)
            Else

                pic_fam5.BackColor = Color.FromArgb(224, 224, 224)
            End If

        Else

            pic_fam5.BackColor = Color.FromArgb(224, 224, 224)


        End If

        If sqrdr.Rows.Count > 5 Then

            If Not sqrdr(5).Isfam_birthdayNull And Not sqrdr(5).Isfam_nameNull And Not sqrdr(5).Issex_mnoNull And Not sqrdr(5).Isrelation_mnoNull Then

                'create name
                name_fam6.Text = create_name(sqrdr(5).fam_name, sqrdr(5).age)
                pic_fam6.Image = create_image(sqrdr(5).sex_mno, sqrdr(5).relation_mno)
            Else

                pic_fam6.BackColor = Color.FromArgb(224, 224, 224)
            End If

        Else

            pic_fam6.BackColor = Color.FromArgb(224, 224, 224)


        End If

        If sqrdr.Rows.Count > 6 Then

            If Not sqrdr(6).Isfam_birthdayNull And Not sqrdr(6).Isfam_nameNull And Not sqrdr(6).Issex_mnoNull And Not sqrdr(6).Isrelation_mnoNull Then

                'create name
                name_fam7.Text = create_name(sqrdr(6).fam_name, sqrdr(6).age)
                pic_fam7.Image = create_image(sqrdr(6).sex_mno, sqrdr(6).relation_mno)
            Else

                pic_fam7.BackColor = Color.FromArgb(224, 224, 224)
            End If

        Else

            pic_fam7.BackColor = Color.FromArgb(224, 224, 224)


        End If

        Return ""
    End Function
    ''' <summary>
    ''' Gives the calendar year in which a member reaches the given age: the base-date year minus
    ''' the member's current age, plus ages. If the base year field is Y, the member is 40 and ages
    ''' is 65, the result is Y + 25.
    ''' </summary>
    Public Function family_age_status(name As String, fs_no As Integer, ages As Double)

        Dim ages1 As Double

        Dim sqrdr1 As moneyDataSet.fam_stru_tblDataTable

        Dim sqlrdr50 As moneyDataSet.fam_pat_tblDataTable

        sqlrdr50 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' An empty name selects the member by fs_no through GetDataBy; otherwise the member is
        ' looked up by name and fs_no is ignored.
        If name = "" Then
            sqrdr1 = Fam_stru_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, fs_no)
        Else
            sqrdr1 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, name)
        End If


        If sqrdr1.Rows.Count > 0 Then

            ' When the member is missing or birthday, name or base_date is null, ages1 keeps its
            ' default and 0 is returned, so callers receive 0 rather than an error.
            If Not sqrdr1(0).Isfam_birthdayNull And Not sqrdr1(0).Isfam_nameNull And Not sqlrdr50(0).Isbase_dateNull Then
                Dim array1 As String()
                ' Only the first slash-separated field is used, so base_date must begin with the
                ' year as a number for CDbl to succeed.
                array1 = Split(sqlrdr50(0).base_date, "/")
                ages1 = (CDbl(array1(0)) - sqrdr1(0).age) + ages
            End If
        End If


        Return ages1

    End Function
    ''' <summary>
    ''' Works like family_age_status but finds the member by relation code through GetDataBy3, using
    ''' the first matching row if several members share the code.
    ''' </summary>
    Public Function family_age_status_r(relation_mno As String, ages As Double)

        Dim ages1 As Double

        Dim sqrdr1 As moneyDataSet.fam_stru_tblDataTable

        Dim sqlrdr50 As moneyDataSet.fam_pat_tblDataTable

        sqlrdr50 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        sqrdr1 = Fam_stru_tblTableAdapter.GetDataBy3(plan_sel_family_no.Text, sel_fami_pat_no.Text, relation_mno)

        If sqrdr1.Rows.Count > 0 Then

            If Not sqrdr1(0).Isfam_birthdayNull And Not sqrdr1(0).Isfam_nameNull And Not sqlrdr50(0).Isbase_dateNull Then
                Dim array1 As String()
                array1 = Split(sqlrdr50(0).base_date, "/")
                ages1 = (CDbl(array1(0)) - sqrdr1(0).age) + ages
            End If
        End If


        Return ages1

    End Function
    ''' <summary>
    ''' Returns the age a member reaches in the given calendar year, computed from the birthday's
    ''' year field rather than the stored age. With birth year field Y0 and years = Y0 + 30 the
    ''' result is 30; month and day are not considered.
    ''' </summary>
    Public Function family_year_status(name As String, fs_no As Integer, years As Double)

        Dim ages1 As Double

        Dim sqrdr1 As moneyDataSet.fam_stru_tblDataTable

        Dim sqlrdr50 As moneyDataSet.fam_pat_tblDataTable

        sqlrdr50 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        If name = "" Then
            sqrdr1 = Fam_stru_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, fs_no)
        Else
            sqrdr1 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, name)
        End If


        If sqrdr1.Rows.Count > 0 Then

            ' base_date must be non-null even though this function does not use it, so a missing
            ' base date yields 0.
            If Not sqrdr1(0).Isfam_birthdayNull And Not sqrdr1(0).Isfam_nameNull And Not sqlrdr50(0).Isbase_dateNull Then
                Dim array1 As String()
                array1 = Split(sqrdr1(0).fam_birthday, "/")
                ages1 = years - CDbl(array1(0))
            End If
        End If

        Return ages1

    End Function
    ''' <summary>
    ''' Builds the label text as the name, the suffix "様(", the age and a closing parenthesis; the
    ''' integer age is turned into text by implicit conversion.
    ''' </summary>
    Public Function create_name(fami_nam As String, age As Integer) As String
        Dim ages As String
        Dim aa As String

        ages = age
        aa = fami_nam & "様(" & ages & ")"

        Return aa


    End Function
    ''' <summary>
    ''' Picks one of four bundled icons from the sex and relation codes, returning Nothing for any
    ''' sex value other than "男" or "女".
    ''' </summary>
    Public Function create_image(sex_mno As String, relation_mno As String) As Image

        Dim bmp1 As Bitmap = My.Resources.ico_man7_1
        Dim bmp2 As Bitmap = My.Resources.ico_woman1_3
        Dim bmp3 As Bitmap = My.Resources.ico_child_m
        Dim bmp4 As Bitmap = My.Resources.ico_child_w
        Dim picturebox_image As Image

        If sex_mno = "男" Then

            ' Only the exact codes "子供１" through "子供８", written with full-width digits, select the
            ' child icon; any other relation string gets the adult icon.
            If relation_mno = "子供１" Or relation_mno = "子供２" Or relation_mno = "子供３" Or relation_mno = "子供４" Or relation_mno = "子供５" Or relation_mno = "子供６" Or relation_mno = "子供７" Or relation_mno = "子供８" Then
                picturebox_image = bmp3
            Else
                picturebox_image = bmp1
            End If

        ElseIf sex_mno = "女" Then

            If relation_mno = "子供１" Or relation_mno = "子供２" Or relation_mno = "子供３" Or relation_mno = "子供４" Or relation_mno = "子供５" Or relation_mno = "子供６" Or relation_mno = "子供７" Or relation_mno = "子供８" Then
                picturebox_image = bmp4
            Else
                picturebox_image = bmp2
            End If

        Else


            ' A Nothing result leaves the PictureBox without an image when family_status_list
            ' assigns it.
            picturebox_image = Nothing

        End If
        Return picturebox_image


    End Function
    ''' <summary>
    ''' Returns a two-element String array holding a school level and the grade within it, or "" and
    ''' "0" when the child is outside school age or birth is empty.
    ''' </summary>
    Public Function child_check(ByVal birth As String)

        Dim array1(1) As String
        Dim age As String


        If birth = "" Then
            array1(0) = ""
            ' Assigning the integer 0 to a String element stores the text "0".
            array1(1) = 0
            Return array1
        End If

        Dim array, array2 As String()
        Dim year2 As Double

        Dim sqlrdr1 As moneyDataSet.fam_pat_tblDataTable

        ' The base date comes from the first pattern row; both it and birth must be
        ' "year/month/day" strings with three numeric parts, or the indexing and CDbl calls fail.
        sqlrdr1 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        array = Split(sqlrdr1(0).base_date, "/")
        array2 = Split(birth, "/")

        ' Starts from the plain difference of year fields, then shifts it by one so that year2
        ' counts school years, which change on the day after 1 April.
        year2 = CDbl(array(0)) - CDbl(array2(0))

        '年度計算をする場合、4月1日生まれの人の場合は特別処理）1/2の場合に足す

        If (CDbl(array(1)) = 4 And CDbl(array(2)) = 1) Or CDbl(array(1)) < 4 Then
            ' When the base date falls on or before 1 April, a child born after 1 April has not
            ' yet reached that school year's count, so one is subtracted.
            If (CDbl(array2(1)) = 4 And CDbl(array2(2)) > 1) Or CDbl(array2(1)) > 4 Then
                year2 = year2 - 1
            End If
        Else
            ' When the base date is after 1 April, a child born on or before 1 April already
            ' belongs to the next school year, so one is added. Example: base in June, birth in
            ' February, year difference 6 gives year2 7, which is grade 1 of "小学校".
            If (CDbl(array2(1)) = 4 And CDbl(array2(2)) = 1) Or CDbl(array2(1)) < 4 Then
                year2 = year2 + 1
            End If
        End If

        ' Values under 7 and from 25 upward fall outside every band and return the same empty
        ' result as a missing birthday.
        If year2 < 7 Or year2 >= 25 Then
            array1(0) = ""
            array1(1) = 0
            Return array1
        End If
        ' The bands split 7 to 24 into consecutive ranges, and subtracting each band's offset
        ' numbers the grades from 1: 7–12 gives 1–6, 13–15 gives 1–3 and 16–18 gives 1–3.
        If year2 >= 7 And year2 < 13 Then
            age = year2 - 6
            array1(0) = "小学校"
            array1(1) = age
        End If
        If year2 >= 13 And year2 < 16 Then
            age = year2 - 12
            array1(0) = "中学校"
            array1(1) = age
        End If
        If year2 >= 16 And year2 < 19 Then
            age = year2 - 15
            array1(0) = "高校"
            array1(1) = age
        End If
        ' The last band runs six years, so "大学" grades range from 1 to 6; year2 of 24 gives grade
        ' 6.
        If year2 >= 19 And year2 < 25 Then
            age = year2 - 18
            array1(0) = "大学"
            array1(1) = age
        End If

        ' Exactly one band matches any year2 from 7 to 24, so array1 always carries a label and a
        ' grade here.
        Return array1

    End Function

End Class
