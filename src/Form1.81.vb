' Saves the child-education inputs as the user moves between fields, and rebuilds one child's
' elementary-school cost schedule from an entered total. Each Leave handler commits the pending
' edit of one of the tbl3_3 to tbl3_8 binding sources, then writes every changed table of
' MoneyDataSet through TableAdapterManager. The elementary Validated handler does the same for
' tbl3_2 and reads the saved row back. It splits the entered amount over six yearly slots, raises
' each slot by the education increase rate for the years until it is due, stores both sets, totals
' the rows, shows and stores the totals, and hands the form to cals. Every read is keyed by the
' integers in the plan_sel_family_no and sel_fami_pat_no text boxes, so those must hold whole
' numbers first.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain education total computed at the end of the elementary Validated handler.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The elementary-school total for the tbl3_2 child; validating it starts the recalculation
    ''' below.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_ele_school_val2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its pending edit is committed before the tbl3_2 row is read back, so the read sees what was
    ''' just typed.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Rereads the tbl3_2 row by family and pattern number after it is saved.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_2TableAdapter
    Friend WithEvents Eme_chi_edu_tbl3_3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl3_4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl3_5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl3_6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl3_7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl3_8BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Shows the rounded total of the increased yearly amounts, beside the plain total label.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_upval_label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Validate pushes the leaving control's text into its bound column. EndEdit commits the
    ''' current row of the tbl3_3 source into MoneyDataSet. UpdateAll then sends every pending
    ''' change in the dataset to the database. Without EndEdit, the edit would stay proposed and
    ''' would not be written.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' Same three steps as above. UpdateAll covers the whole dataset, so changes already committed
    ''' from other tables are written here too.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_college_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_study_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_study_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_area_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_area_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' From here the handlers commit through the tbl3_4 source. The order stays Validate, EndEdit,
    ''' UpdateAll, because reversing the last two would save before the edit reaches the table.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_ele_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_mid_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_high_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_college_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_study_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_study_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_area_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_area_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' These seven handlers commit the tbl3_5 source before saving the dataset.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_ele_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_mid_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_high_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_college_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_study_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_study_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_area_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_area_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' These handlers commit the tbl3_6 source. A failing UpdateAll raises out of the Leave event,
    ''' since nothing here catches it.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_ele_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_mid_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_high_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_college_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_study_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_study_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_area_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_area_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' These handlers commit the tbl3_7 source, one per school field, each saving the whole
    ''' dataset.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_ele_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_mid_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_high_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_college_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_study_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_study_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_area_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_area_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' These handlers commit the tbl3_8 source, following the same save order as the groups above.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_ele_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_mid_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_high_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_college_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_study_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_study_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_area_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_area_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_chi_edu_kind_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_val2.Validated

    End Sub

    Private Sub maininc_chi_edu_kind_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_val3.Validated

    End Sub

    Private Sub maininc_chi_edu_kind_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_val4.Validated

    End Sub

    Private Sub maininc_chi_edu_kind_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_val5.Validated

    End Sub

    Private Sub maininc_chi_edu_kind_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_val6.Validated

    End Sub

    Private Sub maininc_chi_edu_kind_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_val7.Validated

    End Sub

    Private Sub maininc_chi_edu_kind_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_val8.Validated

    End Sub

    ''' <summary>
    ''' Recomputes the elementary cost schedule for the tbl3_2 child whenever its elementary total
    ''' is validated. If the education master has no row for the school key, only the initial save
    ''' happens: the yearly columns, totals and labels keep their earlier values.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_val2.Validated


        ' The edit is committed and saved first, so the GetData call below reads the newly entered
        ' value with the stored school status and grade.
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Only row 0 is used, so the family and pattern numbers must match at least one row. CInt
        ' throws if either text box is not numeric.
        Dim eme_chi_edu_tbl3_2_data = Eme_chi_edu_tbl3_2TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim fam_pat_data = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' base_date is split on slashes. Part 0 is the year; parts 1 and 2 are the month and day
        ' used later for the April 1 cut-off.
        Dim base_date As String = fam_pat_data(0).base_date
        Dim base_ymd = Split(base_date, "/")

        Dim inc_chi_edu_up_data = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' education_up_per is a percentage. Each increased slot below multiplies by 1 +
        ' education_up_per / 100 once per year of delay.
        Dim edu_value_up_per As Decimal = inc_chi_edu_up_data(0).education_up_per

        '家族年齢
        Dim fam_stru_tbl1_data = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_2_data(0).child_edu_fs_no)
        Dim fam_stru_tbl1_birth_ymd As String
        Dim fam_stru_tbl1_age As Double
        Dim input_val As Double
        ' TryParse leaves input_val at 0 for empty or non-numeric text, so every slot then comes
        ' out 0.
        Double.TryParse(maininc_chi_edu_ele_school_val2.Text, input_val)

        '学校年数掛ける教育費の額
        Dim school_age_val As String = "小学校" & eme_chi_edu_tbl3_2_data(0).ele_school_mno

        ' The key is the elementary prefix joined with ele_school_mno. The matched row supplies
        ' school_age (the years in the school), first_year_money and next_year_money.
        Dim edu_snb_data = Edu_mstTableAdapter.GetData(school_age_val)
        If edu_snb_data.Rows.Count > 0 Then
            Dim value_val As Double
            Dim next_val As Double
            Dim all_val As Double
            ' value_val is the first school year's amount and next_val the amount for each later
            ' year. Which split applies depends on the child's current status and grade.
            If eme_chi_edu_tbl3_2_data(0).sch_status_mno = "小学校" Then
                If Not eme_chi_edu_tbl3_2_data(0).sch_status_grade = 1 Then
                    ' The remaining years include the current one, and the entry is split evenly
                    ' over them. It is rounded up so the shares never fall short of the entry.
                    ' Example: 500000 entered, school_age 6, grade 4: 3 years at 166667 each.
                    value_val = Math.Ceiling(input_val / Convert.ToDouble(edu_snb_data(0).school_age - eme_chi_edu_tbl3_2_data(0).sch_status_grade + 1))
                    next_val = value_val
                Else
                    ' Grade 1 splits the entry in the ratio of first-year to later-year cost, each
                    ' share rounded up. Example: first 120000, next 100000 and school_age 6 give
                    ' all_val 620000; an entry of 310000 gives value_val 60000 and next_val 50000.
                    all_val = Convert.ToDouble(edu_snb_data(0).first_year_money + (edu_snb_data(0).next_year_money * (edu_snb_data(0).school_age - 1)))
                    value_val = Math.Ceiling(input_val * Convert.ToDouble(edu_snb_data(0).first_year_money) / all_val)
                    next_val = Math.Ceiling(input_val * Convert.ToDouble(edu_snb_data(0).next_year_money) / all_val)
                End If
            ElseIf eme_chi_edu_tbl3_2_data(0).sch_status_mno = "大学" Or eme_chi_edu_tbl3_2_data(0).sch_status_mno = "高校" Or eme_chi_edu_tbl3_2_data(0).sch_status_mno = "中学校" Then
                ' A child whose status is a later school gets 0 for both amounts, so every slot
                ' written below is 0.
                value_val = 0
                next_val = value_val
            Else
                ' Any other status, including empty and kindergarten, uses the same ratio split as
                ' grade 1.
                all_val = Convert.ToDouble(edu_snb_data(0).first_year_money + (edu_snb_data(0).next_year_money * (edu_snb_data(0).school_age - 1)))
                value_val = Math.Ceiling(input_val * Convert.ToDouble(edu_snb_data(0).first_year_money) / all_val)
                next_val = Math.Ceiling(input_val * Convert.ToDouble(edu_snb_data(0).next_year_money) / all_val)

            End If

            ' The slots run backwards: up12 holds grade 1 and up7 grade 6. Each _up_val holds the
            ' same amount raised by the increase rate for nyr years.
            Dim education_val_2_up7_val As Double = 0
            Dim education_val_2_up8_val As Double = 0
            Dim education_val_2_up9_val As Double = 0
            Dim education_val_2_up10_val As Double = 0
            Dim education_val_2_up11_val As Double = 0
            Dim education_val_2_up12_val As Double = 0
            Dim education_val_2_up7_up_val As Double = 0
            Dim education_val_2_up8_up_val As Double = 0
            Dim education_val_2_up9_up_val As Double = 0
            Dim education_val_2_up10_up_val As Double = 0
            Dim education_val_2_up11_up_val As Double = 0
            Dim education_val_2_up12_up_val As Double = 0

            ' nyr counts years from the current one. The first slot still ahead gets exponent 0.
            Dim nyr As Double = 0

            ' For grades above 1, slots for grades already passed are 0. The current grade gets
            ' next_val unraised, and each later grade gets one more year of increase. These blocks
            ' test only the grade, so with a later-school status they simply copy zeros.
            If eme_chi_edu_tbl3_2_data(0).sch_status_grade = 6 Then
                education_val_2_up12_val = 0
                education_val_2_up12_up_val = 0
                education_val_2_up11_val = 0
                education_val_2_up11_up_val = 0
                education_val_2_up10_val = 0
                education_val_2_up10_up_val = 0
                education_val_2_up9_val = 0
                education_val_2_up9_up_val = 0
                education_val_2_up8_val = 0
                education_val_2_up8_up_val = 0

                nyr = nyr + 0
                education_val_2_up7_val = next_val
                education_val_2_up7_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val

            End If
            If eme_chi_edu_tbl3_2_data(0).sch_status_grade = 5 Then
                education_val_2_up12_val = 0
                education_val_2_up12_up_val = 0
                education_val_2_up11_val = 0
                education_val_2_up11_up_val = 0
                education_val_2_up10_val = 0
                education_val_2_up10_up_val = 0
                education_val_2_up9_val = 0
                education_val_2_up9_up_val = 0

                'up
                nyr = nyr + 0
                education_val_2_up8_val = next_val
                education_val_2_up8_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up7_val = next_val
                education_val_2_up7_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val


            End If
            ' Example for grade 4 with next_val 166667 and a 2 percent rate: up9 gets 166667, up8
            ' about 170000.34, and up7 about 173400.35.
            If eme_chi_edu_tbl3_2_data(0).sch_status_grade = 4 Then
                education_val_2_up12_val = 0
                education_val_2_up12_up_val = 0
                education_val_2_up11_val = 0
                education_val_2_up11_up_val = 0
                education_val_2_up10_val = 0
                education_val_2_up10_up_val = 0

                'up
                nyr = nyr + 0
                education_val_2_up9_val = next_val
                education_val_2_up9_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up8_val = next_val
                education_val_2_up8_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up7_val = next_val
                education_val_2_up7_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val


            End If
            If eme_chi_edu_tbl3_2_data(0).sch_status_grade = 3 Then
                education_val_2_up12_val = 0
                education_val_2_up12_up_val = 0
                education_val_2_up11_val = 0
                education_val_2_up11_up_val = 0

                'up
                nyr = nyr + 0
                education_val_2_up10_val = next_val
                education_val_2_up10_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up9_val = next_val
                education_val_2_up9_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up8_val = next_val
                education_val_2_up8_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up7_val = next_val
                education_val_2_up7_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val


            End If
            If eme_chi_edu_tbl3_2_data(0).sch_status_grade = 2 Then
                education_val_2_up12_val = 0
                education_val_2_up12_up_val = 0

                nyr = nyr + 0
                education_val_2_up11_val = next_val
                education_val_2_up11_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up10_val = next_val
                education_val_2_up10_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up9_val = next_val
                education_val_2_up9_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up8_val = next_val
                education_val_2_up8_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up7_val = next_val
                education_val_2_up7_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val

            End If
            ' Grade 1 is the only grade case that uses value_val, placed in the current year's
            ' slot, and it fills all six slots.
            If eme_chi_edu_tbl3_2_data(0).sch_status_grade = 1 Then

                nyr = nyr + 0
                education_val_2_up12_val = value_val
                education_val_2_up12_up_val = (1 + edu_value_up_per / 100) ^ nyr * value_val
                nyr = nyr + 1
                education_val_2_up11_val = next_val
                education_val_2_up11_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up10_val = next_val
                education_val_2_up10_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up9_val = next_val
                education_val_2_up9_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up8_val = next_val
                education_val_2_up8_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up7_val = next_val
                education_val_2_up7_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val

            End If

            ' For a child not yet in elementary school, this block overwrites all six slots,
            ' starting the exponent at the years left until grade 1. Because it runs after the
            ' grade blocks, its values replace theirs whatever grade the row carries.
            If eme_chi_edu_tbl3_2_data(0).sch_status_mno = "" Or eme_chi_edu_tbl3_2_data(0).sch_status_mno = "幼稚園" Then
                ' Without a birthday, fam_stru_tbl1_age stays 0 until the base-date adjustment
                ' below.
                If Not fam_stru_tbl1_data(0).Isfam_birthdayNull Then
                    Dim fam_stru_tbl1_birth_data = fam_stru_tbl1_data(0).fam_birthday
                    Dim fam_stru_tbl1_ymd = Split(fam_stru_tbl1_birth_data, "/")
                    Dim base_year = CDbl(base_ymd(0))
                    Dim birth_year = CDbl(fam_stru_tbl1_ymd(0))

                    ' Age is the base year minus the birth year, plus one when the birthday falls
                    ' on or before April 1. The month and day are strings compared with numbers,
                    ' which VB converts, so "04" counts as 4.
                    fam_stru_tbl1_age = base_year - birth_year

                    If (fam_stru_tbl1_ymd(1) = 4 And fam_stru_tbl1_ymd(2) = 1) Or fam_stru_tbl1_ymd(1) < 4 Then
                        fam_stru_tbl1_age = fam_stru_tbl1_age + 1
                    End If

                End If
                ' One is taken off when the base date falls on or before April 1. Example: birth
                ' month 6, base month 5, base year five after birth year gives age 5, no change,
                ' and diff_val 2. Birth month 3 instead gives age 6 and diff_val 1.
                If (base_ymd(1) = 4 And base_ymd(2) = 1) Or base_ymd(1) < 4 Then
                    fam_stru_tbl1_age = fam_stru_tbl1_age - 1
                End If

                ' 7 minus the adjusted age is the exponent for the grade 1 slot. With no birthday
                ' and a base date on or before April 1, the age is -1 and the exponent is 8.
                Dim diff_val = 7 - fam_stru_tbl1_age
                ' Assigning to Integer converts the Double. The age is whole here, so no fraction
                ' is lost.
                Dim no_val As Integer = diff_val

                nyr = no_val

                education_val_2_up12_val = value_val
                education_val_2_up12_up_val = (1 + edu_value_up_per / 100) ^ nyr * value_val
                nyr = nyr + 1
                education_val_2_up11_val = next_val
                education_val_2_up11_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up10_val = next_val
                education_val_2_up10_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up9_val = next_val
                education_val_2_up9_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up8_val = next_val
                education_val_2_up8_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val
                nyr = nyr + 1
                education_val_2_up7_val = next_val
                education_val_2_up7_up_val = (1 + edu_value_up_per / 100) ^ nyr * next_val

            End If



            ' Writes the six plain and six increased amounts to the child's education row. The row
            ' is identified by family, pattern, emergency_pat_no and child_edu_no from the tbl3_2
            ' row.
            Eme_chi_edu_tblTableAdapter.ele_val_up(education_val_2_up12_val, education_val_2_up11_val, education_val_2_up10_val, education_val_2_up9_val, education_val_2_up8_val, education_val_2_up7_val, education_val_2_up12_up_val, education_val_2_up11_up_val, education_val_2_up10_up_val, education_val_2_up9_up_val, education_val_2_up8_up_val, education_val_2_up7_up_val, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_2_data(0).emergency_pat_no, eme_chi_edu_tbl3_2_data(0).child_edu_no)


            Dim eme_chi_edu_data = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 2, 3)
            Dim sum_val As Double
            Dim sum_up_val As Double

            ' If no rows come back, both totals stay at their default 0, and 0 is shown and
            ' stored.
            If eme_chi_edu_data.Rows.Count > 0 Then

                For i As Integer = 0 To eme_chi_edu_data.Rows.Count - 1

                    ' The plain total adds the five school-level amounts of a row.
                    sum_val = eme_chi_edu_data(i).kind_school_val + eme_chi_edu_data(i).ele_school_val + eme_chi_edu_data(i).mid_school_val + eme_chi_edu_data(i).high_school_val + eme_chi_edu_data(i).univ_school_val

                    ' The increased total adds all 24 yearly upval columns, from kindergarten
                    ' through university, and rounds halves away from zero. So 1234.5 becomes
                    ' 1235, not the banker's 1234.
                    sum_up_val = Math.Round(eme_chi_edu_data(i).kind1_upval + eme_chi_edu_data(i).kind2_upval + eme_chi_edu_data(i).kind3_upval + eme_chi_edu_data(i).kind4_upval + eme_chi_edu_data(i).kind5_upval + eme_chi_edu_data(i).kind6_upval + eme_chi_edu_data(i).ele1_upval + eme_chi_edu_data(i).ele2_upval + eme_chi_edu_data(i).ele3_upval + eme_chi_edu_data(i).ele4_upval + eme_chi_edu_data(i).ele5_upval + eme_chi_edu_data(i).ele6_upval + eme_chi_edu_data(i).mid1_upval + eme_chi_edu_data(i).mid2_upval + eme_chi_edu_data(i).mid3_upval + eme_chi_edu_data(i).high1_upval + eme_chi_edu_data(i).high2_upval + eme_chi_edu_data(i).high3_upval + eme_chi_edu_data(i).uni1_upval + eme_chi_edu_data(i).uni2_upval + eme_chi_edu_data(i).uni3_upval + eme_chi_edu_data(i).uni4_upval + eme_chi_edu_data(i).uni5_upval + eme_chi_edu_data(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Assigning the Double totals to Text relies on VB's implicit conversion to string.
            maininc_chi_edu_all_val_label2.Text = sum_val
            maininc_chi_edu_all_upval_label2.Text = sum_up_val

            ' Both totals are written back to the same child's education row, plain first and then
            ' increased.
            Eme_chi_edu_tblTableAdapter.all_val_up(sum_val, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_2_data(0).emergency_pat_no, eme_chi_edu_tbl3_2_data(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(sum_up_val, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_2_data(0).emergency_pat_no, eme_chi_edu_tbl3_2_data(0).child_edu_no)

            ' cals receives the two text box controls themselves, not their text, before
            ' maininc_chi_edu_all_cal is handed the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
