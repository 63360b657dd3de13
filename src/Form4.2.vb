' Keeps a pension calculation form's input boxes, computed results and bound database in step.
' When one of the four main earnings boxes passes validation, its text is copied into the matching
' slide box. Both sets of values are then recomputed into two amounts, the larger is shown as the
' pension, and MoneyDataSet is saved. Two separate routines compute a basic pension from
' premium-month counts, and both write base_pension_text, so the one run last decides what it
' shows. Every numeric box sends its Validating event to obj.NumCkTxn first; if validation is
' cancelled there, WinForms skips Validated, so nothing is copied, recomputed or saved.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub mon_ave_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles mon_ave_text.Validated

            ' Copying before the calculation makes the slide figure use the same average as the
            ' main one. Setting Text in code does not raise the slide box's own Validated event,
            ' so the save is done here as well.
            slide_mon_ave_text.Text = mon_ave_text.Text
        Call calcRetirememtPublicPension()

            Me.Validate()
            ' EndEdit must come before UpdateAll so the pending edit on the current row is in
            ' MoneyDataSet when TableAdapterManager sends changes; without it the value just typed
            ' would not reach the database.
            Me.Pension_cal_tblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        End Sub
    ''' <summary>
    ''' Same copy, recalculate and save sequence as mon_ave_text_Validated, for the 153mon pair of
    ''' boxes.
    ''' </summary>
    Private Sub earning_153mon_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles earning_153mon_text.Validated

            slide_153mon_text.Text = earning_153mon_text.Text
        Call calcRetirememtPublicPension()

        Me.Validate()
            Me.Pension_cal_tblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub
    ''' <summary>
    ''' Same sequence for the ave_stand_rem pair.
    ''' </summary>
    Private Sub ave_stand_rem_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ave_stand_rem_text.Validated

            slide_ave_stand_rem_text.Text = ave_stand_rem_text.Text
        Call calcRetirememtPublicPension()

        Me.Validate()
            Me.Pension_cal_tblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub
    ''' <summary>
    ''' Same sequence for the 154mon pair.
    ''' </summary>
    Private Sub earning_154mon_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles earning_154mon_text.Validated

            slide_154mon_text.Text = earning_154mon_text.Text
        Call calcRetirememtPublicPension()

        Me.Validate()
            Me.Pension_cal_tblBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub
    ''' <summary>
    ''' Saves without recalculating, so after a direct edit here slide_val_text and
    ''' employ_pension_text keep their previous values until a main box is validated.
    ''' </summary>
    Private Sub slide_mon_ave_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_mon_ave_text.Validated

        Me.Validate()
        Me.Pension_cal_tblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub
    Private Sub slide_153mon_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_153mon_text.Validated

        Me.Validate()
        Me.Pension_cal_tblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub
    Private Sub slide_ave_stand_rem_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_ave_stand_rem_text.Validated

        Me.Validate()
        Me.Pension_cal_tblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub
    Private Sub slide_154mon_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_154mon_text.Validated

        Me.Validate()
        Me.Pension_cal_tblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub
    ''' <summary>
    ''' This computes the second basic pension from fully paid, half and zero premium months,
    ''' averaged over the joinable years in months. Empty month boxes and an empty pre_mon_base2
    ''' count as 0, but join_able_year2 has no fallback and throws FormatException if blank.
    ''' </summary>
    Private Sub calcRetirememtBasicPension2()

        Dim r_pre_premium_mon2 As Double
        Dim r_all_premium_mon2, r_half_premium_mon2, r_zero_premium_mon2, r_join_able_year2, r_basic_pension2 As Integer

        ' TryParse leaves the value at 0 when the box is empty or not numeric, so the pension
        ' becomes 0 instead of an exception being raised.
        Double.TryParse(pre_mon_base2_text.Text, r_pre_premium_mon2)
        If all_premium_mon2_text.Text <> ("") Then
            ' CInt rounds a fractional entry to a whole month, with halves going to the even
            ' number (2.5 becomes 2); non-numeric text throws FormatException.
            r_all_premium_mon2 = CInt(Double.Parse(all_premium_mon2_text.Text))
        Else
            r_all_premium_mon2 = 0
        End If
        If half_premium_mon2_text.Text <> ("") Then
            r_half_premium_mon2 = CInt(Double.Parse(half_premium_mon2_text.Text))
        Else
            r_half_premium_mon2 = 0
        End If
        If zero_premium_mon2_text.Text <> ("") Then
            r_zero_premium_mon2 = CInt(Double.Parse(zero_premium_mon2_text.Text))
        Else
            r_zero_premium_mon2 = 0
        End If
        ' Zero years makes the divisor 0. The Double division then yields infinity or NaN, and
        ' storing that in the Integer result throws OverflowException.
        r_join_able_year2 = CInt(Double.Parse(join_able_year2_text.Text))
        ' VB's / always divides as Double, so the 4/6 and 2/6 weights stay fractional. The result
        ' is rounded when stored. Example: base 1000, 100 full, 30 half, 60 zero and 10 years
        ' gives 1000 × (100 + 20 + 20) / 120 = 1166.67, stored as 1167.
        r_basic_pension2 = r_pre_premium_mon2 _
                            * (r_all_premium_mon2 _
                            + r_half_premium_mon2 * 4 / 6 _
                            + r_zero_premium_mon2 * 2 / 6) _
                            / (r_join_able_year2 * 12)

        ' base_pension_text is also written by calcRetirememtBasicPension1.
        preminum_pen2_text.Text = r_basic_pension2
        base_pension_text.Text = r_basic_pension2

    End Sub
    ''' <summary>
    ''' This is the five-band version of the basic pension. Empty month boxes and an empty
    ''' pre_mon_base count as 0, but join_able_year must be filled.
    ''' </summary>
    Private Sub calcRetirememtBasicPension1()

        Dim r_pre_premium_mon As Double
        Dim r_all_premium_mon, r_half_premium_mon, r_zero_premium_mon, _
            r_qua_premium_mon, r_thqua_preminum_mon, r_join_able_year, r_basic_pension As Integer

        ' As in the second routine, unparseable text here silently yields 0.
        Double.TryParse(pre_mon_base_text.Text, r_pre_premium_mon)
        If all_premium_mon_text.Text <> ("") Then
            r_all_premium_mon = CInt(Double.Parse(all_premium_mon_text.Text))
        Else
            r_all_premium_mon = 0
        End If
        If half_premium_mon_text.Text <> ("") Then
            r_half_premium_mon = CInt(Double.Parse(half_premium_mon_text.Text))
        Else
            r_half_premium_mon = 0
        End If
        If zero_premium_mon_text.Text <> ("") Then
            r_zero_premium_mon = CInt(Double.Parse(zero_premium_mon_text.Text))
        Else
            r_zero_premium_mon = 0
        End If
        If qua_premium_mon_text.Text <> ("") Then
            r_qua_premium_mon = CInt(Double.Parse(qua_premium_mon_text.Text))
        Else
            r_qua_premium_mon = 0
        End If
        If thqua_premium_mon_text.Text <> ("") Then
            r_thqua_preminum_mon = CInt(Double.Parse(thqua_premium_mon_text.Text))
        Else
            r_thqua_preminum_mon = 0
        End If
        r_join_able_year = CInt(Double.Parse(join_able_year_text.Text))
        ' Zero months weigh 4/8, qua 5/8, half 6/8 and thqua 7/8. Example: base 1000, 100 full
        ' months, 8 months in each other band and 10 years gives 1000 × (100 + 4 + 5 + 6 + 7) /
        ' 120 = 1016.67, stored as 1017.
        r_basic_pension = r_pre_premium_mon _
            * (r_all_premium_mon _
            + r_zero_premium_mon * 4 / 8 _
            + r_qua_premium_mon * 5 / 8 _
            + r_half_premium_mon * 6 / 8 _
            + r_thqua_preminum_mon * 7 / 8) _
            / (r_join_able_year * 12)


        preminum_pen_text.Text = r_basic_pension
        ' Overwrites whatever calcRetirememtBasicPension2 last left in this box.
        base_pension_text.Text = r_basic_pension


    End Sub
    ''' <summary>
    ''' Builds a main amount from two terms, each an average times a label factor times months per
    ''' thousand. It builds a slide amount from the same kind of terms times two rates, shows both,
    ''' and puts the larger in employ_pension_text. Empty text boxes count as 0, but the four factor
    ''' labels and slide_rate1_label must hold numbers.
    ''' </summary>
    Private Sub calcRetirememtPublicPension()

        Dim r_mon_ave As Double

        Dim r_slide_mon_ave As Double
        Dim r_multi_fact_1 As Double
        Dim r_slide_multi_fact_1 As Double

        Dim r_earning_153mon As Integer
        Dim r_ave_stand_rem As Double

        Dim r_multi_fact_2 As Double

        Dim r_earning_154mon As Integer

        Dim r_val, r_slide_val As Double
        Dim r_slide_earning_153mon As Integer
        Dim r_slide_ave_stand_rem As Double
        Dim r_slide_multi_fact_2 As Double
        Dim r_slide_earning_154mon As Integer
        Dim r_slide_rate_1, r_slide_rate_2 As Double


        If mon_ave_text.Text <> ("") Then
            r_mon_ave = Double.Parse(mon_ave_text.Text)
        Else
            r_mon_ave = 0
        End If
        ' No empty check here. A blank or non-numeric label throws FormatException and stops the
        ' calculation before any result box is written.
        r_multi_fact_1 = Double.Parse(multi_fact1_label.Text)
        If earning_153mon_text.Text <> ("") Then
            ' r_earning_153mon is Integer, so the parsed Double is rounded to a whole month count
            ' on assignment.
            r_earning_153mon = Double.Parse(earning_153mon_text.Text)
        Else
            r_earning_153mon = 0
        End If
        If ave_stand_rem_text.Text <> ("") Then
            r_ave_stand_rem = Double.Parse(ave_stand_rem_text.Text)
        Else
            r_ave_stand_rem = 0
        End If
        r_multi_fact_2 = Double.Parse(multi_fact2_label.Text)
        If earning_154mon_text.Text <> ("") Then
            r_earning_154mon = Double.Parse(earning_154mon_text.Text)
        Else
            r_earning_154mon = 0
        End If

        If slide_mon_ave_text.Text <> ("") Then
            r_slide_mon_ave = Double.Parse(slide_mon_ave_text.Text)
        Else
            r_slide_mon_ave = 0
        End If
        r_slide_multi_fact_1 = Double.Parse(slide_multi_fact1_label.Text)
        If slide_153mon_text.Text <> ("") Then
            r_slide_earning_153mon = Double.Parse(slide_153mon_text.Text)
        Else
            r_slide_earning_153mon = 0
        End If
        If slide_ave_stand_rem_text.Text <> ("") Then
            r_slide_ave_stand_rem = Double.Parse(slide_ave_stand_rem_text.Text)
        Else
            r_slide_ave_stand_rem = 0
        End If
        r_slide_multi_fact_2 = Double.Parse(slide_multi_fact2_label.Text)
        If slide_154mon_text.Text <> ("") Then
            r_slide_earning_154mon = Double.Parse(slide_154mon_text.Text)
        Else
            r_slide_earning_154mon = 0
        End If
        r_slide_rate_1 = Double.Parse(slide_rate1_label.Text)
        ' An empty slide_rate2_label defaults to 1, a neutral multiplier, so the slide value then
        ' depends on slide_rate1 alone.
        If slide_rate2_label.Text <> ("") Then
            r_slide_rate_2 = Double.Parse(slide_rate2_label.Text)
        Else
            r_slide_rate_2 = 1
        End If

        ' Months are divided by 1000 as Doubles, and the sum is rounded once by CInt. Example:
        ' average 300000, factor 2 and 100 months give 60000; 200000, factor 1 and 50 months give
        ' 10000; r_val is 70000.
        r_val = CInt(r_mon_ave * r_multi_fact_1 * (r_earning_153mon / 1000) _
                            + r_ave_stand_rem * r_multi_fact_2 * (r_earning_154mon / 1000))
        ' Same terms from the slide boxes, scaled by both rates before rounding. The same inputs
        ' with rates 1 and 0.9 give 63000.
        r_slide_val = CInt((r_slide_mon_ave * r_slide_multi_fact_1 * (r_slide_earning_153mon / 1000) _
                        + r_slide_ave_stand_rem * r_slide_multi_fact_2 * (r_slide_earning_154mon / 1000)) _
                        * r_slide_rate_1 * r_slide_rate_2)

        val_text.Text = r_val
        slide_val_text.Text = r_slide_val

        ' The larger value is shown; on a tie the slide value is used, which is then equal anyway.
        ' With 70000 and 63000, 70000 is chosen.
        If r_val <= r_slide_val Then
            employ_pension_text.Text = r_slide_val
        Else
            employ_pension_text.Text = r_val
        End If

    End Sub
    ''' <summary>
    ''' e is declared as EventArgs, which Validating accepts through delegate relaxation, so
    ''' NumCkTxn still receives the CancelEventArgs object the event raised.
    ''' </summary>
    Private Sub all_premium_mon2_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles all_premium_mon2_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub half_premium_mon2_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles half_premium_mon2_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub zero_premium_mon2_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles zero_premium_mon2_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub all_premium_mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles all_premium_mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub zero_premium_mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles zero_premium_mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub qua_premium_mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles qua_premium_mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub half_premium_mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles half_premium_mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub thqua_premium_mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles thqua_premium_mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    ''' <summary>
    ''' Runs before mon_ave_text_Validated, so whatever NumCkTxn does to the text or to cancellation
    ''' happens ahead of the copy and recalculation.
    ''' </summary>
    Private Sub mon_ave_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles mon_ave_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub earning_153mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles earning_153mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub ave_stand_rem_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles ave_stand_rem_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub earning_154mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles earning_154mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    ''' <summary>
    ''' The slide boxes get the same check, which precedes their save-only Validated handlers.
    ''' </summary>
    Private Sub slide_mon_ave_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_mon_ave_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub slide_153mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_153mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub slide_ave_stand_rem_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_ave_stand_rem_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub
    Private Sub slide_154mon_text_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles slide_154mon_text.Validating
        obj.NumCkTxn(sender, e)
    End Sub


End Class
