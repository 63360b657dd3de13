' Keeps a money planning form's child-education tables in step with the database and recomputes
' elementary-school cost figures. Each Leave handler first pushes the focused control's value
' through Validate. It then ends the pending edit on one of the tbl1_3 to tbl1_8 binding sources
' and writes every changed table of MoneyDataSet through TableAdapterManager.UpdateAll. The
' elementary-school amount box instead saves its own row and reads the plan rows back by the
' family and pattern numbers shown in plan_sel_family_no and sel_fami_pat_no. It then spreads the
' amount over six yearly slots with a compounding education rise rate, stores the slots and
' totals, shows the totals in two labels and hands the form to cals. Saving always comes before
' reading, because TableAdapter GetData calls query the database rather than the in-memory
' dataset.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the unescalated education total edu_val, set near the end of the elementary-school
    ''' recalculation.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Elementary-school amount entry; its Validated handler parses this text as the amount to
    ''' spread over the yearly slots, and text that is not a number counts as 0.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_ele_school_val2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Binding source over the tbl1_2 rows; it is ended and saved before the recalculation reads
    ''' the same table back through Eme_chi_edu_tbl1_2TableAdapter.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reads the tbl1_2 rows for the selected family and pattern numbers; only the first returned
    ''' row drives the recalculation.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_2TableAdapter
    ''' <summary>
    ''' Binding sources for tbl1_3 to tbl1_8; each one is committed by the Leave handlers whose
    ''' control names end in the matching mno digit.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl1_4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl1_5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl1_6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl1_7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl1_8BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Shows the escalated total all_upval, rounded to whole units before it is shown and stored.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label2 As System.Windows.Forms.Label

#Region "中学校"
    ''' <summary>
    ''' Writes the edit made in this control to the database as soon as focus leaves it, so no
    ''' separate save action is needed.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno3.Leave
        ' Validate runs validation for the control losing focus, which pushes its value into the
        ' bound row; without it EndEdit could commit the previous value.
        Me.Validate()
        ' EndEdit turns the pending row edit into a real change on the DataTable, which is what
        ' UpdateAll looks for when it decides what to write.
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        ' UpdateAll saves every changed table in MoneyDataSet, so rows already changed in other
        ' tables of the dataset are written in this same call.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "高校"

    ''' <summary>
    ''' Same validate, commit and save sequence as the handler above, again through the tbl1_3
    ''' binding source.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "大学"

    ''' <summary>
    ''' Also commits through the tbl1_3 binding source; only the control that triggers it differs.
    ''' </summary>
    Private Sub maineme_chi_edu_college_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "学習等"

    Private Sub maineme_chi_edu_study_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_study_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "地方等（２）"

    ''' <summary>
    ''' Last handler tied to the tbl1_3 binding source.
    ''' </summary>
    Private Sub maineme_chi_edu_area_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region
#Region "幼稚園"
    ''' <summary>
    ''' From here the handlers for controls ending in mno4 commit through
    ''' Eme_chi_edu_tbl1_4BindingSource before saving the whole dataset.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "小学校"

    Private Sub maineme_chi_edu_ele_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "中学校"

    Private Sub maineme_chi_edu_mid_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "高校"

    Private Sub maineme_chi_edu_high_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "大学"

    Private Sub maineme_chi_edu_college_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "学習等"

    Private Sub maineme_chi_edu_study_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_study_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "地方等（２）"

    Private Sub maineme_chi_edu_area_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region
