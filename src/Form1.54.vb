' Keeps the child-education figures of a plan in step with the database, and rebuilds the
' elementary-school cost rows when the ele_school_val2 entry changes. Each Leave handler for an
' mno control validates the form, commits the pending edit of the binding source whose suffix
' matches the control's number, and saves the whole MoneyDataSet through TableAdapterManager. The
' elementary handler saves the same way and then reads several rows: the tbl2_2 row, the pattern's
' base date, the education increase rate, the child's birthday and the school master row. From
' these it splits the entered amount into six yearly values and six grown values and writes them
' back. It then stores two summed totals, shows them in two labels, and passes the family and
' pattern controls to cals before its final call.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Type1ボタン選択時2のスキーマ使用

    Friend WithEvents subeme_chi_edu_all_val_label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Elementary-school entry for the tbl2_2 row; its Validated handler below runs the full
    ''' recalculation.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_ele_school_val2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Committed at the start of that recalculation, so the edited tbl2_2 row is saved before it is
    ''' read back from the database.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reads the tbl2_2 rows by family and pattern number for the recalculation.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_2TableAdapter
    ''' <summary>
    ''' Committed by every mno3 Leave handler before the dataset is saved.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_3BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Committed by every mno4 Leave handler; the binding source suffix matches the control number
    ''' throughout.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_4BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Committed by every mno5 Leave handler.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_5BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Committed by every mno6 Leave handler.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_6BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Committed by every mno7 Leave handler.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_7BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Committed by every mno8 Leave handler.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_8BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Shows the rounded total of the grown yearly values, beside subeme_chi_edu_all_val_label2,
    ''' which shows the plain total.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_all_upval_label2 As System.Windows.Forms.Label

#Region "小項目イベント（2月1日・12月31日）"
#Region "2年目（2月1日）"
    ''' <summary>
    ''' Validate comes first so that the control's bound value is pushed into its row. EndEdit then
    ''' commits that row to MoneyDataSet, and UpdateAll writes the changes to the database.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno3.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        ' Without EndEdit the pending edit is not yet part of the row's committed values, and
        ' UpdateAll would not pick it up.
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        ' UpdateAll saves every changed table in the dataset, so edits made anywhere else on the
        ' form are written here as well.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same save sequence as the other mno3 handlers, all going through
    ''' Eme_chi_edu_tbl2_3BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno3.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_college_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno3.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Leaving the field is enough to save; no button press is needed.
    ''' </summary>
    Private Sub subeme_chi_edu_study_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno3.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_area_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno3.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "3年目（12月31日）"
    ''' <summary>
    ''' The mno4 handlers commit Eme_chi_edu_tbl2_4BindingSource. A new handler must keep the same
    ''' number pairing between control and binding source, or its edit may not be committed before
    ''' the save.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno4.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        ' Each Leave triggers a full dataset save, so tabbing through several fields saves once
        ' per field.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
    Private Sub subeme_chi_edu_ele_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno4.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
    Private Sub subeme_chi_edu_mid_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno4.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_high_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno4.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same three steps as the other mno4 handlers.
    ''' </summary>
    Private Sub subeme_chi_edu_college_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno4.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_study_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno4.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_area_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno4.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "4年目（12月31日）"
    ''' <summary>
    ''' The mno5 controls pair with Eme_chi_edu_tbl2_5BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno5.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_ele_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno5.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_mid_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno5.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_high_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno5.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same save order: validate, commit, then write.
    ''' </summary>
    Private Sub subeme_chi_edu_college_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno5.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_study_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno5.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_area_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno5.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "5年目（12月31日）"
    ''' <summary>
    ''' The mno6 controls pair with Eme_chi_edu_tbl2_6BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno6.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_ele_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno6.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_mid_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno6.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_high_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno6.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same save sequence as its neighbours.
    ''' </summary>
    Private Sub subeme_chi_edu_college_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno6.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_study_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno6.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_area_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno6.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
#End Region

