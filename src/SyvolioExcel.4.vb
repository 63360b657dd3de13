' Fills one Excel worksheet with a year-by-year cash-flow table for the family and pattern picked
' in plan_sel_family_no and sel_fami_pat_no, reading every figure through table adapters on the
' Form1 passed as Mee. Column 6 is the base year, and each later year sits one column to the
' right. Each section writes its own row and puts its growth rate in column 5. Alongside the
' sheet, amounts are added into per-year arrays indexed by offset from the base year. Later steps
' need those arrays complete: suffix sums give remaining totals, fund balances roll forward from
' year 0, and the final loops write the summary rows.
Imports System.Data.SqlServerCe
Imports System.IO.File
Imports System
Imports System.Data
Imports Microsoft.VisualBasic.FileIO
Imports System.Reflection.Emit

Imports System.Windows.Forms
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class SyvolioExcel

'# CFのシートの生成
  Sub CFsubS2(ByVal Mee As Form1, ByVal xlSheet As Excel.Worksheet)

    ' Loads the pattern row. pdt(0) below assumes the query returns at least one row. Its
    ' base_date is split on "/", and the first part is the base year that every later step treats
    ' as offset 0.
    Dim pdt As moneyDataSet.fam_pat_tblDataTable = Mee.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
    Dim ArryS3 As String() = Split(pdt(0).base_date, "/")

    Dim soc_ins As moneyDataSet.soc_ins_tblDataTable = Mee.Soc_ins_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

    If soc_ins.Rows.Count > 0 Then
      For i = 0 To soc_ins.Rows.Count - 1

      Next
    End If

    ' The first part of base_date becomes base_year through implicit String-to-Double conversion,
    ' which throws if that part is not numeric. Every later column is year - base_year + 6 and
    ' every array slot is year - base_year, so the base year lands in column 6 and slot 0.
    Dim base_year As Double = ArryS3(0)

    '経済期間俺の場合	
    Dim end_year As Double = Mee.family_age_status_r("本人", 100)
    Dim eco_period As Double = end_year - base_year

    ' Header row 5 gets 60 consecutive years starting at base_year, in columns 6 to 65. This
    ' follows the same year-to-column rule every section below uses.
    For i = 0 To 59
      xlSheet.Cells(5, i + 6) = base_year + i
    Next


    '世帯人員を入れる	

    Dim main_yb_name As String = ""

    ' Members come in the order the structure table returns them, and that position decides the
    ' sheet row: member i2 goes to row i2 + 7, with the name in column 1 and the age in column 6.
    Dim fdt0 As moneyDataSet.fam_stru_tblDataTable = Mee.Fam_stru_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
    Dim row_count1 As Integer
    Dim main_age As Integer = 1
    If fdt0.Rows.Count > 0 Then

      ' At most six members are listed, in rows 7 to 12. A 本人 row past the sixth is ignored,
      ' leaving main_age at 1 and main_yb_name empty.
      If fdt0.Rows.Count > 6 Then
        row_count1 = 6
      Else
        row_count1 = fdt0.Rows.Count
      End If
      For i2 As Integer = 0 To row_count1 - 1
        ' main_yb_name comes from the 本人 row only when that row has a name. It is later passed to
        ' each sum_val2 pension query, so the pension rows read depend on it.
        If fdt0(i2).Isfam_nameNull = False Then
          xlSheet.Cells(i2 + 7, 1) = fdt0(i2).fam_name
          If fdt0(i2).Isrelation_mnoNull = False Then
            If fdt0(i2).relation_mno = "本人" Then
              main_yb_name = fdt0(i2).fam_name
            End If
          End If
        End If
        If fdt0(i2).IsageNull = False Then
          xlSheet.Cells(i2 + 7, 6) = fdt0(i2).age
          ' An unnamed member whose age is 0 gets an empty age cell instead of 0. A named member
          ' aged 0 still shows 0.
          If fdt0(i2).Isfam_nameNull = True And fdt0(i2).age = 0 Then
            xlSheet.Cells(i2 + 7, 6) = ""
          End If
          If fdt0(i2).Isrelation_mnoNull = False Then
            ' main_age is the 本人 age. It sets the slot range 0 to 100 - main_age walked by several
            ' loops below, and it is the starting age in the row 50 formula at the end.
            If fdt0(i2).relation_mno = "本人" Then
              main_age = fdt0(i2).age
            End If
          End If
        End If
      Next

    End If
    obj.ds(fdt0, pdt, 0, "fam_name 様", "pat_name パターン（配偶者万が一プラン）", xlSheet, 1, 2)

    '経済期間生活費以外の場合	
    Dim start_year_1 As Integer = main_age
    Dim end_year_1 As Integer = 100

    ' Per-year accumulators indexed by year - base_year. Life_main_income gathers the income lines
    ' added below, Life_hasu_income the survivor amounts shown in row 18, and Life_surpen the
    ' survivor totals built in the B section.
    Dim Life_main_income(99) As Double
    Dim Life_hasu_income(99) As Double
    Dim Life_surpen(99) As Double

    '④主人の給与・事業収入(1)-A欄	

    Dim all_income_adt As moneyDataSet.all_income_tblDataTable
    Dim all_income_y As moneyDataSet.all_incomeyear_tblDataTable

    ' The growth-rate cell in column 5 takes the stored percentage divided by 100, so a stored 2
    ' appears as 0.02; every rate cell below uses the same conversion. Without a matching row the
    ' cell is left unchanged.
    all_income_adt = Mee.All_income_tblTableAdapter.GetDataBy11(plan_sel_family_no.Text, sel_fami_pat_no.Text, "本人給与・事業収入(1)")
    If all_income_adt.Rows.Count > 0 Then
      xlSheet.Cells(15, 5) = (all_income_adt(0).growth_rate) / 100
    End If

    ' sum_val returns rows with a year and a value between base_year and end_year. Each row's year
    ' gives both the column (year - base_year + 6) and the slot (year - base_year). For example, a
    ' row for base_year + 3 goes to column 9 and slot 3.
    all_income_y = Mee.All_incomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)

    For i = 0 To all_income_y.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = all_income_y(i).year - base_year + 6
      position_no2 = all_income_y(i).year - base_year
      xlSheet.Cells(15, position_no) = all_income_y(i).values

      ' The value is added rather than assigned, so two rows for the same year sum into one slot.
      Life_main_income(position_no2) = Life_main_income(position_no2) + all_income_y(i).values

    Next

    '④主人の給与・事業収入(1)-B欄	

    Dim all_income_adt1 As moneyDataSet.all_income_tblDataTable
    Dim all_income_y1 As moneyDataSet.all_incomeyear_tblDataTable


    all_income_adt1 = Mee.All_income_tblTableAdapter.GetDataBy11(plan_sel_family_no.Text, sel_fami_pat_no.Text, "配偶者給与・事業収入(1)")
    If all_income_adt1.Rows.Count > 0 Then
      xlSheet.Cells(16, 5) = (all_income_adt1(0).growth_rate) / 100
    End If


    ' For this line, each year that sum_val1 returns gets 0 in row 16. The returned values are not
    ' written to the sheet and are not added to Life_main_income.
    all_income_y1 = Mee.All_incomeyear_tblTableAdapter.sum_val1(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)

    For i = 0 To all_income_y1.Rows.Count - 1

      Dim position_no As Integer

      position_no = all_income_y1(i).year - base_year + 6

      xlSheet.Cells(16, position_no) = 0


    Next

    '公的年金等-A欄	

    Dim increase_budget_in_adt As moneyDataSet.increase_budget_in_tblDataTable
    Dim Oth_incomeyear_y As moneyDataSet.oth_incomeyear_tblDataTable

    ' increase_budget_in_adt supplies the rate cells for rows 17 and 19 to 23. It also supplies
    ' the rate read through increase_budget_in_adt(0) in the short-term interest step, which needs
    ' at least one row whenever that branch runs.
    increase_budget_in_adt = Mee.Increase_budget_in_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
    ' Per-year slots for the 本人 member's 基礎年金 and 厚生年金, and for the survivor basic, employees' and
    ' additional amounts. The comparison loop below reads them pairwise by slot.
    Dim Life_pub_pension1(99) As Double
    Dim Life_pub_pension2(99) As Double
    Dim Life_pub_surv_base_pension(99) As Double
    Dim Life_pub_surv_emp_pension(99) As Double
    Dim Life_pub_surv_add_pension(99) As Double


    ' sum_val2 is filtered by the category 基礎年金 and by main_yb_name. The result is read as rows
    ' carrying a year and a value.
    Oth_incomeyear_y = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(plan_sel_family_no.Text, sel_fami_pat_no.Text, "基礎年金", base_year, end_year, main_yb_name)

    If increase_budget_in_adt.Rows.Count > 0 Then
      xlSheet.Cells(17, 5) = (increase_budget_in_adt(0).oth_inc_up_per1) / 100
    End If

    For i = 0 To Oth_incomeyear_y.Rows.Count - 1

      '配列はゼロスタート、その他はワンスタート
      Dim position_no2 As Integer
      position_no2 = Oth_incomeyear_y(i).year - base_year

      ' Assignment, not addition: if two rows share a year, the later row replaces the earlier
      ' one.
      Life_pub_pension1(position_no2) = Oth_incomeyear_y(i).values

    Next


    Dim Oth_incomeyear_y2 As moneyDataSet.oth_incomeyear_tblDataTable


    Oth_incomeyear_y2 = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(plan_sel_family_no.Text, sel_fami_pat_no.Text, "厚生年金", base_year, end_year, main_yb_name)


    For i = 0 To Oth_incomeyear_y2.Rows.Count - 1

      '配列はゼロスタート、その他はワンスタート
      Dim position_no2 As Integer
      position_no2 = Oth_incomeyear_y2(i).year - base_year

      Life_pub_pension2(position_no2) = Oth_incomeyear_y2(i).values


    Next


    Dim Surpen_faiyear_adt3 As moneyDataSet.surpen_faiyear_tblDataTable
    ' Survivor amounts come from surpen_faiyear with the trailing argument 2 and are divided by
    ' 10000 before storing, so 500000 becomes 50. surv_base_pension and surv_base_child are summed
    ' into one basic figure.
    Surpen_faiyear_adt3 = Mee.Surpen_faiyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year, 2)

    For i = 0 To Surpen_faiyear_adt3.Rows.Count - 1


      '配列はゼロスタート、その他はワンスタート
      Dim position_no2 As Integer
      position_no2 = Surpen_faiyear_adt3(i).year - base_year

      Life_pub_surv_base_pension(position_no2) = (Surpen_faiyear_adt3(i).surv_base_pension + Surpen_faiyear_adt3(i).surv_base_child) / 10000
      Life_pub_surv_emp_pension(position_no2) = Surpen_faiyear_adt3(i).surv_emp_pension / 10000
      Life_pub_surv_add_pension(position_no2) = Surpen_faiyear_adt3(i).surv_add_pension / 10000

    Next


    ' Runs over slots 0 to 100 - main_age. For each year, the larger of own basic pension and
    ' survivor basic pension is kept and the other is set to 0; employees' pensions are handled
    ' the same way. Ties go to the survivor side because each test is strictly greater.
    For i = start_year_1 - start_year_1 To end_year_1 - start_year_1
      Dim position_no As Integer
      Dim position_no2 As Double
      Dim position_no3 As Double
      Dim position_no4 As Double
      Dim position_no5 As Double
      Dim pub_pension_gaku As Double
      Dim surv_pension_gaku As Double

      position_no = i + 6

      ' Example: own basic 60 and survivor basic 100 give position_no2 = 0 and position_no3 = 100.
      ' Own employees' 50 and survivor employees' 40 give position_no4 = 50 and position_no5 = 0.
      ' Row 17 then shows 50, and row 18 shows 100 plus the additional amount.
      If Life_pub_pension1(i) > Life_pub_surv_base_pension(i) Then

        position_no2 = Life_pub_pension1(i)
        position_no3 = 0

      Else
        position_no2 = 0
        position_no3 = Life_pub_surv_base_pension(i)

      End If

      If Life_pub_pension2(i) > Life_pub_surv_emp_pension(i) Then
        position_no4 = Life_pub_pension2(i)
        position_no5 = 0

      Else
        position_no4 = 0
        position_no5 = Life_pub_surv_emp_pension(i)


      End If

      ' The survivor employees' pension counts only when the survivor basic pension was kept. With
      ' own basic 120 over survivor basic 100, position_no3 is 0, so position_no5 drops to 0 even
      ' if the survivor employees' figure beat the own one.
      If position_no3 = 0 Then
        position_no5 = 0
      End If

      pub_pension_gaku = (position_no2 + position_no4)
      ' Row 17 shows the own pensions kept, and these join Life_main_income. Row 18 shows the
      ' survivor pensions kept plus the additional amount, and these go to Life_hasu_income.
      ' Because each pair keeps only one side, no pension appears in both rows.
      xlSheet.Cells(17, position_no) = pub_pension_gaku

      Life_main_income(i) = Life_main_income(i) + pub_pension_gaku

      surv_pension_gaku = (position_no3 + position_no5 + Life_pub_surv_add_pension(i))
      Life_hasu_income(i) = Life_hasu_income(i) + surv_pension_gaku
      xlSheet.Cells(18, position_no) = surv_pension_gaku
    Next

    '公的年金等-B欄	
    Dim disurv_mst As moneyDataSet.disurv_mstDataTable
    Dim surpen_f_adt1 As moneyDataSet.surpen_faiyear_tblDataTable '払込用
    Dim surpen_f_adt2 As moneyDataSet.surpen_fai_tblDataTable '傷病手当となる、
    Dim surpen_f_adt3 As moneyDataSet.surpen_fai_tbl1DataTable


    ' The two-dimensional Surpenf arrays are indexed (a, b), where b runs from a onward.
    ' Surpenf_Base_pension(a, b) ends up counting the children whose start-to-end span covers both
    ' slot a and slot b.
    Dim Surpenf_Base_pension(100, 100) As Double
    Dim Surpenf_surv_base_pension(100, 100) As Double
    Dim Surpenf_surv_emp_pension(100, 100) As Double
    Dim Surpenf_surv_add_pension(100, 100) As Double

    ' Per-year work arrays. They are refilled for each starting slot a in the B loop, and only the
    ' slots being walked are overwritten.
    Dim Surpenf_chi_base_pension(99) As Double
    Dim Surpenf_taxation_gaku(99) As Double
    Dim Surpenf_chi_surv_base_pension(99) As Double
    Dim Surpenf_chi_surv_emp_pension(99) As Double
    Dim Surpenf_chi_surv_add_pension(99) As Double

    ' disurv_mst(0), surpen_f_adt2(0) and surpen_f_adt3(0) are read below without row checks, so
    ' each of these queries must return at least one row.
    disurv_mst = Mee.Disurv_mstTableAdapter.GetData

    surpen_f_adt1 = Mee.Surpen_faiyear_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
    surpen_f_adt2 = Mee.Surpen_fai_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
    surpen_f_adt3 = Mee.Surpen_fai_tbl1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

    ' main_hatten_year, the value for 本人 at 55, is compared with years and becomes the first year
    ' that can carry an employees' survivor amount. Each child's span runs from its value at 0 to
    ' its value at 18, both ends included.
    Dim base_year_s As Double = ArryS3(0)
    Dim end_year_s As Double = Mee.family_age_status_r("本人", 100)
    Dim main_hatten_year As Double = Mee.family_age_status_r("本人", 55)
    Dim main_start_year As Double = Mee.family_age_status_r("本人", 40)
    Dim main_end_year As Double = Mee.family_age_status_r("本人", 66)
    Dim child1_start As Double = Mee.family_age_status_r("子供１", 0)
    Dim child1_end As Double = Mee.family_age_status_r("子供１", 18)
    Dim child2_start As Double = Mee.family_age_status_r("子供２", 0)
    Dim child2_end As Double = Mee.family_age_status_r("子供２", 18)
    Dim child3_start As Double = Mee.family_age_status_r("子供３", 0)
    Dim child3_end As Double = Mee.family_age_status_r("子供３", 18)
    Dim child4_start As Double = Mee.family_age_status_r("子供４", 0)
    Dim child4_end As Double = Mee.family_age_status_r("子供４", 18)
    Dim child5_start As Double = Mee.family_age_status_r("子供５", 0)
    Dim child5_end As Double = Mee.family_age_status_r("子供５", 18)
    Dim child6_start As Double = Mee.family_age_status_r("子供６", 0)
    Dim child6_end As Double = Mee.family_age_status_r("子供６", 18)
    Dim child7_start As Double = Mee.family_age_status_r("子供７", 0)
    Dim child7_end As Double = Mee.family_age_status_r("子供７", 18)
    Dim child8_start As Double = Mee.family_age_status_r("子供８", 0)
    Dim child8_end As Double = Mee.family_age_status_r("子供８", 18)

    Dim life_hakei As Double
    Dim life_hakei2 As Double
    Dim taxable_start_age As Double
    Dim taxable_start_age2 As Double
    ' Missing earnings and multiplier fields are read as 0. If both earnings fields are 0, the
    ' employees' survivor amount is forced to 0 later.
    If surpen_f_adt3(0).Ismon_ave_earnNull = False Then
      life_hakei = surpen_f_adt3(0).mon_ave_earn
    Else
      life_hakei = 0
    End If
    If surpen_f_adt3(0).Ismon_ave_earn2Null = False Then
      life_hakei2 = surpen_f_adt3(0).mon_ave_earn2
    Else
      life_hakei2 = 0
    End If
    If surpen_f_adt3(0).Isins_pension_ageNull = False Then
      taxable_start_age = surpen_f_adt3(0).ins_pension_age
    Else
      taxable_start_age = 0
    End If
    If surpen_f_adt3(0).Isins_pension_age2Null = False Then
      taxable_start_age2 = surpen_f_adt3(0).ins_pension_age2
    Else
      taxable_start_age2 = 0
    End If
    ' Each child's start is raised to the base year so that start - base_year is never negative. A
    ' child whose span ended before the base year then has a start past its end, so its loop body
    ' never runs.
    If base_year_s > child1_start Then
      child1_start = base_year_s
    End If
    If base_year_s > child2_start Then
      child2_start = base_year_s
    End If
    If base_year_s > child3_start Then
      child3_start = base_year_s
    End If
    If base_year_s > child4_start Then
      child4_start = base_year_s
    End If
    If base_year_s > child5_start Then
      child5_start = base_year_s
    End If
    If base_year_s > child6_start Then
      child6_start = base_year_s
    End If
    If base_year_s > child7_start Then
      child7_start = base_year_s
    End If
    If base_year_s > child8_start Then
      child8_start = base_year_s
    End If

    ' Builds Surpenf_Base_pension. For slot a, each child's loop walks its span; the child's flag
    ' turns on when the walk reaches a and stays on. Every slot b from a to the child's end then
    ' gets 1 added. Example: a child spanning slots 2 to 5 with a = 3 adds 1 at (3,3), (3,4) and
    ' (3,5); with a = 7 it adds nothing.
    For position_no = base_year_s To end_year_s
      Dim position_no2 As Double
      position_no2 = position_no - base_year_s
      Dim child1_flg As Integer = 0
      Dim child2_flg As Integer = 0
      Dim child3_flg As Integer = 0
      Dim child4_flg As Integer = 0
      Dim child5_flg As Integer = 0
      Dim child6_flg As Integer = 0
      Dim child7_flg As Integer = 0
      Dim child8_flg As Integer = 0

      For position_no3 = child1_start To child1_end
        Dim position_no4 As Double
        position_no4 = position_no3 - base_year_s

        If position_no2 = position_no4 Then
          child1_flg = 1
        End If

        If child1_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next


      ' Same walk for the next child. Counts from different children add up in the same cell, so
      ' two children covering the same slots give 2.
      For position_no3 = child2_start To child2_end
        Dim position_no4 As Double

        position_no4 = position_no3 - base_year_s


        If position_no2 = position_no4 Then
          child2_flg = 1
        End If

        If child2_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next

      For position_no3 = child3_start To child3_end
        Dim position_no4 As Double

        position_no4 = position_no3 - base_year_s


        If position_no2 = position_no4 Then
          child3_flg = 1
        End If

        If child3_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next
      For position_no3 = child4_start To child4_end
        Dim position_no4 As Double
        position_no4 = position_no3 - base_year_s

        If position_no2 = position_no4 Then
          child4_flg = 1
        End If

        If child4_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next
      For position_no3 = child5_start To child5_end
        Dim position_no4 As Double
        position_no4 = position_no3 - base_year_s

        If position_no2 = position_no4 Then
          child5_flg = 1
        End If

        If child5_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next
      For position_no3 = child6_start To child6_end
        Dim position_no4 As Double

        position_no4 = position_no3 - base_year_s


        If position_no2 = position_no4 Then
          child6_flg = 1
        End If

        If child6_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next
      For position_no3 = child7_start To child7_end
        Dim position_no4 As Double
        position_no4 = position_no3 - base_year_s

        If position_no2 = position_no4 Then
          child7_flg = 1
        End If

        If child7_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next
      For position_no3 = child8_start To child8_end
        Dim position_no4 As Double


        position_no4 = position_no3 - base_year_s


        If position_no2 = position_no4 Then
          child8_flg = 1
        End If

        If child8_flg = 1 Then
          Surpenf_Base_pension(position_no2, position_no4) = Surpenf_Base_pension(position_no2, position_no4) + 1
        End If

      Next

    Next

    ' For each start slot a, sums the survivor amounts over every slot b from a to end_year_s into
    ' Life_surpen(a). base_total_cal and base_flg are declared inside the loop, so both start
    ' fresh for each a.
    For position_no = base_year_s To end_year_s
      Dim position_no2 As Double
      position_no2 = position_no - base_year_s

      Dim base_total_cal(99) As Double
      Dim base_flg As Integer = 0

      For position_no3 = base_year_s To end_year_s
        Dim position_no4 As Double
        position_no4 = position_no3 - base_year_s

        If position_no2 = position_no4 Then
          base_flg = 1
        End If

        If base_flg = 1 Then


          ' When surpen_f_adt3's taxable is はい, both basic survivor parts are 0. Otherwise the
          ' child count n picks the amounts: n = 1 gives surv_base_val and surv_chi1_val, n = 2
          ' doubles the child part, and each child beyond two adds surv_chi2_val. Example: with
          ' 100, 20 and 5 and n = 3, the parts are 100 and 20*2 + 1*5 = 45.
          If surpen_f_adt3(0).taxable = "はい" Then
            '非課税なら
            Surpenf_chi_base_pension(position_no4) = 0
            Surpenf_chi_surv_base_pension(position_no4) = 0
          Else


            If Surpenf_Base_pension(position_no2, position_no4) = 1 Then
              Surpenf_chi_base_pension(position_no4) = disurv_mst(0).surv_base_val
              Surpenf_chi_surv_base_pension(position_no4) = disurv_mst(0).surv_chi1_val
            ElseIf Surpenf_Base_pension(position_no2, position_no4) = 2 Then
              Surpenf_chi_base_pension(position_no4) = disurv_mst(0).surv_base_val
              Surpenf_chi_surv_base_pension(position_no4) = disurv_mst(0).surv_chi1_val * 2
            ElseIf Surpenf_Base_pension(position_no2, position_no4) > 2 Then
              Surpenf_chi_base_pension(position_no4) = disurv_mst(0).surv_base_val
              Surpenf_chi_surv_base_pension(position_no4) = (disurv_mst(0).surv_chi1_val * 2) + (Surpenf_Base_pension(position_no2, position_no4) - 2) * disurv_mst(0).surv_chi2_val
            Else
              Surpenf_chi_base_pension(position_no4) = 0
              Surpenf_chi_surv_base_pension(position_no4) = 0
            End If
          End If

          ' The employees' survivor amount is 0 when both earnings are 0, when surpen_f_adt2's
          ' taxable is はい, or when year b is before main_hatten_year. Otherwise the larger of the
          ' two formulas below is used.
          If (life_hakei = 0 And life_hakei2 = 0) Or surpen_f_adt2(0).taxable = "はい" Or position_no3 < main_hatten_year Then
            Surpenf_chi_surv_emp_pension(position_no4) = 0
          Else

            Dim tmp_A As Double
            Dim tmp_B As Double

            ' Both formulas scale earnings by a master rate per 1000 and a multiplier, take 3/4,
            ' and multiply by 10000. Example: life_hakei 30, surv_emp1_val 5, taxable_start_age
            ' 100 and no second earnings give 30*5/1000*100 = 15, then 11.25, stored as 112500 and
            ' divided back below. tmp_B also multiplies by surv_emp5_val and surv_emp6_val.
            tmp_A = ((life_hakei * disurv_mst(0).surv_emp1_val / 1000) * taxable_start_age + (life_hakei2 * disurv_mst(0).surv_emp2_val / 1000) * taxable_start_age2) * 3 / 4 * 10000
            tmp_B = ((life_hakei * disurv_mst(0).surv_emp3_val / 1000) * taxable_start_age + (life_hakei2 * disurv_mst(0).surv_emp4_val / 1000) * taxable_start_age2) * disurv_mst(0).surv_emp5_val * disurv_mst(0).surv_emp6_val * 3 / 4 * 10000

            If tmp_A < tmp_B Then
              Surpenf_chi_surv_emp_pension(position_no4) = tmp_B
            Else
              Surpenf_chi_surv_emp_pension(position_no4) = tmp_A
            End If

          End If

          ' Set to 0 for every slot, so the add term in the sum below contributes nothing.
          Surpenf_chi_surv_add_pension(position_no4) = 0

          ' Both survivor figures are divided by 10000, the same scaling applied to the survivor
          ' figures in the A section.
          Surpenf_surv_base_pension(position_no2, position_no4) = (Surpenf_chi_base_pension(position_no4) + Surpenf_chi_surv_base_pension(position_no4)) / 10000
          Surpenf_surv_emp_pension(position_no2, position_no4) = Surpenf_chi_surv_emp_pension(position_no4) / 10000

          Dim base_gaku As Double
          Dim emp_gaku As Double

          ' Same rule as the A section. If own pension in year b is larger, the survivor part is
          ' 0, and the employees' survivor part is kept only when the basic survivor part is kept.
          ' Example: own basic 60, survivor 80, own employees' 10 and survivor 11.25 give 80 +
          ' 11.25.
          If Life_pub_pension1(position_no4) > Surpenf_surv_base_pension(position_no2, position_no4) Then
            base_gaku = 0
          Else
            base_gaku = Surpenf_surv_base_pension(position_no2, position_no4)
          End If

          If Life_pub_pension2(position_no4) > Surpenf_surv_emp_pension(position_no2, position_no4) Then
            emp_gaku = 0

          Else
            If base_gaku = 0 Then
              emp_gaku = 0
            Else
              emp_gaku = Surpenf_surv_emp_pension(position_no2, position_no4)
            End If

          End If

          Surpenf_surv_add_pension(position_no2, position_no4) = (base_gaku + emp_gaku + Surpenf_chi_surv_add_pension(position_no4) / 10000)


          ' base_total_cal(a) adds up every slot b from a on, so Life_surpen(a) is a total from
          ' year a to the end. This matches the remaining-income suffix sums it is later added to.
          base_total_cal(position_no2) = base_total_cal(position_no2) + Surpenf_surv_add_pension(position_no2, position_no4)

        End If
      Next

      Life_surpen(position_no2) = base_total_cal(position_no2)

    Next

    '公的年金等-C欄	

    Dim Oth_incomeyear_y3 As moneyDataSet.oth_incomeyear_tblDataTable

    ' 企業年金 and 私的年金 follow the salary pattern. Column 5 gets oth_inc_up_per2 or oth_inc_up_per3,
    ' and each year's value goes to row 19 or 20 and is added into Life_main_income.
    Oth_incomeyear_y3 = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(plan_sel_family_no.Text, sel_fami_pat_no.Text, "企業年金", base_year, end_year, main_yb_name)

    If increase_budget_in_adt.Rows.Count > 0 Then
      xlSheet.Cells(19, 5) = (increase_budget_in_adt(0).oth_inc_up_per2) / 100
    End If
    For i = 0 To Oth_incomeyear_y3.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Oth_incomeyear_y3(i).year - base_year + 6
      position_no2 = Oth_incomeyear_y3(i).year - base_year
      xlSheet.Cells(19, position_no) = Oth_incomeyear_y3(i).values

      Life_main_income(position_no2) = Life_main_income(position_no2) + Oth_incomeyear_y3(i).values
    Next


    Dim Oth_incomeyear_y4 As moneyDataSet.oth_incomeyear_tblDataTable


    Oth_incomeyear_y4 = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(plan_sel_family_no.Text, sel_fami_pat_no.Text, "私的年金", base_year, end_year, main_yb_name)
    If increase_budget_in_adt.Rows.Count > 0 Then
      xlSheet.Cells(20, 5) = (increase_budget_in_adt(0).oth_inc_up_per3) / 100
    End If

    For i = 0 To Oth_incomeyear_y4.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Oth_incomeyear_y4(i).year - base_year + 6
      position_no2 = Oth_incomeyear_y4(i).year - base_year
      xlSheet.Cells(20, position_no) = Oth_incomeyear_y4(i).values

      Life_main_income(position_no2) = Life_main_income(position_no2) + Oth_incomeyear_y4(i).values

    Next

    '利子・配当・不動産（短期）	

    Dim increase_budget_dep_adt As moneyDataSet.increase_budget_dep_tblDataTable
    Dim from_to_adt As moneyDataSet.from_to_tblDataTable
    Dim rend_gaku(99) As Double
    Dim from_to_year(99) As Double
    Dim rend_val(99) As Double
    Dim rend_end(99) As Double

    increase_budget_dep_adt = Mee.Increase_budget_dep_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

    ' Transfers into 利子・配当・不動産. flg = 1 adds the amount to one slot; any other flg adds it to
    ' every slot from that one through 100 - start_year_1. The slot is the row's year value minus
    ' start_year_1, not minus base_year. Example: with start_year_1 40, year value 45 and flg 0
    ' fill slots 5 to 60.
    from_to_adt = Mee.From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "利子・配当・不動産")

    For i = 0 To from_to_adt.Rows.Count - 1

      If from_to_adt(i).flg = 1 Then

        Dim position_no2 As Integer
        position_no2 = from_to_adt(i).year - start_year_1
        from_to_year(position_no2) = position_no2
        rend_gaku(position_no2) = rend_gaku(position_no2) + from_to_adt(i).val

      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1


        For i3 = position_no2 To sum_year
          from_to_year(i3) = i3
          rend_gaku(i3) = rend_gaku(i3) + from_to_adt(i).val
        Next
      End If

    Next

    ' Slots marked in from_to_year keep the summed amount; unmarked slots take it times 1 +
    ' re_interd_up_per/100. from_to_year starts at 0, so slot 0 always counts as marked.
    For i = start_year_1 - start_year_1 To end_year_1 - start_year_1
      If from_to_year(i) = i Then
        rend_val(i) = rend_gaku(i)
      Else
        rend_val(i) = rend_gaku(i) * (1 + increase_budget_in_adt(0).re_interd_up_per / 100)
      End If

      rend_end(i) = rend_end(i) + rend_val(i)

    Next

    '利子・配当・不動産（長期）	
    Dim re_interdyear_adt As moneyDataSet.re_interdyear_tblDataTable
    Dim re_interdyear_adt2 As moneyDataSet.eme_re_interdyear_tblDataTable

    Dim re_inteyear(99) As Double

    ' Long-term interest rows are assigned into re_inteyear at year - base_year. Row 21 shows them
    ' plus the short-term rend_end for the same slot, and both enter Life_main_income.
    re_interdyear_adt2 = Mee.Eme_re_interdyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year, 2)

    If increase_budget_in_adt.Rows.Count > 0 Then
      xlSheet.Cells(21, 5) = (increase_budget_in_adt(0).re_interd_up_per) / 100
    End If
    For i = 0 To re_interdyear_adt2.Rows.Count - 1
      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = re_interdyear_adt2(i).year - base_year
      position_no2 = re_interdyear_adt2(i).year - base_year

      re_inteyear(position_no) = re_interdyear_adt2(i).values
    Next


    For i As Integer = start_year_1 - start_year_1 To end_year_1 - start_year_1
      Dim position_no As Integer
      position_no = i + 6


      xlSheet.Cells(21, position_no) = re_inteyear(i) + rend_end(i)
      Life_main_income(i) = Life_main_income(i) + re_inteyear(i) + rend_end(i)
    Next

    '一時的な所得（貯蓄の取崩し）	

    Dim Eme_tmp_incomeyear_adt As moneyDataSet.eme_tmp_incomeyear_tblDataTable
    Dim Tmp_imcomeyear_adt As moneyDataSet.tmp_imcomeyear_tblDataTable
    ' Rows 22 and 23 take the two temporary income lines. As with the other income lines, each
    ' value is written to the sheet and added into Life_main_income.
    Eme_tmp_incomeyear_adt = Mee.Eme_tmp_incomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year, 2)
    If increase_budget_in_adt.Rows.Count > 0 Then
      xlSheet.Cells(22, 5) = (increase_budget_in_adt(0).tmp_inc_up_per) / 100
    End If
    For i = 0 To Eme_tmp_incomeyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_tmp_incomeyear_adt(i).year - base_year + 6
      position_no2 = Eme_tmp_incomeyear_adt(i).year - base_year

      xlSheet.Cells(22, position_no) = Eme_tmp_incomeyear_adt(i).values

      Life_main_income(position_no2) = Life_main_income(position_no2) + Eme_tmp_incomeyear_adt(i).values

    Next

    Dim Tmp_imcomeyear_adt2 As moneyDataSet.eme_ano_incomeyear_tblDataTable
    Tmp_imcomeyear_adt2 = Mee.Eme_ano_incomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year, 2)

    If increase_budget_in_adt.Rows.Count > 0 Then
      xlSheet.Cells(23, 5) = (increase_budget_in_adt(0).ano_inc_up_per) / 100
    End If
    For i = 0 To Tmp_imcomeyear_adt2.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Tmp_imcomeyear_adt2(i).year - base_year + 6
      position_no2 = Tmp_imcomeyear_adt2(i).year - base_year

      xlSheet.Cells(23, position_no) = Tmp_imcomeyear_adt2(i).values

      Life_main_income(position_no2) = Life_main_income(position_no2) + Tmp_imcomeyear_adt2(i).values
    Next

    '社会保険料	

    Dim Life_soc_ins(99) As Double

    ' Life_soc_ins gathers every expense line from here on, not only social insurance. Housing is
    ' kept apart in down_paymen, loan_val and house_oth.
    Dim Soc_ins_adt1 As moneyDataSet.soc_ins_tblDataTable
    Dim soc_insyear_y As moneyDataSet.eme_soc_insyear_tblDataTable

    Soc_ins_adt1 = Mee.Soc_ins_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

    If Soc_ins_adt1.Rows.Count > 0 Then
      ' The rate cell is written only when a row exists and its growth_rate is not null. Tax uses
      ' the same guard.
      If Soc_ins_adt1(0).Isgrowth_rateNull = False Then
        xlSheet.Cells(25, 5) = (Soc_ins_adt1(0).growth_rate) / 100
      End If
    End If


    soc_insyear_y = Mee.Eme_soc_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year, 2)

    For i = 0 To soc_insyear_y.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = soc_insyear_y(i).year - base_year + 6
      position_no2 = soc_insyear_y(i).year - base_year
      xlSheet.Cells(25, position_no) = soc_insyear_y(i).value

      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + soc_insyear_y(i).value

    Next

    '税金	

    Dim Tax_adt1 As moneyDataSet.tax_tblDataTable
    Dim taxyear_y As moneyDataSet.eme_taxyear_tblDataTable


    Tax_adt1 = Mee.Tax_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

    If Tax_adt1.Rows.Count > 0 Then

      If Tax_adt1(0).Isgrowth_rateNull = False Then
        xlSheet.Cells(26, 5) = (Tax_adt1(0).growth_rate) / 100
      End If
    End If

    taxyear_y = Mee.Eme_taxyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year, 2)

    For i = 0 To taxyear_y.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = taxyear_y(i).year - base_year + 6
      position_no2 = taxyear_y(i).year - base_year
      xlSheet.Cells(26, position_no) = taxyear_y(i).value

      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + taxyear_y(i).value
    Next


    '世帯生活費	

    Dim increase_budget_pay_adt As moneyDataSet.increase_budget_pay_tblDataTable

    Dim life_payment_y As moneyDataSet.paymentyear_tblDataTable

    ' Life_payment_y2 keeps each year's living cost on its own, so the second-life step can add it
    ' back when it rewrites row 27.
    Dim Life_payment_y2(99) As Double

    increase_budget_pay_adt = Mee.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

    If increase_budget_pay_adt.Rows.Count > 0 Then
      xlSheet.Cells(27, 5) = (increase_budget_pay_adt(0).payment_up_per) / 100
    End If

    life_payment_y = Mee.Paymentyear_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)

    For i = 0 To life_payment_y.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = life_payment_y(i).year - base_year + 6
      position_no2 = life_payment_y(i).year - base_year
      xlSheet.Cells(27, position_no) = life_payment_y(i).values
      Life_payment_y2(position_no2) = life_payment_y(i).values

      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + life_payment_y(i).values
    Next

    '第2の人生・セカンドライフ	

    Dim Eme_second_lifeyear_adt As moneyDataSet.eme_second_lifeyear_tblDataTable

    Eme_second_lifeyear_adt = Mee.Eme_second_lifeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)


    For i = 0 To Eme_second_lifeyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_second_lifeyear_adt(i).year - base_year + 6
      position_no2 = Eme_second_lifeyear_adt(i).year - base_year

      ' Row 27 is rewritten as the second-life amount plus that year's living cost, so the cell
      ' shows both. Life_soc_ins gets only the second-life amount here, because the living cost
      ' was already added above.
      If Life_payment_y2(position_no2) = 0 Then
        xlSheet.Cells(27, position_no) = Eme_second_lifeyear_adt(i).values
      Else
        xlSheet.Cells(27, position_no) = Eme_second_lifeyear_adt(i).values + Life_payment_y2(position_no2)
      End If


      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_second_lifeyear_adt(i).values


    Next

    '住宅	
    Dim Eme_houseyear_adt As moneyDataSet.eme_houseyear_tblDataTable

    If increase_budget_pay_adt.Rows.Count > 0 Then
      xlSheet.Cells(28, 5) = (increase_budget_pay_adt(0).housing_up_per) / 100
    End If
    ' The yearly housing rows are loaded here and used in the house matching step further down,
    ' which writes row 28.
    Eme_houseyear_adt = Mee.Eme_houseyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    '教育	
    '教育年数が途中で終わるとかは 考えない。
    Dim Eme_child_eduyear_adt As moneyDataSet.eme_child_eduyear_tblDataTable

    If increase_budget_pay_adt.Rows.Count > 0 Then
      xlSheet.Cells(29, 5) = (increase_budget_pay_adt(0).education_up_per) / 100
    End If
    Eme_child_eduyear_adt = Mee.Eme_child_eduyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Eme_child_eduyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer


      position_no = Eme_child_eduyear_adt(i).year - base_year + 6
      position_no2 = Eme_child_eduyear_adt(i).year - base_year

      xlSheet.Cells(29, position_no) = Eme_child_eduyear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_child_eduyear_adt(i).values
    Next

    '結婚	
    xlSheet.Cells(30, 5) = "0.0%"

    Dim Eme_child_maryear_adt As moneyDataSet.eme_child_maryear_tblDataTable

    ' Marriage, durable goods, leisure, loans, life insurance and damage insurance each write one
    ' row (30 to 35) and add each yearly value into Life_soc_ins.
    Eme_child_maryear_adt = Mee.Eme_child_maryear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Eme_child_maryear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_child_maryear_adt(i).year - base_year + 6
      position_no2 = Eme_child_maryear_adt(i).year - base_year
      xlSheet.Cells(30, position_no) = Eme_child_maryear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_child_maryear_adt(i).values
    Next

    '耐久消費財	

    Dim Eme_durable_goodsyear_adt As moneyDataSet.eme_durable_goodsyear_tblDataTable

    If increase_budget_pay_adt.Rows.Count > 0 Then
      xlSheet.Cells(31, 5) = (increase_budget_pay_adt(0).durable_goods_ip_per) / 100
    End If
    Eme_durable_goodsyear_adt = Mee.Eme_durable_goodsyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Eme_durable_goodsyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_durable_goodsyear_adt(i).year - base_year + 6
      position_no2 = Eme_durable_goodsyear_adt(i).year - base_year
      xlSheet.Cells(31, position_no) = Eme_durable_goodsyear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_durable_goodsyear_adt(i).values
    Next

    '旅行・レジャー	

    Dim Eme_leisureyear_adt As moneyDataSet.eme_leisureyear_tblDataTable

    If increase_budget_pay_adt.Rows.Count > 0 Then
      xlSheet.Cells(32, 5) = (increase_budget_pay_adt(0).leisure_up_per) / 100
    End If
    Eme_leisureyear_adt = Mee.Eme_leisureyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Eme_leisureyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_leisureyear_adt(i).year - base_year + 6
      position_no2 = Eme_leisureyear_adt(i).year - base_year
      xlSheet.Cells(32, position_no) = Eme_leisureyear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_leisureyear_adt(i).values
    Next

    'ローン	

    Dim Eme_loanyear_adt As moneyDataSet.eme_loanyear_tblDataTable

    Eme_loanyear_adt = Mee.Eme_loanyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Eme_loanyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_loanyear_adt(i).year - base_year + 6
      position_no2 = Eme_loanyear_adt(i).year - base_year
      xlSheet.Cells(33, position_no) = Eme_loanyear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_loanyear_adt(i).values
    Next

    '定期生命保険等	

    Dim Eme_life_insyear_adt As moneyDataSet.eme_life_insyear_tblDataTable

    Eme_life_insyear_adt = Mee.Eme_life_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Eme_life_insyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_life_insyear_adt(i).year - base_year + 6
      position_no2 = Eme_life_insyear_adt(i).year - base_year
      xlSheet.Cells(34, position_no) = Eme_life_insyear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_life_insyear_adt(i).values
    Next

    '損害保険等	

    Dim Eme_damage_insyear_adt As moneyDataSet.eme_damage_insyear_tblDataTable

    Eme_damage_insyear_adt = Mee.Eme_damage_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Eme_damage_insyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Eme_damage_insyear_adt(i).year - base_year + 6
      position_no2 = Eme_damage_insyear_adt(i).year - base_year
      xlSheet.Cells(35, position_no) = Eme_damage_insyear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Eme_damage_insyear_adt(i).values
    Next

    '死亡一時金等	

    Dim Arrd_found_dyear_adt As moneyDataSet.arrd_found_dyear_tblDataTable

    Dim arrd_found_dyear(99) As Double
    If increase_budget_pay_adt.Rows.Count > 0 Then
      xlSheet.Cells(36, 5) = (increase_budget_pay_adt(0).detha_arrd_up_per) / 100
    End If
    ' Death lump sums go to row 36 and count as expense in Life_soc_ins. They are also kept in
    ' arrd_found_dyear, which the remaining-payment sum below subtracts one slot shifted.
    Arrd_found_dyear_adt = Mee.Arrd_found_dyear_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)
    For i = 0 To Arrd_found_dyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = Arrd_found_dyear_adt(i).year - base_year + 6
      position_no2 = Arrd_found_dyear_adt(i).year - base_year
      xlSheet.Cells(36, position_no) = Arrd_found_dyear_adt(i).values
      Life_soc_ins(position_no2) = Life_soc_ins(position_no2) + Arrd_found_dyear_adt(i).values
      arrd_found_dyear(position_no2) = Arrd_found_dyear_adt(i).values
    Next


    '弔慰金等	


    Dim Bus_bene_dyear_adt As moneyDataSet.bus_bene_dyear_tblDataTable

    ' These values are written to row 42 only. They are not added to any total in this method.
    Bus_bene_dyear_adt = Mee.Bus_bene_dyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, base_year, end_year)

    For i = 0 To Bus_bene_dyear_adt.Rows.Count - 1

      Dim position_no As Integer
      Dim position_no2 As Double
      position_no = Bus_bene_dyear_adt(i).year - base_year + 6

      position_no2 = Bus_bene_dyear_adt(i).values

      xlSheet.Cells(42, position_no) = position_no2
    Next

    '住宅建築資金等返済	

    Dim Eme_house_adt1 As moneyDataSet.eme_house_tblDataTable
    Dim loan_val(99, 99) As Double
    Dim house_oth(99, 99) As Double
    Dim sche_year(99) As Double
    Dim down_paymen(99) As Double

    ' top3_sel with 2 returns the house rows. Only the first three get sheet rows (43 to 45 for
    ' aid_val, 46 to 48 for sche_val); the i = 0, 1, 2 tests skip any later row.
    Eme_house_adt1 = Mee.Eme_house_tblTableAdapter.top3_sel(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2)

    For i = 0 To Eme_house_adt1.Rows.Count - 1

      If Eme_house_adt1(i).Ishouse_noNull = False Then
        If Eme_house_adt1(i).Issche_yearNull = False Then
          'まず償還期間分をドンとかせんとあかんか
          For i2 = 0 To Eme_house_adt1(i).sche_year
            ' aid_val fills sche_year + 1 columns from column 6, while sche_val below fills
            ' sche_year columns. With sche_year 3, aid fills columns 6 to 9 and the schedule fills
            ' 6 to 8, always starting at the base-year column.
            Dim Position_no As Integer
            Position_no = i2 + 6
            If Eme_house_adt1(i).Isaid_valNull = False Then
              If i = 0 Then
                xlSheet.Cells(43, Position_no) = Eme_house_adt1(i).aid_val
              ElseIf i = 1 Then
                xlSheet.Cells(44, Position_no) = Eme_house_adt1(i).aid_val
              ElseIf i = 2 Then
                xlSheet.Cells(45, Position_no) = Eme_house_adt1(i).aid_val
              End If
            End If
          Next

          For i2 = 0 To Eme_house_adt1(i).sche_year - 1
            Dim Position_no As Integer
            Position_no = i2 + 6
            If Eme_house_adt1(i).Issche_valNull = False Then
              If i = 0 Then
                xlSheet.Cells(46, Position_no) = Eme_house_adt1(i).sche_val
              ElseIf i = 1 Then
                xlSheet.Cells(47, Position_no) = Eme_house_adt1(i).sche_val
              ElseIf i = 2 Then
                xlSheet.Cells(48, Position_no) = Eme_house_adt1(i).sche_val
              End If
            End If
          Next
        End If
      End If
    Next

    Dim j As Integer

    Dim num_cho_sum As Integer
    num_cho_sum = 0
    ' num_cho_sum picks the slot in loan_val and house_oth. It is set to i before each stored row,
    ' so it ends as the index of the last house with a matching yearly row. The later loops over
    ' houses run from 0 to it.
    For i = 0 To Eme_house_adt1.Rows.Count - 1

      For j = 0 To Eme_houseyear_adt.Rows.Count - 1

        ' Each yearly housing row is matched to its house by house_no. Its loan and other costs
        ' are summed into loan_val and house_oth at (house slot, year slot). A non-zero down
        ' payment joins loan_val, and property tax then joins house_oth.
        If Eme_house_adt1(i).house_no = Eme_houseyear_adt(j).house_no Then
          num_cho_sum = i
          Dim position_no2 As Integer
          position_no2 = Eme_houseyear_adt(j).year - base_year

          If Eme_houseyear_adt(j).Isdown_paymentNull() = False Then

            If Eme_houseyear_adt(j).down_payment = 0 Then
              loan_val(num_cho_sum, position_no2) = loan_val(num_cho_sum, position_no2) + Eme_houseyear_adt(j).loan_val
              house_oth(num_cho_sum, position_no2) = house_oth(num_cho_sum, position_no2) + Eme_houseyear_adt(j).house_oth
            Else

              loan_val(num_cho_sum, position_no2) = loan_val(num_cho_sum, position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).down_payment
              If Eme_houseyear_adt(j).Isproperty_taxNull() = False Then
                house_oth(num_cho_sum, position_no2) = house_oth(num_cho_sum, position_no2) + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).property_tax
              Else
                '要らない項目なんやけどなあ
                house_oth(num_cho_sum, position_no2) = house_oth(num_cho_sum, position_no2) + Eme_houseyear_adt(j).house_oth
              End If
            End If
          Else
            loan_val(num_cho_sum, position_no2) = loan_val(num_cho_sum, position_no2) + Eme_houseyear_adt(j).loan_val
            '必要ないがなあ
            house_oth(num_cho_sum, position_no2) = house_oth(num_cho_sum, position_no2) + Eme_houseyear_adt(j).house_oth
          End If

          ' sche_year is stored before the comparisons below so that they use this house's term.
          If Eme_house_adt1(i).Issche_yearNull = False Then
            sche_year(num_cho_sum) = Eme_house_adt1(i).sche_year
          End If

          ' down_paymen collects each year's housing cash out over all houses. With no down
          ' payment or a zero one, property tax is subtracted in later years inside the term. With
          ' a non-zero down payment, tax is added in year 0 and from sche_year on.
          Dim position_no As Integer
          position_no = Eme_houseyear_adt(j).year - base_year + 6
          If Eme_houseyear_adt(j).Isdown_paymentNull() = False Then
            If Eme_houseyear_adt(j).down_payment = 0 Then


              If position_no2 = 0 Then
                down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment
              Else
                If position_no2 < sche_year(num_cho_sum) Then
                  If Eme_houseyear_adt(j).Isproperty_taxNull() = False Then
                    down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment - Eme_houseyear_adt(j).property_tax
                  Else
                    down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment
                  End If
                Else
                  down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment
                End If
              End If
            Else
              '自己資金がある場合

              If position_no2 = 0 Then
                If Eme_houseyear_adt(j).Isproperty_taxNull() = False Then
                  down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment + Eme_houseyear_adt(j).property_tax
                Else
                  down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment
                End If
              Else
                If position_no2 < sche_year(num_cho_sum) Then
                  down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment
                Else
                  If Eme_houseyear_adt(j).Isproperty_taxNull() = False Then
                    down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment + Eme_houseyear_adt(j).property_tax
                  Else
                    down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth + Eme_houseyear_adt(j).down_payment
                  End If
                End If
              End If
            End If

            ' Row 28 is rewritten after each matching row with the running total for that slot, so
            ' it ends showing the sum for all houses in that year.
            xlSheet.Cells(28, position_no) = down_paymen(position_no2)
          Else
            '返済が始まる場合
            If position_no2 = 0 Then
              down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth
            Else
              If position_no2 < sche_year(num_cho_sum) Then
                If Eme_houseyear_adt(j).Isproperty_taxNull() = False Then
                  down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth - Eme_houseyear_adt(j).property_tax

                Else
                  down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth
                End If
              Else
                down_paymen(position_no2) = down_paymen(position_no2) + Eme_houseyear_adt(j).loan_val + Eme_houseyear_adt(j).house_oth
              End If
            End If
            xlSheet.Cells(28, position_no) = down_paymen(position_no2)
          End If
        End If
      Next
    Next


    '家計収支よみこみ


    Dim kei_val(99, 99) As Double
    Dim soc_val(99, 99) As Double
    ' Builds per-house suffix sums. position_no walks from the last slot down to 0, so kei_val(i,
    ' k) is the loan total from slot k to the end, and soc_val(i, k) is the same for other costs.
    ' Example: house_oth 5, 5, 5 in slots 0 to 2 gives soc_val 15, 10, 5.
    For i = 0 To num_cho_sum
      For j4 = base_year To end_year

        Dim position_no As Integer
        Dim position_no2 As Integer
        position_no = end_year - j4
        position_no2 = j4 - base_year

        soc_val(i, position_no) = soc_val(i, position_no + 1) + house_oth(i, position_no)
        kei_val(i, position_no) = kei_val(i, position_no + 1) + loan_val(i, position_no)
      Next

    Next


    Dim zanndaka(99) As Double
    Dim fund1_in(99) As Double
    Dim fund1_out(99) As Double
    Dim fund1_zanndaka(99) As Double
    Dim fund1_total(99) As Double
    Dim zanndaka_bet(99) As Double
    Dim fund2_in(99) As Double
    Dim fund2_out(99) As Double
    Dim fund2_zanndaka(99) As Double
    Dim fund2_total(99) As Double
    Dim fund2_in_sum(99) As Double
    Dim fund2_in_year(99) As Double
    Dim fund2_in_val(99) As Double
    Dim fund2_out_sum(99) As Double
    Dim fund2_out_year(99) As Double
    Dim fund2_out_val(99) As Double
    Dim fund3_in(99) As Double
    Dim fund3_out(99) As Double
    Dim fund3_zanndaka(99) As Double
    Dim fund3_total(99) As Double
    Dim fund3_in_sum(99) As Double
    Dim fund3_in_year(99) As Double
    Dim fund3_in_val(99) As Double
    Dim fund3_out_sum(99) As Double
    Dim fund3_out_year(99) As Double
    Dim fund3_out_val(99) As Double
    Dim fund4_in(99) As Double
    Dim fund4_out(99) As Double
    Dim fund3_interest(99) As Double
    Dim fund3_interest2(99) As Double
    Dim fund3_interest_sum(99) As Double
    Dim fund4_in_year(99) As Double
    Dim fund3_interest_val(99) As Double
    Dim fund4_out_sum(99) As Double
    Dim fund4_out_year(99) As Double
    Dim fund4_out_val(99) As Double

    '資金移動①
    Dim from_to_adt1 As moneyDataSet.from_to_tblDataTable
    ' Fund ① transfers: rows whose destination is ① add to fund1_in, and rows whose source is ①
    ' subtract in fund1_out, so fund1_out holds negatives. flg = 1 hits one slot; other flg values
    ' repeat the amount through 100 - start_year_1. Slots are the year value minus start_year_1.
    from_to_adt1 = Mee.From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "①")

    For i = 0 To from_to_adt1.Rows.Count - 1
      If from_to_adt1(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt1(i).year - start_year_1
        fund1_in(position_no2) = fund1_in(position_no2) + from_to_adt1(i).val
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt1(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund1_in(i3) = fund1_in(i3) + from_to_adt1(i).val
        Next
      End If
    Next

    Dim from_to_adt2 As moneyDataSet.from_to_tblDataTable
    from_to_adt2 = Mee.From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "①")

    For i = 0 To from_to_adt2.Rows.Count - 1
      If from_to_adt2(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt2(i).year - start_year_1
        fund1_out(position_no2) = fund1_out(position_no2) - from_to_adt2(i).val
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt2(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund1_out(i3) = fund1_out(i3) - from_to_adt2(i).val
        Next
      End If
    Next

    '資金移動②
    Dim from_to_adt3 As moneyDataSet.from_to_tblDataTable
    ' Funds ② to ④ fill their in and out arrays the same way, and they also mark each touched slot
    ' in their *_year arrays.
    from_to_adt3 = Mee.From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "②")

    For i = 0 To from_to_adt3.Rows.Count - 1
      If from_to_adt3(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt3(i).year - start_year_1
        fund2_in_year(position_no2) = position_no2
        fund2_in(position_no2) = fund2_in(position_no2) + from_to_adt3(i).val
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt3(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund2_in(i3) = fund2_in(i3) + from_to_adt3(i).val
          fund2_in_year(i3) = i3
        Next
      End If
    Next

    Dim from_to_adt4 As moneyDataSet.from_to_tblDataTable
    from_to_adt4 = Mee.From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "②")

    For i = 0 To from_to_adt4.Rows.Count - 1
      If from_to_adt4(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt4(i).year - start_year_1
        fund2_out(position_no2) = fund2_out(position_no2) - from_to_adt4(i).val
        fund2_out_year(position_no2) = position_no2
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt4(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund2_out(i3) = fund2_out(i3) - from_to_adt4(i).val
          fund2_out_year(i3) = i3
        Next
      End If
    Next

    '資金移動③
    Dim from_to_adt5 As moneyDataSet.from_to_tblDataTable
    from_to_adt5 = Mee.From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "③")

    For i = 0 To from_to_adt5.Rows.Count - 1
      If from_to_adt5(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt5(i).year - start_year_1
        fund3_in_year(position_no2) = position_no2
        fund3_in(position_no2) = fund3_in(position_no2) + from_to_adt5(i).val
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt5(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund3_in_year(i3) = i3
          fund3_in(i3) = fund3_in(i3) + from_to_adt5(i).val
        Next
      End If
    Next

    Dim from_to_adt6 As moneyDataSet.from_to_tblDataTable
    from_to_adt6 = Mee.From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "③")

    For i = 0 To from_to_adt6.Rows.Count - 1
      If from_to_adt6(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt6(i).year - start_year_1
        fund3_out(position_no2) = fund3_out(position_no2) - from_to_adt6(i).val
        fund3_out_year(position_no2) = position_no2
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt6(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund3_out(i3) = fund3_out(i3) - from_to_adt6(i).val
          fund3_out_year(i3) = i3
        Next
      End If
    Next

    '資金移動④
    Dim from_to_adt7 As moneyDataSet.from_to_tblDataTable
    from_to_adt7 = Mee.From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "④")

    For i = 0 To from_to_adt7.Rows.Count - 1
      If from_to_adt7(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt7(i).year - start_year_1
        fund4_in_year(position_no2) = position_no2
        fund4_in(position_no2) = fund4_in(position_no2) + from_to_adt7(i).val
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt7(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund4_in_year(i3) = i3
          fund4_in(i3) = fund4_in(i3) + from_to_adt7(i).val
        Next
      End If
    Next

    Dim from_to_adt8 As moneyDataSet.from_to_tblDataTable
    from_to_adt8 = Mee.From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "④")

    For i = 0 To from_to_adt8.Rows.Count - 1
      If from_to_adt8(i).flg = 1 Then
        Dim position_no2 As Integer
        position_no2 = from_to_adt8(i).year - start_year_1
        fund4_out_year(position_no2) = position_no2
        fund4_out(position_no2) = fund4_out(position_no2) - from_to_adt8(i).val
      Else
        Dim position_no2 As Integer
        position_no2 = from_to_adt8(i).year - start_year_1
        Dim sum_year As Integer
        sum_year = 100 - start_year_1

        For i3 = position_no2 To sum_year
          fund4_out_year(i3) = i3
          fund4_out(i3) = fund4_out(i3) - from_to_adt8(i).val
        Next
      End If
    Next

    '収入合計・支出合計
    Dim income_total(99) As Double
    Dim payment_total(99) As Double

    Dim all_income_y2 As moneyDataSet.all_incomeyear_tblDataTable
    ' income_total and payment_total are rebuilt from the tables without the eme prefix. They feed
    ' only life_balance, which drives fund ①.
    all_income_y2 = Mee.All_incomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To all_income_y2.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = all_income_y2(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + all_income_y2(i).values
    Next

    Dim all_income_y3 As moneyDataSet.all_incomeyear_tblDataTable
    all_income_y3 = Mee.All_incomeyear_tblTableAdapter.sum_val1(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To all_income_y3.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = all_income_y3(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + all_income_y3(i).values
    Next

    Dim Oth_incomeyear_y5 As moneyDataSet.oth_incomeyear_tblDataTable
    Oth_incomeyear_y5 = Mee.Oth_incomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Oth_incomeyear_y5.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Oth_incomeyear_y5(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + Oth_incomeyear_y5(i).values
    Next

    Dim Oth_incomeyear_y6 As moneyDataSet.oth_incomeyear_tblDataTable
    Oth_incomeyear_y6 = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(plan_sel_family_no.Text, sel_fami_pat_no.Text, "企業年金", base_year, end_year)
    For i = 0 To Oth_incomeyear_y6.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Oth_incomeyear_y6(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + Oth_incomeyear_y6(i).values
    Next

    Dim Oth_incomeyear_y7 As moneyDataSet.oth_incomeyear_tblDataTable
    Oth_incomeyear_y7 = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(plan_sel_family_no.Text, sel_fami_pat_no.Text, "私的年金", base_year, end_year)
    For i = 0 To Oth_incomeyear_y7.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Oth_incomeyear_y7(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + Oth_incomeyear_y7(i).values
    Next

    re_interdyear_adt = Mee.Re_interdyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To re_interdyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = re_interdyear_adt(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + re_interdyear_adt(i).values
    Next

    ' The short-term interest totals rend_end are added for each slot from 0 to 100 - main_age.
    For i = start_year_1 - start_year_1 To end_year_1 - start_year_1
      income_total(i) = income_total(i) + rend_end(i)
    Next

    Tmp_imcomeyear_adt = Mee.Tmp_imcomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Tmp_imcomeyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Tmp_imcomeyear_adt(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + Tmp_imcomeyear_adt(i).values
    Next

    Dim Ano_imcomeyear_adt As moneyDataSet.ano_imcomeyear_tblDataTable
    Ano_imcomeyear_adt = Mee.Ano_imcomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Ano_imcomeyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Ano_imcomeyear_adt(i).year - base_year
      income_total(position_no2) = income_total(position_no2) + Ano_imcomeyear_adt(i).values
    Next

    Dim soc_insyear_y2 As moneyDataSet.soc_insyear_tblDataTable
    soc_insyear_y2 = Mee.Soc_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To soc_insyear_y2.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = soc_insyear_y2(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + soc_insyear_y2(i).value
    Next

    Dim taxyear_y2 As moneyDataSet.taxyear_tblDataTable
    taxyear_y2 = Mee.Taxyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To taxyear_y2.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = taxyear_y2(i).yaer - base_year
      payment_total(position_no2) = payment_total(position_no2) + taxyear_y2(i).value
    Next

    Dim life_payment_y3 As moneyDataSet.paymentyear_tblDataTable
    life_payment_y3 = Mee.Paymentyear_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To life_payment_y3.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = life_payment_y3(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + life_payment_y3(i).values
    Next

    Dim Second_lifyear_adt As moneyDataSet.second_lifyear_tblDataTable
    Second_lifyear_adt = Mee.Second_lifyear_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Second_lifyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Second_lifyear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Second_lifyear_adt(i).values
    Next

    Dim Houseyear_adt As moneyDataSet.houseyear_tblDataTable
    Houseyear_adt = Mee.Houseyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Houseyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Houseyear_adt(i).year - base_year
      ' A housing row counts loan, other costs and any down payment as payment, and its aid_val as
      ' income.
      If Houseyear_adt(i).Isdown_paymentNull() = False Then
        payment_total(position_no2) = payment_total(position_no2) + Houseyear_adt(i).loan_val + Houseyear_adt(i).house_oth + Houseyear_adt(i).down_payment
      Else
        payment_total(position_no2) = payment_total(position_no2) + Houseyear_adt(i).loan_val + Houseyear_adt(i).house_oth
      End If
      income_total(position_no2) = income_total(position_no2) + Houseyear_adt(i).aid_val
    Next

    Dim Child_eduyear_adt As moneyDataSet.child_eduyear_tblDataTable
    Child_eduyear_adt = Mee.Child_eduyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Child_eduyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Child_eduyear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Child_eduyear_adt(i).values
    Next

    Dim Child_maryear_adt As moneyDataSet.child_maryear_tblDataTable
    Child_maryear_adt = Mee.Child_maryear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Child_maryear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Child_maryear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Child_maryear_adt(i).values
    Next

    Dim Durable_goodsyear_adt As moneyDataSet.durable_goodsyear_tblDataTable
    Durable_goodsyear_adt = Mee.Durable_goodsyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Durable_goodsyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Durable_goodsyear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Durable_goodsyear_adt(i).values
    Next

    Dim Leisureyear_adt As moneyDataSet.leisureyear_tblDataTable
    Leisureyear_adt = Mee.Leisureyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Leisureyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Leisureyear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Leisureyear_adt(i).values
    Next

    Dim Loanyear_adt As moneyDataSet.loanyear_tblDataTable
    Loanyear_adt = Mee.Loanyear_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Loanyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Loanyear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Loanyear_adt(i).values
    Next

    Dim Life_insyear_adt As moneyDataSet.life_insyear_tblDataTable
    Life_insyear_adt = Mee.Life_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Life_insyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Life_insyear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Life_insyear_adt(i).values
    Next

    Dim Damage_insyear_adt As moneyDataSet.damage_insyear_tblDataTable
    Damage_insyear_adt = Mee.Damage_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, base_year, end_year)
    For i = 0 To Damage_insyear_adt.Rows.Count - 1
      Dim position_no2 As Integer
      position_no2 = Damage_insyear_adt(i).year - base_year
      payment_total(position_no2) = payment_total(position_no2) + Damage_insyear_adt(i).values
    Next

    '収入と支出の累計
    Dim income_zan(99) As Double
    Dim payment_zan(99) As Double

    ' Suffix sums: income_zan(k) is income from slot k to the end, and payment_zan(k) is expenses
    ' from slot k on, minus each following slot's lump sum. Example: expenses 10, 10, 10 with a
    ' lump sum of 4 in slot 1 give payment_zan 26, 20, 10.
    For i = base_year To end_year

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = end_year - i
      position_no2 = i - base_year
      income_zan(position_no) = income_zan(position_no + 1) + Life_main_income(position_no)
      payment_zan(position_no) = payment_zan(position_no + 1) + Life_soc_ins(position_no) - arrd_found_dyear(position_no + 1)

    Next

    ' Adds housing to payment_zan for each house slot from 0 to num_cho_sum. From the house's
    ' sche_year on, the remaining loan kei_val is added. The remaining other costs soc_val are
    ' added in every slot, less the property tax inside the term after slot 0.
    For i = base_year To end_year

      Dim position_no As Integer
      Dim position_no2 As Integer
      position_no = end_year - i
      position_no2 = i - base_year

      For i2 = 0 To num_cho_sum
        If sche_year(i2) > position_no2 Then
        Else
          payment_zan(position_no2) = payment_zan(position_no2) + kei_val(i2, position_no2)
        End If

        If position_no2 = 0 Then
          payment_zan(position_no2) = payment_zan(position_no2) + soc_val(i2, position_no2)
        Else
          If sche_year(i2) > position_no2 Then
            If Eme_house_adt1(i2).Isproperty_taxNull() = False Then
              payment_zan(position_no2) = payment_zan(position_no2) + soc_val(i2, position_no2) - Eme_house_adt1(i2).property_tax
            Else
              payment_zan(position_no2) = payment_zan(position_no2) + soc_val(i2, position_no2)
            End If
          Else
            payment_zan(position_no2) = payment_zan(position_no2) + soc_val(i2, position_no2)
          End If
        End If
      Next

      ' In the year equal to sche_year, property tax is subtracted once more. This step runs only
      ' when at least one house row is read.
      If Eme_house_adt1.Rows.Count > 0 Then
        For i2 = 0 To num_cho_sum
          If sche_year(i2) = position_no2 Then
            If Eme_house_adt1(i2).Isproperty_taxNull() = False Then
              payment_zan(position_no2) = payment_zan(position_no2) - Eme_house_adt1(i2).property_tax
            End If
          End If
        Next
      End If

    Next

    Dim life_balance(99) As Double

    For i = base_year To end_year

      Dim position_no As Integer
      Dim position_no2 As Integer
      Dim balance_val As Double
      position_no = i - base_year + 6
      position_no2 = i - base_year
      ' life_balance is the non-eme income minus payments for each slot. It is added to fund ① one
      ' year later.
      balance_val = income_total(position_no2) - payment_total(position_no2)
      life_balance(position_no2) = balance_val

    Next

    '短期資金①
    If increase_budget_dep_adt.Rows.Count > 0 Then
      ' Row 50, column 5 gets the emergency rate. The same eme_deposi_up_per1 divides the
      ' shortfall in the last loop.
      xlSheet.Cells(50, 5) = (increase_budget_dep_adt(0).eme_deposi_up_per1) / 100
    End If
    If increase_budget_dep_adt.Rows.Count > 0 Then
      xlSheet.Cells(52, 5) = (increase_budget_dep_adt(0).deposi_up_per1) / 100
    End If

    Dim fin_asset1 As Nullable(Of Integer)
    fin_asset1 = Mee.Fin_asset_tbl1TableAdapter.sum_val(Mee.plan_sel_family_no.Text, Mee.sel_fami_pat_no.Text, "①")

    ' fin_asset1 is nullable. If sum_val gives Nothing, the comparison yields Nothing, If takes
    ' the Else branch, and the opening balance is 0.
    If fin_asset1 > 0 Then
      fund1_zanndaka(0) = fin_asset1
      fund1_total(0) = fin_asset1 + fund1_in(0) + fund1_out(0)
      xlSheet.Cells(52, 6) = fund1_zanndaka(0) + fund1_in(0) + fund1_out(0)
    Else
      fund1_zanndaka(0) = 0
      fund1_total(0) = 0 + fund1_in(0) + fund1_out(0)
      xlSheet.Cells(52, 6) = fund1_zanndaka(0) + fund1_in(0) + fund1_out(0)
    End If

    ' Rolls fund ① forward: last year's total grows by deposi_up_per1, then last year's
    ' life_balance and this year's transfers are added. Example: 100 at 2% gives 102, plus a
    ' balance of 10 gives 112, and in 5 with out -3 gives 114 in row 52. This step needs a row in
    ' increase_budget_dep_adt.
    For i = base_year + 1 To end_year
      Dim position_no As Integer
      Dim position_no2 As Integer
      Dim position_no3 As Integer
      Dim deposit_val As Double
      position_no = i - base_year
      position_no2 = position_no - 1
      position_no3 = position_no + 6

      deposit_val = fund1_total(position_no2) * (1 + increase_budget_dep_adt(0).deposi_up_per1 / 100)
      fund1_zanndaka(position_no) = deposit_val + life_balance(position_no2)
      fund1_total(position_no) = fund1_zanndaka(position_no) + fund1_in(position_no) + fund1_out(position_no)
      xlSheet.Cells(52, position_no3) = fund1_zanndaka(position_no) + fund1_in(position_no) + fund1_out(position_no)
    Next

    '中期資金②
    If increase_budget_dep_adt.Rows.Count > 0 Then
      xlSheet.Cells(53, 5) = (increase_budget_dep_adt(0).deposi_up_per2) / 100
    End If

    Dim Fin_assetyear_adt2 As moneyDataSet.fin_assetyear_tblDataTable
    Fin_assetyear_adt2 = Mee.Fin_assetyear_tblTableAdapter.sum_val(Mee.plan_sel_family_no.Text, Mee.sel_fami_pat_no.Text, 2, base_year, end_year, 1)

    For i = start_year_1 - start_year_1 To end_year_1 - start_year_1
      If fund2_in_year(i) = i Then
        For i3 = i To end_year_1 - start_year_1
          If i3 = i Then
            fund2_in_val(i3) = fund2_in(i)
          Else
            fund2_in_val(i3) = fund2_in_val(i3 - 1) * (1 + increase_budget_dep_adt(0).deposi_up_per2 / 100)
          End If
          fund2_in_sum(i3) = fund2_in_sum(i3) + fund2_in_val(i3)
        Next
      End If
    Next

    For i = start_year_1 - start_year_1 To end_year_1 - start_year_1
      If fund2_out_year(i) = i Then
        For i3 = i To end_year_1 - start_year_1
          fund2_out_val(i3) = fund2_out(i)
          fund2_out_sum(i3) = fund2_out_sum(i3) + fund2_out_val(i3)
        Next
      End If
    Next

    Dim fin_asset2 As Nullable(Of Integer)
    fin_asset2 = Mee.Fin_asset_tbl1TableAdapter.sum_val(Mee.plan_sel_family_no.Text, Mee.sel_fami_pat_no.Text, "②")

    If fin_asset2 > 0 Then
      fund2_zanndaka(0) = fin_asset2
      fund2_total(0) = fin_asset2 + fund2_in(0) + fund2_out(0)
      xlSheet.Cells(53, 6) = fund2_zanndaka(0) + fund2_in(0) + fund2_out(0)
    Else
      fund2_zanndaka(0) = 0
      fund2_total(0) = 0 + fund2_in(0) + fund2_out(0)
      xlSheet.Cells(53, 6) = fund2_zanndaka(0) + fund2_in(0) + fund2_out(0)
    End If

    For i = base_year + 1 To end_year
      Dim position_no As Integer
      Dim position_no2 As Integer
      Dim position_no3 As Integer
      Dim deposit_val As Double
      position_no = i - base_year
      position_no2 = position_no - 1
      position_no3 = position_no + 6

      ' Fund ② grows by deposi_up_per2 and takes its transfers, without the life balance. Row 53
      ' shows it rounded half away from zero. Example: 100 at 3% plus 5 in gives 108, and a value
      ' of 2.5 would show as 3.
      deposit_val = fund2_total(position_no2) * (1 + increase_budget_dep_adt(0).deposi_up_per2 / 100)
      fund2_zanndaka(position_no) = deposit_val + fund2_in(position_no) + fund2_out(position_no)
      fund2_total(position_no) = fund2_zanndaka(position_no)
      xlSheet.Cells(53, position_no3) = Math.Round(fund2_zanndaka(position_no), 0, MidpointRounding.AwayFromZero)
    Next

    '長期資金③
    If increase_budget_dep_adt.Rows.Count > 0 Then
      xlSheet.Cells(54, 5) = (increase_budget_dep_adt(0).deposi_up_per3) / 100
    End If

    Dim Fin_assetyear_adt3 As moneyDataSet.fin_assetyear_tblDataTable
    Fin_assetyear_adt3 = Mee.Fin_assetyear_tblTableAdapter.sum_val(Mee.plan_sel_family_no.Text, Mee.sel_fami_pat_no.Text, 3, base_year, end_year, 1)

    For i = start_year_1 - start_year_1 To end_year_1 - start_year_1
      If fund3_in_year(i) = i Then
        For i3 = i To end_year_1 - start_year_1
          If i3 = i Then
            fund3_in_val(i3) = fund3_in(i)
            fund3_interest_val(i3) = 0
          Else
            fund3_in_val(i3) = fund3_in(i)
            fund3_interest_val(i3) = fund3_in(i) * (increase_budget_dep_adt(0).deposi_up_per3 / 100)
          End If
          fund3_in_sum(i3) = fund3_in_sum(i3) + fund3_in_val(i3)
          fund3_interest_sum(i3) = fund3_interest_sum(i3) + fund3_interest_val(i3)
        Next
      End If
    Next

    For i = start_year_1 - start_year_1 To end_year_1 - start_year_1
      If fund3_out_year(i) = i Then
        For i3 = i To end_year_1 - start_year_1
          fund3_out_val(i3) = fund3_out(i)
          fund3_out_sum(i3) = fund3_out_sum(i3) + fund3_out_val(i3)
        Next
      End If

      If fund4_out_year(i) = i Then
        For i3 = i To end_year_1 - start_year_1
          fund4_out_val(i3) = fund4_out(i)
          fund4_out_sum(i3) = fund4_out_val(i3)
        Next
      End If
    Next

    Dim fin_asset3 As Nullable(Of Integer)
    fin_asset3 = Mee.Fin_asset_tbl1TableAdapter.sum_val(Mee.plan_sel_family_no.Text, Mee.sel_fami_pat_no.Text, "③")

    ' Fund ③ opens like the others. Column 6 of row 55 is set to 0 here and later overwritten by
    ' fund ④'s opening value.
    If fin_asset3 > 0 Then
      fund3_zanndaka(0) = fin_asset3
      fund3_total(0) = fin_asset3 + fund3_in(0) + fund3_out(0)
      fund3_interest(0) = 0
      fund3_interest2(0) = 0
      xlSheet.Cells(54, 6) = fund3_zanndaka(0) + fund3_in(0) + fund3_out(0)
      xlSheet.Cells(55, 6) = 0
    Else
      fund3_zanndaka(0) = 0
      fund3_total(0) = 0 + fund3_in(0) + fund3_out(0)
      fund3_interest(0) = 0
      fund3_interest2(0) = 0
      xlSheet.Cells(54, 6) = fund3_zanndaka(0) + fund3_in(0) + fund3_out(0)
      xlSheet.Cells(55, 6) = 0
    End If

    '資金④
    Dim fund4_total(99) As Double
    Dim fund4_zanndaka As Double
    ' Fund ④ opens with only its year-0 transfers; no opening asset is read for it.
    fund4_zanndaka = fund4_in(0) + fund4_out(0)
    fund4_total(0) = fund4_zanndaka
    xlSheet.Cells(55, 6) = Math.Round(fund4_total(0), 0, MidpointRounding.AwayFromZero)

    For i = base_year + 1 To end_year
      Dim position_no As Integer
      Dim position_no2 As Integer
      Dim position_no3 As Integer
      Dim zan_val As Double
      Dim interest_val As Double
      position_no = i - base_year
      position_no2 = position_no - 1
      position_no3 = position_no + 6

      ' Fund ③ carries last year's total plus this year's transfers without growth. Its interest,
      ' last year's total times deposi_up_per3/100, goes into fund ④ instead. Example: a total of
      ' 1000 at 1% stays 1000 and sends 10 to fund ④.
      zan_val = fund3_total(position_no2)
      interest_val = fund3_total(position_no2) * (increase_budget_dep_adt(0).deposi_up_per3 / 100)
      fund3_zanndaka(position_no) = zan_val + fund3_in(position_no) + fund3_out(position_no)
      fund3_interest(position_no) = interest_val
      fund3_total(position_no) = fund3_zanndaka(position_no)
      fund3_interest2(position_no) = fund3_interest(position_no)
      xlSheet.Cells(54, position_no3) = Math.Round(fund3_zanndaka(position_no), 0, MidpointRounding.AwayFromZero)

      ' fund4_zanndaka carries over from year to year, starting from the year 0 transfers of
      ' fund ④.
      fund4_zanndaka = fund4_zanndaka + interest_val + fund4_in(position_no) + fund4_out(position_no)
      fund4_total(position_no) = fund4_zanndaka
      xlSheet.Cells(55, position_no3) = Math.Round(fund4_total(position_no), 0, MidpointRounding.AwayFromZero)
    Next

    For i = base_year To end_year

      Dim position_no As Integer
      Dim position_no2 As Integer
      Dim shushi_val As Double
      Dim zan_val As Double
      position_no = i - base_year + 6
      position_no2 = i - base_year

      ' Row 40 is the plain balance for one year: income plus survivor pensions, minus all
      ' expenses and the housing cash out for that slot.
      shushi_val = Life_main_income(position_no2) + Life_hasu_income(position_no2) - Life_soc_ins(position_no2) - down_paymen(position_no2)
      ' zan_val uses the suffix sums, so row 38 is remaining income plus survivor totals minus
      ' remaining payments from this year to the end. Row 24 shows the income side, and row 37
      ' shows the payment side.
      zan_val = income_zan(position_no2) - payment_zan(position_no2) + Life_surpen(position_no2)

      xlSheet.Cells(24, position_no) = income_zan(position_no2) + Life_surpen(position_no2)

      xlSheet.Cells(37, position_no) = payment_zan(position_no2)
      xlSheet.Cells(38, position_no) = zan_val
      xlSheet.Cells(40, position_no) = shushi_val

      '橋渡し資金
      xlSheet.Cells(58, position_no) = zan_val + (fund1_total(position_no2) + fund2_total(position_no2) + fund3_total(position_no2) + fund4_total(position_no2))
      ' Row 58 adds the four fund totals to zan_val, and row 59 shows the remaining payments as a
      ' negative figure.
      xlSheet.Cells(59, position_no) = (payment_zan(position_no2) * -1)

    Next

    ' For each age from main_age to 100, a negative remaining balance becomes a yearly amount: the
    ' shortfall is spread over the years left to 100 and divided by the emergency rate. Example:
    ' -300 at age 41 gives 300 / 60 = 5, and at 2% that is 250. A zero rate writes *, and a
    ' non-negative balance writes -.
    For j8 As Integer = main_age - main_age To 100 - main_age

      Dim position_no As Integer
      Dim position_no3 As Integer
      position_no = j8 + 6

      Dim Life_JOT_cou2 As Double
      Life_JOT_cou2 = income_zan(j8) - payment_zan(j8) + Life_surpen(j8)

      ' position_no3 is the age for this column, so 101 - position_no3 counts the years from that
      ' age through 100 inclusive.
      position_no3 = main_age + j8

      If position_no3 <= 100 And Life_JOT_cou2 < 0 Then

        If Life_JOT_cou2 = 0 Then
          xlSheet.Cells(50, position_no) = 0
        Else
          If increase_budget_dep_adt(0).eme_deposi_up_per1 = 0 Then
            xlSheet.Cells(50, position_no) = "*"

          Else
            xlSheet.Cells(50, position_no) = (Life_JOT_cou2 * -1) / (101 - position_no3) / (increase_budget_dep_adt(0).eme_deposi_up_per1 / 100)
          End If
        End If
      Else
        xlSheet.Cells(50, position_no) = "-"
      End If

    Next


  End Sub

  End Class