#Region "幼稚園"
    ''' <summary>
    ''' Handlers for controls ending in mno5 commit through the tbl1_5 binding source, in the same
    ''' three steps.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "小学校"

    Private Sub maineme_chi_edu_ele_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "中学校"

    Private Sub maineme_chi_edu_mid_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "高校"

    Private Sub maineme_chi_edu_high_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "大学"

    Private Sub maineme_chi_edu_college_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "学習等"

    Private Sub maineme_chi_edu_study_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_study_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "地方等（２）"

    Private Sub maineme_chi_edu_area_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
#End Region
#Region "幼稚園"
    ''' <summary>
    ''' Handlers for controls ending in mno6 commit through the tbl1_6 binding source.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "小学校"

    Private Sub maineme_chi_edu_ele_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)


    End Sub


#End Region

#Region "中学校"
    Private Sub maineme_chi_edu_mid_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "高校"

    Private Sub maineme_chi_edu_high_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "大学"

    Private Sub maineme_chi_edu_college_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "学習等"

    Private Sub maineme_chi_edu_study_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_study_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "地方等（２）"

    Private Sub maineme_chi_edu_area_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
#End Region
#Region "幼稚園"
    ''' <summary>
    ''' Handlers for controls ending in mno7 commit through the tbl1_7 binding source.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "小学校"

    Private Sub maineme_chi_edu_ele_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "中学校"

    Private Sub maineme_chi_edu_mid_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "高校"

    Private Sub maineme_chi_edu_high_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "大学"

    Private Sub maineme_chi_edu_college_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "学習等"

    Private Sub maineme_chi_edu_study_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_study_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "地方等（２）"

    Private Sub maineme_chi_edu_area_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
#End Region
#Region "幼稚園"
    ''' <summary>
    ''' Handlers for controls ending in mno8 commit through the tbl1_8 binding source.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "小学校"

    Private Sub maineme_chi_edu_ele_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "中学校"

    Private Sub maineme_chi_edu_mid_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "高校"

    Private Sub maineme_chi_edu_high_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "大学"

    Private Sub maineme_chi_edu_college_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "学習等"

    Private Sub maineme_chi_edu_study_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_study_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


#End Region

#Region "地方等（２）"

    ''' <summary>
    ''' Last Leave handler; like the rest, it writes all pending dataset changes, not only those of
    ''' tbl1_8.
    ''' </summary>
    Private Sub maineme_chi_edu_area_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region
#Region "幼稚園"
    Private Sub maineme_chi_edu_kind_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val2.Validated

    End Sub

#End Region
#Region "幼稚園"
    Private Sub maineme_chi_edu_kind_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val3.Validated

    End Sub

#End Region
#Region "幼稚園"
    Private Sub maineme_chi_edu_kind_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val4.Validated

    End Sub

#End Region
#Region "幼稚園"
    Private Sub maineme_chi_edu_kind_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val5.Validated


    End Sub

#End Region

#Region "幼稚園"
    Private Sub maineme_chi_edu_kind_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val6.Validated

    End Sub

#End Region
#Region "幼稚園"
    Private Sub maineme_chi_edu_kind_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val7.Validated

    End Sub

#End Region
#Region "幼稚園"
    Private Sub maineme_chi_edu_kind_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val8.Validated

    End Sub

#End Region

#Region "小学校"

    ''' <summary>
    ''' Recomputes the six yearly elementary-school amounts for the selected child once the amount
    ''' box has been validated, then refreshes the stored and shown totals.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val2.Validated
        Dim all_upval As Double
        ' The row is committed and saved first because everything below reads from the database,
        ' including the ele_school_val column summed near the end.
        Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' TryParse leaves ele_school_val at 0 when the text is empty or not a number, so such
        ' input is spread as an amount of 0.
        Double.TryParse(maineme_chi_edu_ele_school_val2.Text, ele_school_val)

        Dim child_eme_typeData As moneyDataSet.eme_chi_edu_tbl1_2DataTable
        Dim famData As moneyDataSet.fam_pat_tblDataTable
        Dim addedData As moneyDataSet.increase_budget_pay_tblDataTable
        Dim major_upData As moneyDataSet.fam_stru_tblDataTable
        Dim edu_mstData As moneyDataSet.edu_mstDataTable
        Dim child_eme As moneyDataSet.eme_chi_edu_tblDataTable

        ' Every query here is keyed by the family and pattern numbers shown in the two selection
        ' controls, and only row 0 of each result is used, so an empty result throws on the first
        ' (0) access.
        child_eme_typeData = Eme_chi_edu_tbl1_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        famData = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        'データ基準年月を年月に分離する
        Dim base_date() As String = Split(famData(0).base_date, "/")
        '教育の上昇率の読み込み
        addedData = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage, so a value of 2 becomes a yearly factor of 1.02 in the
        ' Math.Pow calls below.
        Dim edu_upval As Decimal = addedData(0).education_up_per
        Dim years As Integer
        ' Family structure row of this child, found through child_edu_fs_no; its birthday is used
        ' only for an empty or 幼稚園 status.
        major_upData = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_eme_typeData(0).child_edu_fs_no)
        Dim edu_val, upval_kinder, upval_elemen, upval_middle, upval_high, upval_univ, upval_area As Double
        Dim first_val, next_val, base_kinder, base_elemem, base_middle, base_high, base_univ, base_area As Double
        Dim sum_year, sum_val_i As Double
        ' Like the other Double locals, add_period starts at 0 on each call, and it keeps that
        ' value when the birthday is null.
        Dim add_period As Double

        Dim gakkou As String
        ' edu_mst is looked up by the text 小学校 followed by the child's elementary-school
        ' selection; the master row supplies school_age, first_year_money and next_year_money.
        gakkou = "小学校" & child_eme_typeData(0).ele_school_mno
        edu_mstData = Edu_mstTableAdapter.GetData(gakkou)
        ' With no master row, the recalculation, the stored totals, the labels and the cals call
        ' are all skipped; only the save at the top has happened.
        If edu_mstData.Rows.Count > 0 Then
            ' For status 小学校, grade 1 takes the weighted first-year split and any other grade
            ' takes the even spread.
            If child_eme_typeData(0).sch_status_mno = "小学校" Then
                If child_eme_typeData(0).sch_status_grade <> 1 Then
                    ' Mid-course, the amount is spread evenly over the years left, counting the
                    ' current one. Example: school_age 6 and grade 4 turn 300000 into 100000 a
                    ' year. Ceiling rounds each year up, so the years together can exceed the
                    ' entered amount.
                    first_val = Math.Ceiling(ele_school_val / CDbl(edu_mstData(0).school_age - child_eme_typeData(0).sch_status_grade + 1))
                    next_val = first_val
                Else
                    ' sum_year is the master cost of all years: the first year plus school_age - 1
                    ' later years. Example: first_year_money 150000, next_year_money 100000 and
                    ' school_age 6 give sum_year 650000, so an amount of 1300000 becomes first_val
                    ' 300000 and next_val 200000.
                    sum_year = CDbl(edu_mstData(0).first_year_money + edu_mstData(0).next_year_money * (edu_mstData(0).school_age - 1))
                    first_val = Math.Ceiling(ele_school_val * CDbl(edu_mstData(0).first_year_money) / sum_year)
                    next_val = Math.Ceiling(ele_school_val * CDbl(edu_mstData(0).next_year_money) / sum_year)
                End If
            Else
                ' A status of 大学, 高校 or 中学校 sets both yearly amounts to 0, so every slot the
                ' Select Case fills below gets 0.
                If child_eme_typeData(0).sch_status_mno = "大学" Or child_eme_typeData(0).sch_status_mno = "高校" Or child_eme_typeData(0).sch_status_mno = "中学校" Then
                    first_val = 0
                    next_val = first_val
                Else
                    ' Any other status, including an empty one and 幼稚園, uses the same weighted
                    ' split as grade 1 of 小学校.
                    sum_year = CDbl(edu_mstData(0).first_year_money + edu_mstData(0).next_year_money * (edu_mstData(0).school_age - 1))
                    first_val = Math.Ceiling(ele_school_val * CDbl(edu_mstData(0).first_year_money) / sum_year)
                    next_val = Math.Ceiling(ele_school_val * CDbl(edu_mstData(0).next_year_money) / sum_year)
                End If
            End If
            ' The Select Case fills six base and escalated slots as consecutive years: for grade g
            ' the slots before the g-th stay 0, the g-th gets exponent 0 and each later slot one
            ' more. Example: grade 4, next_val 100000 and a rate of 2 give 100000, 102000 and
            ' 104040 in the last three escalated slots.
            sum_val_i = 0
            ' A grade outside 1 to 6 matches no case and leaves all twelve slot values at 0,
            ' unless the status block below refills them.
            Select Case child_eme_typeData(0).sch_status_grade
                Case 6
                    base_kinder = 0
                    upval_kinder = 0
                    base_elemem = 0
                    upval_elemen = 0
                    base_middle = 0
                    upval_middle = 0
                    base_high = 0
                    upval_high = 0
                    base_univ = 0
                    upval_univ = 0

                    sum_val_i = sum_val_i
                    base_area = next_val
                    upval_area = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val
                Case 5
                    base_kinder = 0
                    upval_kinder = 0
                    base_elemem = 0
                    upval_elemen = 0
                    base_middle = 0
                    upval_middle = 0
                    base_high = 0
                    upval_high = 0

                    sum_val_i = sum_val_i
                    base_univ = next_val
                    upval_univ = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_area = next_val
                    upval_area = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val
                Case 4
                    base_kinder = 0
                    upval_kinder = 0
                    base_elemem = 0
                    upval_elemen = 0
                    base_middle = 0
                    upval_middle = 0

                    sum_val_i = sum_val_i
                    base_high = next_val
                    upval_high = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_univ = next_val
                    upval_univ = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_area = next_val
                    upval_area = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val
                Case 3
                    base_kinder = 0
                    upval_kinder = 0
                    base_elemem = 0
                    upval_elemen = 0

                    sum_val_i = sum_val_i
                    base_middle = next_val
                    upval_middle = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_high = next_val
                    upval_high = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_univ = next_val
                    upval_univ = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_area = next_val
                    upval_area = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val
                Case 2
                    base_kinder = 0
                    upval_kinder = 0

                    sum_val_i = sum_val_i
                    base_elemem = next_val
                    upval_elemen = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_middle = next_val
                    upval_middle = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_high = next_val
                    upval_high = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_univ = next_val
                    upval_univ = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_area = next_val
                    upval_area = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                ' Only this case puts first_val in the first slot; every other case fills its
                ' slots with next_val alone.
                Case 1

                    sum_val_i = sum_val_i
                    base_kinder = first_val
                    upval_kinder = Math.Pow((1 + edu_upval / 100), sum_val_i) * first_val

                    sum_val_i = sum_val_i + 1
                    base_elemem = next_val
                    upval_elemen = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_middle = next_val
                    upval_middle = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_high = next_val
                    upval_high = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_univ = next_val
                    upval_univ = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                    sum_val_i = sum_val_i + 1
                    base_area = next_val
                    upval_area = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

            End Select

            ' An empty or 幼稚園 status replaces everything the Select Case set. The exponent then starts at
            ' the number of years until the first elementary year instead of 0.
            If child_eme_typeData(0).sch_status_mno = "" Or child_eme_typeData(0).sch_status_mno = "幼稚園" Then

                ' A null birthday skips the age difference, so years comes out as 7 or 8 depending
                ' only on the base date.
                If Not major_upData(0).Isfam_birthdayNull Then
                    Dim after_date() As String = Split(major_upData(0).fam_birthday, "/")


                    ' Difference of the year parts; the string pieces are converted to numbers
                    ' implicitly, and a part that is not numeric throws an InvalidCastException.
                    add_period = base_date(0) - after_date(0)

                    ' A birthday from January to March, or on April 1, adds one year. Example:
                    ' base year four after the birth year, birthday in March, base date in May: 4
                    ' + 1 = 5, so years is 2.
                    If (after_date(1) = 4 And after_date(2) = 1) Or after_date(1) < 4 Then
                        add_period = add_period + 1
                    End If

                End If

                ' And binds tighter than Or, so the test reads as April 1 or any month before
                ' April; such a base date removes one year. Example: birthday in June, base date
                ' in February four years later: 4 - 1 = 3, so years is 4.
                If base_date(1) = 4 And base_date(2) = 1 Or base_date(1) < 4 Then
                    add_period = add_period - 1
                End If
                ' years becomes the exponent of the first slot; it can be negative, and then
                ' Math.Pow gives a factor below 1 for a positive rate.
                years = 7 - add_period

                sum_val_i = years
                ' The first slot again takes first_val and the other five take next_val, with
                ' exponents running from years to years + 5.
                base_kinder = first_val
                upval_kinder = Math.Pow((1 + edu_upval / 100), sum_val_i) * first_val

                sum_val_i = sum_val_i + 1
                base_elemem = next_val
                upval_elemen = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                sum_val_i = sum_val_i + 1
                base_middle = next_val
                upval_middle = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                sum_val_i = sum_val_i + 1
                base_high = next_val
                upval_high = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                sum_val_i = sum_val_i + 1
                base_univ = next_val
                upval_univ = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

                sum_val_i = sum_val_i + 1
                base_area = next_val
                upval_area = Math.Pow((1 + edu_upval / 100), sum_val_i) * next_val

            End If

            ' Writes the six base and six escalated slot values to the row of this emergency
            ' pattern and child education number; the read just below depends on this update
            ' having run.
            Eme_chi_edu_tblTableAdapter.ele_val_up(base_kinder, base_elemem, base_middle, base_high, base_univ, base_area, upval_kinder, upval_elemen, upval_middle, _
                                           upval_high, upval_univ, upval_area, _
                                           plan_sel_family_no.Text, _
                                           sel_fami_pat_no.Text, _
                                           child_eme_typeData(0).emergency_pat_no, _
                                           child_eme_typeData(0).child_edu_no)
            ' Reads rows back with the fixed arguments 2 and 1 in addition to the family and
            ' pattern numbers.
            child_eme = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 1)
            ' With no rows, edu_val and all_upval stay at 0, and 0 is both shown and stored.
            If child_eme.Rows.Count > 0 Then
                ' Each pass overwrites edu_val and all_upval rather than adding to them, so the
                ' values used below come from the last row returned.
                For i As Integer = 0 To child_eme.Rows.Count - 1
                    ' edu_val adds the five stored stage amounts without rounding.
                    edu_val = child_eme(i).kind_school_val + child_eme(i).ele_school_val + child_eme(i).mid_school_val + _
                                child_eme(i).high_school_val + child_eme(i).univ_school_val
                    ' all_upval adds the 24 stored escalated year columns and rounds to a whole
                    ' number with halves away from zero, so 2.5 becomes 3 rather than 2.
                    all_upval = Math.Round(child_eme(i).kind1_upval + child_eme(i).kind2_upval + child_eme(i).kind3_upval + child_eme(i).kind4_upval + child_eme(i).kind5_upval + child_eme(i).kind6_upval + _
                                        child_eme(i).ele1_upval + child_eme(i).ele2_upval + child_eme(i).ele3_upval + child_eme(i).ele4_upval + child_eme(i).ele5_upval + child_eme(i).ele6_upval + _
                                        child_eme(i).mid1_upval + child_eme(i).mid2_upval + child_eme(i).mid3_upval + _
                                        child_eme(i).high1_upval + child_eme(i).high2_upval + child_eme(i).high3_upval + _
                                        child_eme(i).uni1_upval + child_eme(i).uni2_upval + child_eme(i).uni3_upval + child_eme(i).uni4_upval + child_eme(i).uni5_upval + child_eme(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double totals are converted to label text implicitly.
            Me.maineme_chi_edu_all_val_label2.Text = edu_val
            Me.maineme_chi_edu_all_upval_label2.Text = all_upval

            ' Stores both totals on the same emergency pattern and child education number that
            ' ele_val_up updated.
            Eme_chi_edu_tblTableAdapter.all_val_up(edu_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_eme_typeData(0).emergency_pat_no, child_eme_typeData(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_eme_typeData(0).emergency_pat_no, child_eme_typeData(0).child_edu_no)
            '計算ロジックを呼ぶ
            cals.plan_sel_family_no = plan_sel_family_no
            ' cals receives both selection controls before maineme_chi_edu_all_cal runs, so that
            ' call works with the current family and pattern.
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Called last, after both totals have been saved and shown.
            cals.maineme_chi_edu_all_cal(Me)
        End If

    End Sub

#End Region

End Class
