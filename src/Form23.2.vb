' Presents a dialog of sixty sub checkboxes in six groups, each group with a master checkbox whose
' CheckedChanged handler copies its own state onto every box in that group. The yes button hides
' the form and calls Form1.cf_calcs. The all button first checks every sub box and then takes that
' same path. The no button disposes the form instead, whereas hiding keeps the instance and all
' its checkbox states alive. Form1 and Form7 are reached through Visual Basic default form
' instances, so this form works on their shared state instead of holding references of its own.
Partial Public Class Form23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes the form itself to Adjust once, when the form first loads and before it is shown;
    ''' nothing else is set up at load.
    ''' </summary>
    Private Sub Form23_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Adjust(Me)
    End Sub

    '問題の全てのチェックボタンをクリック状態にする
    Private Sub emergency_pattern_all_chk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles emergency_pattern_all_chk.CheckedChanged

        '急変パターンを全てチェック有状態にする
        If emergency_pattern_all_chk.Checked = False Then
            ' Each branch assigns the same ten emergency boxes, so unchecking the master also
            ' clears any box the user had ticked by hand. A box already in the target state does
            ' not raise CheckedChanged again, because the event fires only on a real change.
            surpen_fai_sub_chk.Checked = False
            bene_bus_sub_chk.Checked = False
            eme_reint_sub_chk.Checked = False
            eme_tmp_income_sub_chk.Checked = False
            eme_ano_income_sub_chk.Checked = False
            eme_soc_ins_sub_chk.Checked = False
            eme_tax_sub_chk.Checked = False
            eme_loan_sub_chk.Checked = False
            eme_damage_ins_sub_chk.Checked = False
            eme_life_ins_sub_chk.Checked = False
        Else
            surpen_fai_sub_chk.Checked = True
            bene_bus_sub_chk.Checked = True
            eme_reint_sub_chk.Checked = True
            eme_tmp_income_sub_chk.Checked = True
            eme_ano_income_sub_chk.Checked = True
            eme_soc_ins_sub_chk.Checked = True
            eme_tax_sub_chk.Checked = True
            eme_loan_sub_chk.Checked = True
            eme_damage_ins_sub_chk.Checked = True
            eme_life_ins_sub_chk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Uses the same mirroring over the eighteen life-pattern boxes. answer_all_btn_Click sets
    ''' these eighteen again by name, so the two lists stay in step only if both are edited
    ''' together.
    ''' </summary>
    Private Sub life_pattern_all_chk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles life_pattern_all_chk.CheckedChanged

        '生活パターンを全てチェック有状態にする
        If life_pattern_all_chk.Checked = False Then
            fin_asset_sub_chk.Checked = False
            loan_sub_chk.Checked = False
            life_ins_sub_chk.Checked = False
            damage_ins_sub_chk.Checked = False
            all_income_sub_chk.Checked = False
            oth_income_sub_chk.Checked = False
            reint_sub_chk.Checked = False
            tmp_income_sub_chk.Checked = False
            ano_income_sub_chk.Checked = False
            soc_ins_sub_chk.Checked = False
            tax_sub_chk.Checked = False
            payment_sub_chk.Checked = False
            house_sub_chk.Checked = False
            durable_sub_chk.Checked = False
            leisure_sub_chk.Checked = False
            second_life_sub_chk.Checked = False
            child_edu_sub_chk.Checked = False
            child_mar_sub_chk.Checked = False
        Else
            fin_asset_sub_chk.Checked = True
            loan_sub_chk.Checked = True
            life_ins_sub_chk.Checked = True
            damage_ins_sub_chk.Checked = True
            all_income_sub_chk.Checked = True
            oth_income_sub_chk.Checked = True
            reint_sub_chk.Checked = True
            tmp_income_sub_chk.Checked = True
            ano_income_sub_chk.Checked = True
            soc_ins_sub_chk.Checked = True
            tax_sub_chk.Checked = True
            payment_sub_chk.Checked = True
            house_sub_chk.Checked = True
            durable_sub_chk.Checked = True
            leisure_sub_chk.Checked = True
            second_life_sub_chk.Checked = True
            child_edu_sub_chk.Checked = True
            child_mar_sub_chk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Covers seven boxes. This group has arrd1 but no arrd2 or arrd3, unlike the income groups
    ''' further down.
    ''' </summary>
    Private Sub maineme_pattern_all_chk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles maineme_pattern_all_chk.CheckedChanged

        '本人様パターンを全てチェック有状態にする
        If maineme_pattern_all_chk.Checked = False Then
            maineme_house_sub_chk.Checked = False
            maineme_durable_sub_chk.Checked = False
            maineme_leisure_sub_chk.Checked = False
            maineme_second_life_sub_chk.Checked = False
            maineme_arrd1_sub_chk.Checked = False
            maineme_child_edu_sub_chk.Checked = False
            maineme_child_mar_sub_chk.Checked = False
        Else
            maineme_house_sub_chk.Checked = True
            maineme_durable_sub_chk.Checked = True
            maineme_leisure_sub_chk.Checked = True
            maineme_second_life_sub_chk.Checked = True
            maineme_arrd1_sub_chk.Checked = True
            maineme_child_edu_sub_chk.Checked = True
            maineme_child_mar_sub_chk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Matches the maineme handler box for box under the subeme prefix, with the same seven
    ''' suffixes and only arrd1.
    ''' </summary>
    Private Sub subeme_pattern_all_chk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles subeme_pattern_all_chk.CheckedChanged

        '家族パターン全てチェック有状態にする
        If subeme_pattern_all_chk.Checked = False Then
            subeme_house_sub_chk.Checked = False
            subeme_durable_sub_chk.Checked = False
            subeme_leisure_sub_chk.Checked = False
            subeme_second_life_sub_chk.Checked = False
            subeme_arrd1_sub_chk.Checked = False
            subeme_child_edu_sub_chk.Checked = False
            subeme_child_mar_sub_chk.Checked = False
        Else
            subeme_house_sub_chk.Checked = True
            subeme_durable_sub_chk.Checked = True
            subeme_leisure_sub_chk.Checked = True
            subeme_second_life_sub_chk.Checked = True
            subeme_arrd1_sub_chk.Checked = True
            subeme_child_edu_sub_chk.Checked = True
            subeme_child_mar_sub_chk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Covers nine boxes: the seven maineme suffixes plus arrd2 and arrd3.
    ''' </summary>
    Private Sub maininc_pattern_all_chk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles maininc_pattern_all_chk.CheckedChanged

        '本人収入パターン全てチェック有状態にする
        If maininc_pattern_all_chk.Checked = False Then
            maininc_house_sub_chk.Checked = False
            maininc_durable_sub_chk.Checked = False
            maininc_leisure_sub_chk.Checked = False
            maininc_second_life_sub_chk.Checked = False
            maininc_arrd1_sub_chk.Checked = False
            maininc_arrd2_sub_chk.Checked = False
            maininc_arrd3_sub_chk.Checked = False
            maininc_child_edu_sub_chk.Checked = False
            maininc_child_mar_sub_chk.Checked = False
        Else
            maininc_house_sub_chk.Checked = True
            maininc_durable_sub_chk.Checked = True
            maininc_leisure_sub_chk.Checked = True
            maininc_second_life_sub_chk.Checked = True
            maininc_arrd1_sub_chk.Checked = True
            maininc_arrd2_sub_chk.Checked = True
            maininc_arrd3_sub_chk.Checked = True
            maininc_child_edu_sub_chk.Checked = True
            maininc_child_mar_sub_chk.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Uses the same nine suffixes as the maininc handler under the subinc prefix. Together the six
    ''' handlers cover 10 + 18 + 7 + 7 + 9 + 9 = 60 boxes, the same sixty the all button sets.
    ''' </summary>
    Private Sub subinc_pattern_all_chk_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles subinc_pattern_all_chk.CheckedChanged

        '家族収入パターン全てチェック有状態にする
        If subinc_pattern_all_chk.Checked = False Then
            subinc_house_sub_chk.Checked = False
            subinc_durable_sub_chk.Checked = False
            subinc_leisure_sub_chk.Checked = False
            subinc_second_life_sub_chk.Checked = False
            subinc_arrd1_sub_chk.Checked = False
            subinc_arrd2_sub_chk.Checked = False
            subinc_arrd3_sub_chk.Checked = False
            subinc_child_edu_sub_chk.Checked = False
            subinc_child_mar_sub_chk.Checked = False
        Else
            subinc_house_sub_chk.Checked = True
            subinc_durable_sub_chk.Checked = True
            subinc_leisure_sub_chk.Checked = True
            subinc_second_life_sub_chk.Checked = True
            subinc_arrd1_sub_chk.Checked = True
            subinc_arrd2_sub_chk.Checked = True
            subinc_arrd3_sub_chk.Checked = True
            subinc_child_edu_sub_chk.Checked = True
            subinc_child_mar_sub_chk.Checked = True
        End If

    End Sub

    'はい押下時
    Private Sub answer_yes_btn_Click(sender As System.Object, e As System.EventArgs) Handles answer_yes_btn.Click

        '画面を非表示にする
        Me.Visible = False
        'キャッシュフロー計算
        Form1.cf_calcs()

    End Sub

    'いいえ押下時
    Private Sub answer_no_btn_Click(sender As System.Object, e As System.EventArgs) Handles answer_no_btn.Click

        'Formクラスを破棄する。
        Me.Dispose()

    End Sub


    ''' <summary>
    ''' Checks all sixty sub boxes directly rather than through the six masters, so the masters keep
    ''' whatever state they had. For example, a master left unchecked now sits above a fully checked
    ''' group: clicking it once checks it with no visible change to the group, and clicking it again
    ''' clears the whole group. Only after all sixty are set does it hide the form and call
    ''' Form1.cf_calcs, exactly as the yes button does.
    ''' </summary>
    Private Sub answer_all_btn_Click(sender As System.Object, e As System.EventArgs) Handles answer_all_btn.Click

        '画面上全てのレ点をつける
        fin_asset_sub_chk.Checked = True
        loan_sub_chk.Checked = True
        life_ins_sub_chk.Checked = True
        damage_ins_sub_chk.Checked = True
        all_income_sub_chk.Checked = True
        oth_income_sub_chk.Checked = True
        reint_sub_chk.Checked = True
        tmp_income_sub_chk.Checked = True
        ano_income_sub_chk.Checked = True
        soc_ins_sub_chk.Checked = True
        tax_sub_chk.Checked = True
        payment_sub_chk.Checked = True
        house_sub_chk.Checked = True
        durable_sub_chk.Checked = True
        leisure_sub_chk.Checked = True
        second_life_sub_chk.Checked = True
        child_edu_sub_chk.Checked = True
        child_mar_sub_chk.Checked = True

        surpen_fai_sub_chk.Checked = True
        bene_bus_sub_chk.Checked = True
        eme_reint_sub_chk.Checked = True
        eme_tmp_income_sub_chk.Checked = True
        eme_ano_income_sub_chk.Checked = True
        eme_soc_ins_sub_chk.Checked = True
        eme_tax_sub_chk.Checked = True
        eme_loan_sub_chk.Checked = True
        eme_damage_ins_sub_chk.Checked = True
        eme_life_ins_sub_chk.Checked = True

        ' The maineme and subeme blocks set only arrd1, matching their group handlers, while the
        ' maininc and subinc blocks below set arrd1 through arrd3.
        maineme_house_sub_chk.Checked = True
        maineme_durable_sub_chk.Checked = True
        maineme_leisure_sub_chk.Checked = True
        maineme_second_life_sub_chk.Checked = True
        maineme_arrd1_sub_chk.Checked = True
        maineme_child_edu_sub_chk.Checked = True
        maineme_child_mar_sub_chk.Checked = True

        subeme_house_sub_chk.Checked = True
        subeme_durable_sub_chk.Checked = True
        subeme_leisure_sub_chk.Checked = True
        subeme_second_life_sub_chk.Checked = True
        subeme_arrd1_sub_chk.Checked = True
        subeme_child_edu_sub_chk.Checked = True
        subeme_child_mar_sub_chk.Checked = True

        maininc_house_sub_chk.Checked = True
        maininc_durable_sub_chk.Checked = True
        maininc_leisure_sub_chk.Checked = True
        maininc_second_life_sub_chk.Checked = True
        maininc_arrd1_sub_chk.Checked = True
        maininc_arrd2_sub_chk.Checked = True
        maininc_arrd3_sub_chk.Checked = True
        maininc_child_edu_sub_chk.Checked = True
        maininc_child_mar_sub_chk.Checked = True

        subinc_house_sub_chk.Checked = True
        subinc_durable_sub_chk.Checked = True
        subinc_leisure_sub_chk.Checked = True
        subinc_second_life_sub_chk.Checked = True
        subinc_arrd1_sub_chk.Checked = True
        subinc_arrd2_sub_chk.Checked = True
        subinc_arrd3_sub_chk.Checked = True
        subinc_child_edu_sub_chk.Checked = True
        subinc_child_mar_sub_chk.Checked = True

        '画面を非表示にする
        Me.Visible = False
        'キャッシュフロー計算
        Form1.cf_calcs()

    End Sub

    Private Sub anser_reset_btn_Click(sender As System.Object, e As System.EventArgs) Handles anser_reset_btn.Click

        ' Only delegates to Form1.cf_reset. No checkbox here is changed, and the form is neither
        ' hidden nor disposed, so the dialog stays open afterwards.
        Form1.cf_reset()

    End Sub

    Private Sub mst_btn_Click(sender As System.Object, e As System.EventArgs) Handles mst_btn.Click
        ' Copies the text of Form1.plan_sel_family_no and Form1.sel_fami_pat_no into Form7's
        ' family_no_text and fami_pat_no_text before ShowDialog, so both are already filled when
        ' Form7 opens.
        Form7.family_no_text.Text = Form1.plan_sel_family_no.Text
        Form7.fami_pat_no_text.Text = Form1.sel_fami_pat_no.Text
        ' ShowDialog blocks this handler until Form7 is closed, and this form cannot be used in
        ' the meantime.
        Form7.ShowDialog()
    End Sub
End Class
