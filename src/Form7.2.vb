' Edits the per-year increase rates held in four budget tables of MoneyDataSet for one family and
' pattern. On load, the form fills each table through its own table adapter, keyed by two numbers
' read from text boxes. Each rate box runs two handlers. Its Validating handler passes the input
' to obj.NumCkTx, which gets the chance to cancel. Its Validated handler commits the edit through
' the binding source of that box's table, then writes pending changes back with
' TableAdapterManager1.UpdateAll. Because obj is created in the load handler, that handler must
' run before any box validates.
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Private Sub Form7_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Adjust(Me)
        ' obj is a form-level field shared by every Validating handler below. It is assigned here,
        ' so a validation that fired before this point would find it Nothing.
        obj = New Common
        obj.FormCk(Panel6)


        ' CInt throws an InvalidCastException on empty or non-numeric key text. It rounds
        ' fractional text with banker's rounding, so "2.5" becomes 2 and "3.5" becomes 4. The same
        ' two keys go to all four fills, so on load the tables hold rows for one family and
        ' pattern together.
        Me.Increase_budget_dep_tblTableAdapter.Fill(Me.MoneyDataSet.increase_budget_dep_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Me.Increase_budget_in_tblTableAdapter.Fill(Me.MoneyDataSet.increase_budget_in_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Me.Increase_budget_pay_tblTableAdapter.Fill(Me.MoneyDataSet.increase_budget_pay_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Me.Increase_budget_ain_tblTableAdapter.Fill(Me.MoneyDataSet.increase_budget_ain_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

    End Sub

    ''' <summary>
    ''' Disposing the form saves nothing by itself. Only edits that already went through a Validated
    ''' handler have been passed to UpdateAll.
    ''' </summary>
    Private Sub window_close_btn_Click(sender As System.Object, e As System.EventArgs) Handles window_close_btn.Click
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Every Validated handler runs the same three steps. They differ only in which binding source
    ''' they end edits on: the income table for this group, the payment table for payment_up_per
    ''' through disp_up_per, and the deposit table for the deposi groups.
    ''' </summary>
    Private Sub re_interd_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles re_interd_up_per.Validated
        ' Calling the form's Validate first makes any control still holding unvalidated input go
        ' through its Validating and Validated events before the row is committed.
        Me.Validate()
        ' EndEdit commits the pending edit on the binding source's current row into its DataTable.
        ' Without it, the row stays in edit mode and UpdateAll would not see the new value.
        Me.IncreasebudgetintblBindingSource.EndEdit()
        ' UpdateAll saves changed rows in every table the manager covers, not just the income
        ' table. A save here therefore also writes edits already committed through the other
        ' binding sources.
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub tmp_inc_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles tmp_inc_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetintblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub ano_ins_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles ano_ins_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetintblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Payment-table fields end edits on IncreasebudgetpaytblBindingSource; otherwise the steps
    ''' match the income handlers above.
    ''' </summary>
    Private Sub payment_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles payment_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub housing_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles housing_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub education_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles education_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so nothing in this file connects it to a control's
    ''' Validated event.
    ''' </summary>
    Private Sub premium_up_per_Validated(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The method name and the control differ: this handler is wired to durable_goods_up_per, and
    ''' so is its Validating partner with the same name below.
    ''' </summary>
    Private Sub atho_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles durable_goods_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This handler is wired to leisure_up_per despite its method name, and it commits through the
    ''' payment table.
    ''' </summary>
    Private Sub tmp_pay_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles leisure_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Deposit-table fields commit through IncreasebudgetdeptblBindingSource. deposi_up_per1 to 3
    ''' each have their own handler but run identical steps.
    ''' </summary>
    Private Sub deposi_up_per1_Validated(sender As System.Object, e As System.EventArgs) Handles deposi_up_per1.Validated
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub deposi_up_per2_Validated(sender As System.Object, e As System.EventArgs) Handles deposi_up_per2.Validated
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub deposi_up_per3_Validated(sender As System.Object, e As System.EventArgs) Handles deposi_up_per3.Validated
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This handler ends edits on the income binding source, but like premium_up_per_Validated it
    ''' carries no Handles clause here.
    ''' </summary>
    Private Sub pension_up_per_Validated(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.IncreasebudgetintblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' death_arrd_up_per and disp_up_per are grouped with the payment fields, so they end edits on
    ''' the payment binding source.
    ''' </summary>
    Private Sub death_arrd_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles death_arrd_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub disp_up_per_Validated(sender As System.Object, e As System.EventArgs) Handles disp_up_per.Validated
        Me.Validate()
        Me.IncreasebudgetpaytblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The three oth_inc_up_per boxes commit through the income binding source and each trigger a
    ''' full UpdateAll.
    ''' </summary>
    Private Sub oth_inc_up_per1_Validated(sender As System.Object, e As System.EventArgs) Handles oth_inc_up_per1.Validated
        Me.Validate()
        Me.IncreasebudgetintblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub oth_inc_up_per2_Validated(sender As System.Object, e As System.EventArgs) Handles oth_inc_up_per2.Validated
        Me.Validate()
        Me.IncreasebudgetintblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub oth_inc_up_per3_Validated(sender As System.Object, e As System.EventArgs) Handles oth_inc_up_per3.Validated
        Me.Validate()
        Me.IncreasebudgetintblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Only eme_deposi_up_per1 is wired here. The handlers named for 2 and 3 below carry no Handles
    ''' clause.
    ''' </summary>
    Private Sub eme_deposi_up_per1_Validated(sender As System.Object, e As System.EventArgs) Handles eme_deposi_up_per1.Validated
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub eme_deposi_up_per2_Validated(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub eme_deposi_up_per3_Validated(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' As with the eme_deposi group, only the first dis_deposi box is connected by a Handles clause
    ''' in this file.
    ''' </summary>
    Private Sub dis_deposi_up_per1_Validated(sender As System.Object, e As System.EventArgs) Handles dis_deposi_up_per1.Validated
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub dis_deposi_up_per2_Validated(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub dis_deposi_up_per3_Validated(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.IncreasebudgetdeptblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Every Validating handler hands the sender box and its CancelEventArgs to obj.NumCkTx. If
    ''' that call sets e.Cancel, focus stays in the box and its Validated handler does not run, so
    ''' the value is not saved.
    ''' </summary>
    Private Sub re_interd_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles re_interd_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub tmp_inc_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles tmp_inc_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub ano_ins_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ano_ins_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub payment_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles payment_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub housing_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles housing_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub education_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles education_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' This handler shares its name pattern with the Validated handler for durable_goods_up_per,
    ''' and is wired to the same control.
    ''' </summary>
    Private Sub atho_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles durable_goods_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' This handler is wired to leisure_up_per, matching its Validated partner above.
    ''' </summary>
    Private Sub tmp_pay_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles leisure_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub deposi_up_per1_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles deposi_up_per1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub deposi_up_per2_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles deposi_up_per2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub deposi_up_per3_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles deposi_up_per3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub death_arrd_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles death_arrd_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub disp_up_per_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles disp_up_per.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub oth_inc_up_per1_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles oth_inc_up_per1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub oth_inc_up_per2_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles oth_inc_up_per2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub oth_inc_up_per3_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles oth_inc_up_per3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub eme_deposi_up_per1_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles eme_deposi_up_per1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' dis_deposi_up_per1 is the last box checked here. As with the others, a value NumCkTx cancels
    ''' never reaches EndEdit or UpdateAll.
    ''' </summary>
    Private Sub dis_deposi_up_per1_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles dis_deposi_up_per1.Validating
        obj.NumCkTx(sender, e)
    End Sub
End Class