#Region "6年目（12月31日"
    ''' <summary>
    ''' The mno7 controls pair with Eme_chi_edu_tbl2_7BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno7.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_ele_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno7.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_mid_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno7.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_high_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno7.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same save sequence as its neighbours.
    ''' </summary>
    Private Sub subeme_chi_edu_college_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno7.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_study_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno7.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_area_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno7.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "7年目（12月31日）"
    ''' <summary>
    ''' The mno8 controls pair with Eme_chi_edu_tbl2_8BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno8.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_ele_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno8.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_mid_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno8.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_high_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno8.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_college_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno8.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_study_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno8.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The last mno8 handler follows the same validate, commit and save order.
    ''' </summary>
    Private Sub subeme_chi_edu_area_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno8.Leave
        '@mno単位にデータを更新する
        Me.Validate()
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
#End Region
#End Region

#Region "小項目イベント（アップデート）"

    Private Sub subeme_chi_edu_kind_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val2.Validated

    End Sub

    Private Sub subeme_chi_edu_kind_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val3.Validated

    End Sub

    Private Sub subeme_chi_edu_kind_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val4.Validated

    End Sub

    Private Sub subeme_chi_edu_kind_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val5.Validated

    End Sub

    Private Sub subeme_chi_edu_kind_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val6.Validated

    End Sub

    Private Sub subeme_chi_edu_kind_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val7.Validated

    End Sub

    Private Sub subeme_chi_edu_kind_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val8.Validated

    End Sub

#Region "2年目（2月1日）"
    ''' <summary>
    ''' Rebuilds the elementary-school cost of the child on the tbl2_2 row after the entry is
    ''' validated. It saves pending edits, derives a first-year and a later-year amount from the
    ''' entry and the school master, and places them across six years by current grade, with growth
    ''' at the education increase rate. It stores both sets and then refreshes the grand totals.
    ''' Each lookup reads row (0) of its result, so an empty result throws an index error at that
    ''' point.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_val2.Validated
        ' Saving first means the lookups below read the stored row, including any status or mno
        ' change just made on the form.
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' TryParse leaves ele_school_val at 0 when the text is blank or not a number, so the
        ' amount to split becomes 0 instead of raising an error.
        Double.TryParse(subeme_chi_edu_ele_school_val2.Text, ele_school_val)

        Dim subeme_chi_edu_tbl2_2DataTable As moneyDataSet.eme_chi_edu_tbl2_2DataTable
        ''@ 抽出２
        subeme_chi_edu_tbl2_2DataTable = Eme_chi_edu_tbl2_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        'fam_pat_tblの取得
        Dim fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable
        ' The pattern row for the same family and pattern supplies base_date.
        fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' base_date is split on slashes into year, month and day strings. The age arithmetic below
        ' relies on that part order.
        Dim base_date() As String = Split(fam_pat_tblDataTable(0).base_date, "/")

        '@ 増額テーブルより上昇率割り出し
        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        ' The increase table row for the same family and pattern gives the education growth rate.
        increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage, so a value of 2 becomes a yearly factor of 1.02 in the
        ' growth terms below.
        Dim rev_IncreaseRate As Decimal = increase_budget_pay_tblDataTable(0).education_up_per


        '@　fam_stru_tblより誕生日取得
        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        ' The birthday row is fetched for the child named on the tbl2_2 row, but it is only read
        ' in the blank or 幼稚園 branch.
        fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, subeme_chi_edu_tbl2_2DataTable(0).child_edu_fs_no)

        Dim ele_cv1, ele_cv2, senFirst As Double
        ' The master key is the text 小学校 followed by ele_school_mno, so the mno selects which
        ' master row supplies school_age, first_year_money and next_year_money.
        Dim rank_chk_ele As String = "小学校" & subeme_chi_edu_tbl2_2DataTable(0).ele_school_mno

        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable


        ' If this lookup finds nothing, the whole calculation, the writes and the total refresh
        ' are skipped, leaving stored values and labels as they were.
        edu_mstDataTable = Edu_mstTableAdapter.GetData(rank_chk_ele)
        ' ele_val1 to ele_val6 hold the plain amounts for grades 1 to 6, and ele_val7 to ele_val12
        ' the same years grown by the rate. Any year not set below stays 0 and is written as 0.
        Dim ele_val1 As Double = 0
        Dim ele_val2 As Double = 0
        Dim ele_val3 As Double = 0
        Dim ele_val4 As Double = 0
        Dim ele_val5 As Double = 0
        Dim ele_val6 As Double = 0
        Dim ele_val7 As Double = 0
        Dim ele_val8 As Double = 0
        Dim ele_val9 As Double = 0
        Dim ele_val10 As Double = 0
        Dim ele_val11 As Double = 0
        Dim ele_val12 As Double = 0
        ' ele_val13 holds the growth exponent of the first year in the blank or 幼稚園 branch.
        Dim ele_val13 As Integer
        Dim eme_chi_edu_tblDataTable As moneyDataSet.eme_chi_edu_tblDataTable
        ' allcnt and allupcnt start at 0, which is what reaches the labels and the database when
        ' the total query returns no rows.
        Dim allcnt As Double
        Dim allupcnt As Double
        ' up_age also starts at 0, and stays there when no birthday is stored.
        Dim up_age As Double
        ''小学校処理
        If edu_mstDataTable.Rows.Count > 0 Then
            '@ 幼小中高大区分Mno=小学校(5）
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_mno = "小学校" Then
                '@ 小学校・小学校２分割でない
                If subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade <> 1 Then
                    '@ ele_cv1(仮変数）＝Int(@学校教育２．入力教育費／@年額計算月数）
                    '@ele_cv2(仮変数）
                    ele_cv1 = Math.Ceiling(ele_school_val / (edu_mstDataTable(0).school_age - subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade + 1))
                    ' The entry is spread evenly over the years left, including the current grade:
                    ' 600000 with school_age 6 at grade 3 gives 600000 / 4 = 150000 each year, and
                    ' Ceiling turns 500000 / 3 into 166667.
                    ele_cv2 = ele_cv1
                Else
                    ''@ 小学校２分割の場合
                    '@ senFirst（一年目）＝Int(@学校教育２．単年度当初＋次年度以降*(@教育マスタの在学年数-1）
                    senFirst = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)
                    '@ ele_cv1（仮変数）
                    ele_cv1 = Math.Ceiling(ele_school_val * edu_mstDataTable(0).first_year_money / senFirst)
                    ' With first_year_money 100000, next_year_money 50000 and school_age 6,
                    ' senFirst is 350000. An entry of 700000 then gives ele_cv1 200000 and ele_cv2
                    ' 100000, so one first year plus five later years add back to the entry, apart
                    ' from Ceiling rounding.
                    ele_cv2 = Math.Ceiling(ele_school_val * edu_mstDataTable(0).next_year_money / senFirst)
                End If
                ''中学校処理
            ElseIf subeme_chi_edu_tbl2_2DataTable(0).sch_status_mno = "大学" Or _
                    subeme_chi_edu_tbl2_2DataTable(0).sch_status_mno = "高校" Or subeme_chi_edu_tbl2_2DataTable(0).sch_status_mno = "中学校" Then
                '@　ele_cv1（仮変数）
                ele_cv1 = 0
                '@ ele_cv2（仮変数）
                ele_cv2 = ele_cv1
            Else
                '@ senFirst（一年目）＝Int(@学校教育２．単年度当初＋次年度以降*(@教育マスタの在学年数-1）
                senFirst = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)
                '@ ele_cv1（仮変数）開始年齢
                ele_cv1 = Math.Ceiling(ele_school_val * edu_mstDataTable(0).first_year_money / senFirst)
                '@ ele_cv2（仮変数）終了年齢
                ele_cv2 = Math.Ceiling(ele_school_val * edu_mstDataTable(0).next_year_money / senFirst)
            End If
            ' ele_mnth_age counts years from the current grade and serves as the exponent of the
            ' growth factor. It starts at 0, so the current year's grown value equals its plain
            ' value.
            Dim ele_mnth_age As Double = 0
            ' Only one grade block can match, since the grade has a single value. Years before the
            ' current grade are set to 0, and from the current grade onward each year gets ele_cv2
            ' plus a grown copy one exponent higher than the year before. A grade outside 1 to 6
            ' leaves all twelve at 0 unless the 幼稚園 branch fills them.
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade = 6 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_val3 = 0
                ele_val9 = 0
                ele_val4 = 0
                ele_val10 = 0
                ele_val5 = 0
                ele_val11 = 0
                ele_mnth_age = ele_mnth_age '0
                ele_val6 = ele_cv2
                ' In grade 6 only the last year remains, at exponent 0, so ele_val12 equals
                ' ele_cv2.
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade = 5 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_val3 = 0
                ele_val9 = 0
                ele_val4 = 0
                ele_val10 = 0
                ele_mnth_age = ele_mnth_age '0
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val6 = ele_cv2
                ' With a 2 percent rate and ele_cv2 of 100000, grade 5 gives ele_val11 100000 and
                ' ele_val12 102000.
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade = 4 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_val3 = 0
                ele_val9 = 0
                ele_mnth_age = ele_mnth_age '0
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val6 = ele_cv2
                ' Grade 4 reaches exponent 2 in the last year, so 100000 at 2 percent grows to
                ' 104040.
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' Grade 3 fills years 3 to 6 with exponents 0 to 3.
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade = 3 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_mnth_age = ele_mnth_age
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' Grade 2 fills years 2 to 6 with exponents 0 to 4.
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade = 2 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_mnth_age = ele_mnth_age
                ele_val2 = ele_cv2
                ele_val8 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '4
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' Grade 1 is the only grade block that uses ele_cv1, placing it in the first year
            ' ahead of five later-year amounts. For 中学校, 高校 or 大学 both amounts are 0, so every
            ' year stays 0.
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_grade = 1 Then
                ele_mnth_age = ele_mnth_age '0
                ele_val1 = ele_cv1
                ele_val7 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv1
                ele_mnth_age += 1 '1
                ele_val2 = ele_cv2
                ele_val8 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '4
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '5
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' A blank or 幼稚園 school status is checked after the grade checks and overwrites all twelve
            ' values they set, filling all six years from the first-year and later-year shares.
            If subeme_chi_edu_tbl2_2DataTable(0).sch_status_mno = "" Or subeme_chi_edu_tbl2_2DataTable(0).sch_status_mno = "幼稚園" Then
                ' With no birthday, up_age keeps its starting 0 and only the base-date adjustment
                ' below applies.
                If Not fam_stru_tblDataTable(0).Isfam_birthdayNull Then
                    ' The birthday is split on slashes like base_date. Its parts are subtracted
                    ' and compared as numbers through implicit conversion, so a non-numeric part
                    ' raises a conversion error.
                    Dim fam_brthDay() As String = Split(fam_stru_tblDataTable(0).fam_birthday, "/")
                    up_age = base_date(0) - fam_brthDay(0)
                    ' And binds tighter than Or, so the test reads as April 1 itself, or any month
                    ' before April. Such a birthday adds 1 to the year difference.
                    If fam_brthDay(1) = 4 And fam_brthDay(2) = 1 Or fam_brthDay(1) < 4 Then
                        up_age = up_age + 1
                    End If
                Else
                End If
                ' A base date on or before April 1 takes 1 back off, so both dates are counted
                ' against the same April 1 boundary.
                If base_date(1) = 4 And base_date(2) = 1 Or base_date(1) < 4 Then
                    up_age = up_age - 1
                End If
                ' The first year's exponent is 7 minus up_age. A base year four years after the
                ' birth year, with both dates after April 1, gives up_age 4 and an exponent of 3.
                ' Without a birthday, up_age is 0, or -1 after the base-date step, giving 7 or 8.
                ele_val13 = 7 - up_age
                ele_mnth_age = ele_val13
                ' From here the exponent rises by 1 per year, as in the grade-1 block but offset
                ' by ele_val13.
                ele_val1 = ele_cv1
                ele_val7 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv1
                ele_mnth_age += 1 '1
                ele_val2 = ele_cv2
                ele_val8 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '4
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '5
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If

            ''@ 更新処理
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele_val1, ele_val2, ele_val3, ele_val4, ele_val5, ele_val6, _
                          ele_val7, ele_val8, ele_val9, ele_val10, ele_val11, ele_val12, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                          subeme_chi_edu_tbl2_2DataTable(0).emergency_pat_no, subeme_chi_edu_tbl2_2DataTable(0).child_edu_no)

            ' Totals are read back after the write, so they include the values just stored.
            eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 2)
            If eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                ' Each pass replaces allcnt and allupcnt instead of adding to them, so with
                ' several rows the values kept are those of the last row.
                For i As Integer = 0 To eme_chi_edu_tblDataTable.Rows.Count - 1
                    ' allcnt sums the row's five stored school-stage values without rounding.
                    allcnt = eme_chi_edu_tblDataTable(i).kind_school_val + _
               eme_chi_edu_tblDataTable(i).ele_school_val + eme_chi_edu_tblDataTable(i).mid_school_val + _
               eme_chi_edu_tblDataTable(i).high_school_val + eme_chi_edu_tblDataTable(i).univ_school_val
                    ' The 24 grown yearly values are added and rounded to a whole number with
                    ' midpoints away from zero. So 1234.5 becomes 1235, where banker's rounding
                    ' would give 1234.
                    allupcnt = Math.Round((eme_chi_edu_tblDataTable(i).kind1_upval + eme_chi_edu_tblDataTable(i).kind2_upval + eme_chi_edu_tblDataTable(i).kind3_upval + eme_chi_edu_tblDataTable(i).kind4_upval + _
                eme_chi_edu_tblDataTable(i).kind5_upval + eme_chi_edu_tblDataTable(i).kind6_upval + _
                eme_chi_edu_tblDataTable(i).ele1_upval + eme_chi_edu_tblDataTable(i).ele2_upval + _
                eme_chi_edu_tblDataTable(i).ele3_upval + eme_chi_edu_tblDataTable(i).ele4_upval + _
                eme_chi_edu_tblDataTable(i).ele5_upval + eme_chi_edu_tblDataTable(i).ele6_upval + _
                eme_chi_edu_tblDataTable(i).mid1_upval + eme_chi_edu_tblDataTable(i).mid2_upval + _
                eme_chi_edu_tblDataTable(i).mid3_upval + eme_chi_edu_tblDataTable(i).high1_upval + _
                eme_chi_edu_tblDataTable(i).high2_upval + eme_chi_edu_tblDataTable(i).high3_upval + _
                eme_chi_edu_tblDataTable(i).uni1_upval + eme_chi_edu_tblDataTable(i).uni2_upval + _
                eme_chi_edu_tblDataTable(i).uni3_upval + eme_chi_edu_tblDataTable(i).uni4_upval + _
                eme_chi_edu_tblDataTable(i).uni5_upval + eme_chi_edu_tblDataTable(i).uni6_upval), 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Doubles are shown through implicit string conversion, so allcnt may show
            ' decimals while allupcnt is already whole.
            subeme_chi_edu_all_val_label2.Text = allcnt
            subeme_chi_edu_all_upval_label2.Text = allupcnt

            ' Both totals are written to the row keyed by emergency_pat_no and child_edu_no of the
            ' tbl2_2 row.
            Eme_chi_edu_tblTableAdapter.all_val_up(allcnt, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                                                    subeme_chi_edu_tbl2_2DataTable(0).emergency_pat_no, subeme_chi_edu_tbl2_2DataTable(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(allupcnt, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                         subeme_chi_edu_tbl2_2DataTable(0).emergency_pat_no, subeme_chi_edu_tbl2_2DataTable(0).child_edu_no)
            ' cals receives this form's family and pattern controls before subeme_chi_edu_all_cal
            ' runs with the form itself, so these two assignments must stay ahead of the call.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub
#End Region
#End Region
End Class
