Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of the selected tab, whether the user or code changed it. Each load
    ''' uses plan_sel_family_no and sel_fami_pat_no as they stand at that moment. Nothing here
    ''' reloads the open tab if those boxes change while it stays selected.
    ''' </summary>
    Private Sub main_program_tabcontrol_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles main_program_tabcontrol.SelectedIndexChanged

        'タブのシート削除（金融資産のシート　金融資産「資金設計シート追加」から呼び出されたシート）
        obj.ExcelKill()

        ' The handler assumes a tab is selected, because SelectedTab.Text is read on the next line
        ' with no check. If SelectedTab were Nothing, that first read would throw before any load
        ' ran. Although a With block opens here, every line inside still names
        ' main_program_tabcontrol in full, so any of these lines can be moved out of the block
        ' unchanged. The ExcelKill call above runs first, on every change, before any caption is
        ' read.
        With main_program_tabcontrol
            ' Tabs are matched by their exact caption text, and there is no Case Else, so a
            ' caption that matches nothing loads nothing and raises no error. The scenario
            ' captions have a full-width space (U+3000) between their two words, and an ordinary
            ' space will not match. The help-text If chain and the fill If chain below test the
            ' same captions again, each on its own, so renaming a tab means changing the caption
            ' in all three places.
            Select Case main_program_tabcontrol.SelectedTab.Text.ToString
                ' 金融資産 is matched twice: here for three AddItems calls and again in the fill chain
                ' for five table fills. Selecting it runs the loan, life and damage calls, then
                ' sets the generic help text, then fills fin_asset_tbl, real_estate_tbl, loan_tbl,
                ' life_ins_tbl and damage_ins_tbl in that order. If an AddItems call throws, the
                ' help text is never updated and none of the five tables is refreshed.
                Case "金融資産"
                    ' Every call in this Select Case runs before the tab's own tables are filled
                    ' in the chain further down. These calls get the two selection boxes as raw
                    ' text, and only the later fills convert them to Integer.
                    obj.loan_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    ' The three calls take identical arguments. Nothing in this handler reads a
                    ' result from any of them, so their order matters only for what each does
                    ' inside obj.
                    obj.life_ins_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    obj.damage_ins_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                ' 収入 runs this one call here and seven fills further down, from all_income_tbl to
                ' soc_ins_tbl. The call is spelt ano_income, but the matching fill uses
                ' tmp_imcome_tbl and ano_imcome_tbl. Each fill name has to match its generated
                ' dataset and adapter member exactly, so those spellings cannot be aligned in this
                ' file alone.
                Case "収入"
                    obj.ano_income_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                ' もしもの時 pairs four AddItems calls here with twelve fills in the chain. Unlike the
                ' eme_ calls on the scenario tabs below, these eme_ calls take no scenario number,
                ' only the two raw selection texts.
                Case "もしもの時"
                    obj.eme_loan_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    obj.eme_life_ins_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    obj.eme_damage_ins_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    obj.eme_ano_income_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                ' 今後のライフイベント makes three calls here, for real estate, durable goods and leisure,
                ' and four fills below. second_life_tbl is one of the four fills but has no
                ' AddItems call in this Case.
                Case "今後のライフイベント"
                    obj.real_estate_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    obj.durable_goods_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    obj.leisure_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                Case "本万が一　今後"
                    ' The last argument is the scenario number, and each case passes the same
                    ' number to all three calls: 1 本万が一, 2 配万が一, 3 本就労不能, 4 配就労不能. The matching
                    ' tables in the fill chain are numbered one lower, so scenario 3 here goes
                    ' with eme_house_tbl2 and eme_chi_mar_tbl2 there.
                    obj.eme_real_estate_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1)
                    ' All four scenario cases call real estate, durable goods and leisure in the
                    ' same order. A fifth scenario tab would need a new Case here with a new
                    ' number and its exact caption, a new ElseIf in the fill chain with its own
                    ' suffixed tables, and a matching help-text treatment if it needs one.
                    obj.eme_durable_goods_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1)
                    obj.eme_leisure_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1)
                Case "配万が一　今後"
                    obj.eme_real_estate_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2)
                    obj.eme_durable_goods_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2)
                    obj.eme_leisure_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2)
                Case "本就労不能　今後"
                    obj.eme_real_estate_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3)
                    obj.eme_durable_goods_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3)
                    obj.eme_leisure_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3)
                Case "配就労不能　今後"
                    obj.eme_real_estate_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4)
                    obj.eme_durable_goods_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4)
                    obj.eme_leisure_AddItems(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4)
                Case "お子様のライフイベント"
                    ' The second argument is the panel's slot number, 1 to 8, and it matches the
                    ' suffix in the panel's name. The four scenario child tabs below make the same
                    ' eight calls for their own panels, with the same numbering.
                    obj.TxImeRset(chi_edu_school_val_panel1, 1)
                    obj.TxImeRset(chi_edu_school_val_panel2, 2)
                    obj.TxImeRset(chi_edu_school_val_panel3, 3)
                    obj.TxImeRset(chi_edu_school_val_panel4, 4)
                    obj.TxImeRset(chi_edu_school_val_panel5, 5)
                    obj.TxImeRset(chi_edu_school_val_panel6, 6)
                    obj.TxImeRset(chi_edu_school_val_panel7, 7)
                    obj.TxImeRset(chi_edu_school_val_panel8, 8)
                Case "本万が一　お子様"
                    ' On this tab the containers toggled further down are maineme_chi_edu1 to
                    ' maineme_chi_edu8, while TxImeRset gets maineme_chi_edu_school_val_panel1 to
                    ' 8. Both sets use the same 1-to-8 order, so the Nth call here and the Nth
                    ' GetData check in the fill chain refer to the same slot number.
                    obj.TxImeRset(maineme_chi_edu_school_val_panel1, 1)
                    obj.TxImeRset(maineme_chi_edu_school_val_panel2, 2)
                    obj.TxImeRset(maineme_chi_edu_school_val_panel3, 3)
                    obj.TxImeRset(maineme_chi_edu_school_val_panel4, 4)
                    obj.TxImeRset(maineme_chi_edu_school_val_panel5, 5)
                    obj.TxImeRset(maineme_chi_edu_school_val_panel6, 6)
                    obj.TxImeRset(maineme_chi_edu_school_val_panel7, 7)
                    obj.TxImeRset(maineme_chi_edu_school_val_panel8, 8)
                Case "配万が一　お子様"
                    ' The subeme prefix goes with 配万が一. In the fill chain that tab checks
                    ' eme_chi_edu_tbl2_1 to eme_chi_edu_tbl2_8 and fills school tables with the se
                    ' infix.
                    obj.TxImeRset(subeme_chi_edu_school_val_panel1, 1)
                    obj.TxImeRset(subeme_chi_edu_school_val_panel2, 2)
                    obj.TxImeRset(subeme_chi_edu_school_val_panel3, 3)
                    obj.TxImeRset(subeme_chi_edu_school_val_panel4, 4)
                    obj.TxImeRset(subeme_chi_edu_school_val_panel5, 5)
                    obj.TxImeRset(subeme_chi_edu_school_val_panel6, 6)
                    obj.TxImeRset(subeme_chi_edu_school_val_panel7, 7)
                    obj.TxImeRset(subeme_chi_edu_school_val_panel8, 8)
                Case "本就労不能　お子様"
                    ' The maininc prefix goes with 本就労不能. Its fill branch uses eme_chi_edu_tbl3_1
                    ' to eme_chi_edu_tbl3_8 and school tables with the mi infix.
                    obj.TxImeRset(maininc_chi_edu_school_val_panel1, 1)
                    obj.TxImeRset(maininc_chi_edu_school_val_panel2, 2)
                    obj.TxImeRset(maininc_chi_edu_school_val_panel3, 3)
                    obj.TxImeRset(maininc_chi_edu_school_val_panel4, 4)
                    obj.TxImeRset(maininc_chi_edu_school_val_panel5, 5)
                    obj.TxImeRset(maininc_chi_edu_school_val_panel6, 6)
                    obj.TxImeRset(maininc_chi_edu_school_val_panel7, 7)
                    obj.TxImeRset(maininc_chi_edu_school_val_panel8, 8)
                Case "配就労不能　お子様"
                    ' The subinc prefix goes with 配就労不能, whose branch uses eme_chi_edu_tbl4_N and
                    ' school tables with the si infix. For any one scenario, the control prefix,
                    ' the table's scenario digit and the school infix must change together, or a
                    ' tab will show one scenario's panels with another's data.
                    obj.TxImeRset(subinc_chi_edu_school_val_panel1, 1)
                    obj.TxImeRset(subinc_chi_edu_school_val_panel2, 2)
                    obj.TxImeRset(subinc_chi_edu_school_val_panel3, 3)
                    obj.TxImeRset(subinc_chi_edu_school_val_panel4, 4)
                    obj.TxImeRset(subinc_chi_edu_school_val_panel5, 5)
                    obj.TxImeRset(subinc_chi_edu_school_val_panel6, 6)
                    obj.TxImeRset(subinc_chi_edu_school_val_panel7, 7)
                    obj.TxImeRset(subinc_chi_edu_school_val_panel8, 8)
            End Select
            ' Every tab gets this generic text first. The two tabs tested next then overwrite it
            ' with longer instructions.
            Me.help_label.Text = main_program_tabcontrol.SelectedTab.Text + " のタブが選択されています。"
            ' プロフィール also appears in the fill chain, where fam_stru_tbl is filled. This branch
            ' only replaces the help text and loads nothing itself, which is unlike the 今後の収支
            ' branch below.
            If main_program_tabcontrol.SelectedTab.Text = "プロフィール" Then
                Me.help_label.Text = main_program_tabcontrol.SelectedTab.Text + " のタブが選択されています。入力毎に新しいシートタブが開きます。"
            ElseIf main_program_tabcontrol.SelectedTab.Text = "今後の収支" Then
                ' Of the captions tested here, only this one does work besides replacing the help
                ' text: it hands the selection to cals, runs both calculations and fills
                ' fam_pat_tbl_f1, all before the fill chain is reached.
                Me.help_label.Text = main_program_tabcontrol.SelectedTab.Text + " のタブが選択されています。今後の収支を確認後、画面右下にある「反映」ボタンを押して、「生きてるプラン」にチェックをして、「計算」ボタンを押してください。"
                ' This fill sits in the help-text chain rather than the fill chain. Selecting
                ' 今後の収支 therefore runs two blocks: this one first, then the future_inc_tbl and
                ' future_pay_tbl fills further down. A change to what this tab loads may need both
                ' places. The future totals are stored first, so the fill shows them.
                cals.plan_sel_family_no = plan_sel_family_no
                cals.sel_fami_pat_no = sel_fami_pat_no
                ' all_inc_cals runs before all_pay_cals, and both finish before any table on this
                ' tab is filled. If either throws, fam_pat_tbl_f1, future_inc_tbl and
                ' future_pay_tbl are all left unfilled for this selection.
                cals.all_inc_cals(Me)
                cals.all_pay_cals(Me)
                ' fam_pat_tbl_f1 is filled only from this branch in this handler. CType from text
                ' to Integer parses the text as a number and rounds it, so "12" gives 12 and "3.6"
                ' gives 4, while empty or non-numeric text throws.
                Me.Fam_pat_tbl_f1TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl_f1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            End If

            '家計収支表（資金移動表）タブを表示（資金移動表シート追加.vb）
            '若しくはプロフィールの呼び出し
            '家計収支表印刷シートの呼び出し

            If main_program_tabcontrol.SelectedTab.Text = "資金移動" Then
                ' Both values are copied into Form21's boxes before ShowDialog, so they are in
                ' place when the dialog opens.
                Form21.family_no_text.Text = Me.plan_sel_family_no.Text
                ' Form21 is named by its class, which in VB means the form's default instance.
                ' Values left from an earlier opening are overwritten here before the dialog is
                ' shown. 資金移動 has no Select Case entry and fills no tables, so the dialog is its
                ' only action.
                Form21.fami_pat_no_text.Text = Me.sel_fami_pat_no.Text
                ' ShowDialog blocks until the dialog closes. The rest of this handler, including
                ' the tabname and tabidx update at the end, waits until then.
                Form21.ShowDialog()
            ElseIf main_program_tabcontrol.SelectedTab.Text = "プロフィール" Then
                ' CType to Integer throws InvalidCastException when either selection box is empty
                ' or not numeric. Nothing in this handler catches it. When it throws, the rest of
                ' this chain and the tabname and tabidx update at the end do not run, while any
                ' AddItems or TxImeRset calls above have already run. The same holds for the fill
                ' in the help-text chain and for every GetData below.
                Me.Fam_stru_tblTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "金融資産" Then
                ' Each of the five fills converts both texts again, rather than reusing one
                ' converted value. They end up with the same keys only because nothing between
                ' them changes the two boxes.
                Me.Fin_asset_tblTableAdapter.Fill(Me.MoneyDataSet.fin_asset_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Real_estate_tblTableAdapter.Fill(Me.MoneyDataSet.real_estate_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Loan_tblTableAdapter1.Fill(Me.MoneyDataSet.loan_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Life_ins_tblTableAdapter.Fill(Me.MoneyDataSet.life_ins_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Damage_ins_tblTableAdapter.Fill(Me.MoneyDataSet.damage_ins_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "収入" Then
                ' The seven 収入 fills are separate queries on the same two keys. None of them reads
                ' from another in this code, so their order here carries no visible dependency.
                Me.All_income_tblTableAdapter.Fill(Me.MoneyDataSet.all_income_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Oth_income_tblTableAdapter.Fill(Me.MoneyDataSet.oth_income_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Tmp_imcome_tblTableAdapter.Fill(Me.MoneyDataSet.tmp_imcome_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Re_interd_tblTableAdapter.Fill(Me.MoneyDataSet.re_interd_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Ano_imcome_tblTableAdapter.Fill(Me.MoneyDataSet.ano_imcome_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Tax_tblTableAdapter.Fill(Me.MoneyDataSet.tax_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Soc_ins_tblTableAdapter.Fill(Me.MoneyDataSet.soc_ins_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "支出" Then
                ' 支出 has no Select Case entry, so payment_tbl is its only load and no AddItems
                ' call runs before it.
                Me.Payment_tblTableAdapter.Fill(Me.MoneyDataSet.payment_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "今後のライフイベント" Then
                ' This fill order is house, leisure, durable goods, then second life. The AddItems
                ' order above is real estate, durable goods, then leisure. The two lists are
                ' written separately and their orders do not have to match.
                Me.House_tblTableAdapter.Fill(Me.MoneyDataSet.house_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Leisure_tblTableAdapter.Fill(Me.MoneyDataSet.leisure_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Durable_goods_tblTableAdapter.Fill(Me.MoneyDataSet.durable_goods_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Second_life_tblTableAdapter.Fill(Me.MoneyDataSet.second_life_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "お子様のライフイベント" Then
                ' fam_stru_tbl_chi is shared by this tab and the four scenario child tabs. Each of
                ' the five fills it again on entry, before its per-slot checks.
                Me.Fam_stru_tbl_chiTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl_chi, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                ' Each of the eight child slots takes the same steps. GetData runs the slot's
                ' query into a separate DataTable, only to count its rows. If there are rows, the
                ' panel is shown, its lookup tables are filled, and the same query runs again
                ' through Fill into MoneyDataSet. If there are none, the panel is hidden and none
                ' of the slot's tables are touched, so they keep whatever an earlier load left in
                ' them.
                Dim mdt1 As MoneyDataSet.child_edu_tbl1DataTable
                ' Each slot costs one GetData for the count and, when it has rows, eight lookup
                ' fills plus a second query through Fill, so ten queries for a shown slot and one
                ' for a hidden one. With three of eight children present, this tab runs 1 family
                ' fill, 8 counts, 3 × 9 further fills and 1 child_mar fill, which is 37 queries.
                mdt1 = Child_edu_tbl1TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                ' Slot n uses lookup tables whose suffix is n - 1, and slot 1's tables have no
                ' suffix. Slot 1 fills sch_status_mst and school_mst3 to school_mst. Slot 3 fills
                ' sch_status_mst2 and school_mst3_2 to school_mst_2. The slot's own table,
                ' child_edu_tbl1 to child_edu_tbl8, carries n itself.
                If mdt1.Rows.Count > 0 Then
                    ' Visible is set before any fill in the block. If a lookup fill then throws,
                    ' the panel stays shown with only some of its lookups reloaded, and
                    ' child_edu_tbl1 is not refreshed.
                    Me.chi_edu1.Visible = True
                    Me.Sch_status_mstTableAdapter.Fill(Me.DataSet1.sch_status_mst)
                    Me.Collenge_mstTableAdapter.Fill(Me.DataSet1.collenge_mst)
                    Me.Study_mstTableAdapter.Fill(Me.DataSet1.study_mst)
                    Me.Area_mstTableAdapter.Fill(Me.DataSet1.area_mst)
                    ' The four school tables are filled from school_mst3 down to plain school_mst,
                    ' against their numbering. Every slot of every child tab in this handler keeps
                    ' this descending order, and the status, college, study and area fills ahead
                    ' of them keep one fixed order as well.
                    Me.School_mst3TableAdapter.Fill(Me.DataSet1.school_mst3)
                    Me.School_mst2TableAdapter.Fill(Me.DataSet1.school_mst2)
                    Me.School_mst1TableAdapter.Fill(Me.DataSet1.school_mst1)
                    Me.School_mstTableAdapter.Fill(Me.DataSet1.school_mst)
                    ' The slot's own table is filled last, so when child_edu_tbl1 receives its
                    ' rows, all eight of the slot's lookup tables already hold theirs.
                    Me.Child_edu_tbl1TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu1.Visible = False
                End If

                ' Slot 2 uses suffix 1 throughout: sch_status_mst1, collenge_mst1, study_mst1,
                ' area_mst1, then school_mst3_1 down to school_mst_1. Its own table is
                ' child_edu_tbl2 and its panel is chi_edu2.
                Dim mdt2 As MoneyDataSet.child_edu_tbl2DataTable
                mdt2 = Child_edu_tbl2TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                ' Each slot is tested on its own, with no link to the slot before it. For example,
                ' if child_edu_tbl1 returns no rows and child_edu_tbl2 returns one, chi_edu1 is
                ' hidden and chi_edu2 is shown.
                If mdt2.Rows.Count > 0 Then
                    Me.chi_edu2.Visible = True
                    Me.Sch_status_mst1TableAdapter.Fill(Me.DataSet1.sch_status_mst1)
                    Me.Collenge_mst1TableAdapter.Fill(Me.DataSet1.collenge_mst1)
                    Me.Study_mst1TableAdapter.Fill(Me.DataSet1.study_mst1)
                    Me.Area_mst1TableAdapter.Fill(Me.DataSet1.area_mst1)
                    Me.School_mst3_1TableAdapter.Fill(Me.DataSet1.school_mst3_1)
                    Me.School_mst2_1TableAdapter.Fill(Me.DataSet1.school_mst2_1)
                    Me.School_mst1_1TableAdapter.Fill(Me.DataSet1.school_mst1_1)
                    Me.School_mst_1TableAdapter.Fill(Me.DataSet1.school_mst_1)
                    Me.Child_edu_tbl2TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu2.Visible = False
                End If

                ' If this GetData or anything later throws, slots 1 and 2 have already had Visible
                ' set and, where shown, their tables refreshed. Slots 3 to 8 keep whatever
                ' visibility and rows they had before, and child_mar_tbl is not refilled.
                Dim mdt3 As MoneyDataSet.child_edu_tbl3DataTable
                mdt3 = Child_edu_tbl3TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt3.Rows.Count > 0 Then
                    Me.chi_edu3.Visible = True
                    Me.Sch_status_mst2TableAdapter.Fill(Me.DataSet1.sch_status_mst2)
                    Me.Collenge_mst2TableAdapter.Fill(Me.DataSet1.collenge_mst2)
                    Me.Study_mst2TableAdapter.Fill(Me.DataSet1.study_mst2)
                    Me.Area_mst2TableAdapter.Fill(Me.DataSet1.area_mst2)
                    Me.School_mst3_2TableAdapter.Fill(Me.DataSet1.school_mst3_2)
                    Me.School_mst2_2TableAdapter.Fill(Me.DataSet1.school_mst2_2)
                    Me.School_mst1_2TableAdapter.Fill(Me.DataSet1.school_mst1_2)
                    Me.School_mst_2TableAdapter.Fill(Me.DataSet1.school_mst_2)
                    Me.Child_edu_tbl3TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu3.Visible = False
                End If

                ' Slot 4 uses suffix 3: sch_status_mst3, collenge_mst3, study_mst3, area_mst3 and
                ' school_mst3_3 to school_mst_3. school_mst3_3 belongs to slot 4, but plain
                ' school_mst3 belongs to slot 1. The number after the underscore is the slot
                ' offset, and the number before it is the school-table level.
                Dim mdt4 As MoneyDataSet.child_edu_tbl4DataTable
                mdt4 = Child_edu_tbl4TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt4.Rows.Count > 0 Then
                    Me.chi_edu4.Visible = True
                    Me.Sch_status_mst3TableAdapter.Fill(Me.DataSet1.sch_status_mst3)
                    Me.Collenge_mst3TableAdapter.Fill(Me.DataSet1.collenge_mst3)
                    Me.Study_mst3TableAdapter.Fill(Me.DataSet1.study_mst3)
                    Me.Area_mst3TableAdapter.Fill(Me.DataSet1.area_mst3)
                    Me.School_mst3_3TableAdapter.Fill(Me.DataSet1.school_mst3_3)
                    Me.School_mst2_3TableAdapter.Fill(Me.DataSet1.school_mst2_3)
                    Me.School_mst1_3TableAdapter.Fill(Me.DataSet1.school_mst1_3)
                    Me.School_mst_3TableAdapter.Fill(Me.DataSet1.school_mst_3)
                    Me.Child_edu_tbl4TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl4, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu4.Visible = False
                End If

                ' Slot 5 uses suffix 4: sch_status_mst4 through area_mst4, then school_mst3_4,
                ' school_mst2_4, school_mst1_4 and school_mst_4. Its own table is child_edu_tbl5
                ' and its panel is chi_edu5.
                Dim mdt5 As MoneyDataSet.child_edu_tbl5DataTable
                mdt5 = Child_edu_tbl5TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt5.Rows.Count > 0 Then
                    Me.chi_edu5.Visible = True
                    Me.Sch_status_mst4TableAdapter.Fill(Me.DataSet1.sch_status_mst4)
                    Me.Collenge_mst4TableAdapter.Fill(Me.DataSet1.collenge_mst4)
                    Me.Study_mst4TableAdapter.Fill(Me.DataSet1.study_mst4)
                    Me.Area_mst4TableAdapter.Fill(Me.DataSet1.area_mst4)
                    Me.School_mst3_4TableAdapter.Fill(Me.DataSet1.school_mst3_4)
                    Me.School_mst2_4TableAdapter.Fill(Me.DataSet1.school_mst2_4)
                    Me.School_mst1_4TableAdapter.Fill(Me.DataSet1.school_mst1_4)
                    Me.School_mst_4TableAdapter.Fill(Me.DataSet1.school_mst_4)
                    Me.Child_edu_tbl5TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl5, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu5.Visible = False
                End If

                ' Slot 6 uses suffix 5, for example study_mst5 and school_mst2_5, along with
                ' child_edu_tbl6 and panel chi_edu6.
                Dim mdt6 As MoneyDataSet.child_edu_tbl6DataTable
                mdt6 = Child_edu_tbl6TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt6.Rows.Count > 0 Then
                    Me.chi_edu6.Visible = True
                    Me.Sch_status_mst5TableAdapter.Fill(Me.DataSet1.sch_status_mst5)
                    Me.Collenge_mst5TableAdapter.Fill(Me.DataSet1.collenge_mst5)
                    Me.Study_mst5TableAdapter.Fill(Me.DataSet1.study_mst5)
                    Me.Area_mst5TableAdapter.Fill(Me.DataSet1.area_mst5)
                    Me.School_mst3_5TableAdapter.Fill(Me.DataSet1.school_mst3_5)
                    Me.School_mst2_5TableAdapter.Fill(Me.DataSet1.school_mst2_5)
                    Me.School_mst1_5TableAdapter.Fill(Me.DataSet1.school_mst1_5)
                    Me.School_mst_5TableAdapter.Fill(Me.DataSet1.school_mst_5)
                    Me.Child_edu_tbl6TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl6, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu6.Visible = False
                End If

                ' Slot 7 uses suffix 6, for example area_mst6 and school_mst1_6, with
                ' child_edu_tbl7 and chi_edu7.
                Dim mdt7 As MoneyDataSet.child_edu_tbl7DataTable
                mdt7 = Child_edu_tbl7TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt7.Rows.Count > 0 Then
                    Me.chi_edu7.Visible = True
                    Me.Sch_status_mst6TableAdapter.Fill(Me.DataSet1.sch_status_mst6)
                    Me.Collenge_mst6TableAdapter.Fill(Me.DataSet1.collenge_mst6)
                    Me.Study_mst6TableAdapter.Fill(Me.DataSet1.study_mst6)
                    Me.Area_mst6TableAdapter.Fill(Me.DataSet1.area_mst6)
                    Me.School_mst3_6TableAdapter.Fill(Me.DataSet1.school_mst3_6)
                    Me.School_mst2_6TableAdapter.Fill(Me.DataSet1.school_mst2_6)
                    Me.School_mst1_6TableAdapter.Fill(Me.DataSet1.school_mst1_6)
                    Me.School_mst_6TableAdapter.Fill(Me.DataSet1.school_mst_6)
                    Me.Child_edu_tbl7TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl7, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu7.Visible = False
                End If

                ' Slot 8 uses suffix 7, the highest lookup suffix on this tab: sch_status_mst7 and
                ' school_mst3_7 down to school_mst_7. There are no tables for a ninth slot, so a
                ' ninth child would need a new panel, a count block, eight lookup tables with
                ' adapters, and a ninth TxImeRset call above.
                Dim mdt8 As MoneyDataSet.child_edu_tbl8DataTable
                mdt8 = Child_edu_tbl8TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt8.Rows.Count > 0 Then
                    Me.chi_edu8.Visible = True
                    Me.Sch_status_mst7TableAdapter.Fill(Me.DataSet1.sch_status_mst7)
                    Me.Collenge_mst7TableAdapter.Fill(Me.DataSet1.collenge_mst7)
                    Me.Study_mst7TableAdapter.Fill(Me.DataSet1.study_mst7)
                    Me.Area_mst7TableAdapter.Fill(Me.DataSet1.area_mst7)
                    Me.School_mst3_7TableAdapter.Fill(Me.DataSet1.school_mst3_7)
                    Me.School_mst2_7TableAdapter.Fill(Me.DataSet1.school_mst2_7)
                    Me.School_mst1_7TableAdapter.Fill(Me.DataSet1.school_mst1_7)
                    Me.School_mst_7TableAdapter.Fill(Me.DataSet1.school_mst_7)
                    Me.Child_edu_tbl8TableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl8, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.chi_edu8.Visible = False
                End If

                ' child_mar_tbl is filled whether or not any child slot had rows, so it runs even
                ' when all eight panels are hidden.
                Me.Child_mar_tblTableAdapter.Fill(Me.MoneyDataSet.child_mar_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

            ElseIf main_program_tabcontrol.SelectedTab.Text = "今後の収支" Then
                Me.Future_inc_tblTableAdapter.Fill(Me.MoneyDataSet.future_inc_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Future_pay_tblTableAdapter.Fill(Me.MoneyDataSet.future_pay_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "もしもの時" Then
                ' No scenario number is involved on this tab, so the 1 in bus_bene_tbl1 and
                ' surpen_fai_tbl1 does not follow the one-lower offset used by the scenario tabs.
                ' Each table and its 1 partner are filled by separate adapters with identical
                ' keys.
                Me.Bus_bene_tblTableAdapter.Fill(Me.MoneyDataSet.bus_bene_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Bus_bene_tbl1TableAdapter.Fill(Me.MoneyDataSet.bus_bene_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Surpen_fai_tblTableAdapter.Fill(Me.MoneyDataSet.surpen_fai_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Surpen_fai_tbl1TableAdapter.Fill(Me.MoneyDataSet.surpen_fai_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_re_interd_tblTableAdapter.Fill(Me.MoneyDataSet.eme_re_interd_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_tmp_income_tblTableAdapter.Fill(Me.MoneyDataSet.eme_tmp_income_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_ano_income_tblTableAdapter.Fill(Me.MoneyDataSet.eme_ano_income_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_soc_ins_tblTableAdapter.Fill(Me.MoneyDataSet.eme_soc_ins_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_tax_tblTableAdapter.Fill(Me.MoneyDataSet.eme_tax_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                ' eme_loan_tbl, eme_damage_ins_tbl and eme_life_ins_tbl sit beside the three eme_
                ' AddItems calls for loans and insurance made earlier for this tab. The AddItems
                ' order was loan, life, damage, while this fill order is loan, damage, life.
                Me.Eme_loan_tblTableAdapter.Fill(Me.MoneyDataSet.eme_loan_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_damage_ins_tblTableAdapter.Fill(Me.MoneyDataSet.eme_damage_ins_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_life_ins_tblTableAdapter.Fill(Me.MoneyDataSet.eme_life_ins_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "本万が一　今後" Then
                ' The scenario tables use no suffix for 本万が一 and then 1, 2 and 3 for 配万が一, 本就労不能
                ' and 配就労不能. The AddItems calls pass 1 to 4 for the same tabs, so the numbers are
                ' offset by one. Scenario 1 uses eme_house_tbl, and scenario 4 uses
                ' eme_house_tbl3.
                Me.Eme_house_tblTableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                ' Each scenario 今後 branch fills five tables, two more than its three AddItems
                ' calls: eme_second_life_tbl and arrd_found_tbl, suffixed per scenario, have no
                ' AddItems counterpart above.
                Me.Eme_dura_goods_tblTableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_leisure_tblTableAdapter.Fill(Me.MoneyDataSet.eme_leisure_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_second_life_tblTableAdapter.Fill(Me.MoneyDataSet.eme_second_life_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Arrd_found_tblTableAdapter.Fill(Me.MoneyDataSet.arrd_found_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "本万が一　お子様" Then
                Me.Fam_stru_tbl_chiTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl_chi, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                ' The scenario child tabs repeat the eight-slot steps and add a scenario suffix to
                ' the lookup tables: _1 here, _2 for 配万が一, _3 for 本就労不能 and _4 for 配就労不能. On this
                ' tab slot 3 fills sch_status_mst2_1, and its school tables are school_mst_me2_3
                ' down to school_mst_me2. The other tabs use se, mi and si in place of me. The
                ' slot tables are numbered scenario first and slot second, eme_chi_edu_tbl1_1 to
                ' eme_chi_edu_tbl1_8.
                Dim mdt1 As MoneyDataSet.eme_chi_edu_tbl1_1DataTable
                ' Slot 1 of this scenario carries only the scenario suffix: sch_status_mst_1,
                ' collenge_mst_1, study_mst_1, area_mst_1 and school_mst_me_3 down to
                ' school_mst_me. So sch_status_mst_1 is a different table from sch_status_mst1,
                ' which slot 2 of the base child tab uses.
                mdt1 = Eme_chi_edu_tbl1_1TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt1.Rows.Count > 0 Then
                    ' As on the base tab, Visible is set before the fills. A failure during one of
                    ' them leaves maineme_chi_edu1 shown with eme_chi_edu_tbl1_1 not refreshed.
                    Me.maineme_chi_edu1.Visible = True
                    Me.Sch_status_mst_1TableAdapter.Fill(Me.DataSet1.sch_status_mst_1)
                    Me.Collenge_mst_1TableAdapter.Fill(Me.DataSet1.collenge_mst_1)
                    Me.Study_mst_1TableAdapter.Fill(Me.DataSet1.study_mst_1)
                    Me.Area_mst_1TableAdapter.Fill(Me.DataSet1.area_mst_1)
                    Me.School_mst_me_3TableAdapter.Fill(Me.DataSet1.school_mst_me_3)
                    Me.School_mst_me_2TableAdapter.Fill(Me.DataSet1.school_mst_me_2)
                    Me.School_mst_me_1TableAdapter.Fill(Me.DataSet1.school_mst_me_1)
                    Me.School_mst_meTableAdapter.Fill(Me.DataSet1.school_mst_me)
                    Me.Eme_chi_edu_tbl1_1TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu1.Visible = False
                End If
                ' Slot 2 here combines slot suffix 1 with scenario suffix 1: sch_status_mst1_1,
                ' collenge_mst1_1, study_mst1_1, area_mst1_1, and school_mst_me1_3 down to
                ' school_mst_me1.
                Dim mdt2 As MoneyDataSet.eme_chi_edu_tbl1_2DataTable
                mdt2 = Eme_chi_edu_tbl1_2TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt2.Rows.Count > 0 Then
                    Me.maineme_chi_edu2.Visible = True
                    Me.Sch_status_mst1_1TableAdapter.Fill(Me.DataSet1.sch_status_mst1_1)
                    Me.Collenge_mst1_1TableAdapter.Fill(Me.DataSet1.collenge_mst1_1)
                    Me.Study_mst1_1TableAdapter.Fill(Me.DataSet1.study_mst1_1)
                    Me.Area_mst1_1TableAdapter.Fill(Me.DataSet1.area_mst1_1)
                    Me.School_mst_me1_3TableAdapter.Fill(Me.DataSet1.school_mst_me1_3)
                    Me.School_mst_me1_2TableAdapter.Fill(Me.DataSet1.school_mst_me1_2)
                    Me.School_mst_me1_1TableAdapter.Fill(Me.DataSet1.school_mst_me1_1)
                    Me.School_mst_me1TableAdapter.Fill(Me.DataSet1.school_mst_me1)
                    Me.Eme_chi_edu_tbl1_2TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu2.Visible = False
                End If
                Dim mdt3 As MoneyDataSet.eme_chi_edu_tbl1_3DataTable
                mdt3 = Eme_chi_edu_tbl1_3TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt3.Rows.Count > 0 Then
                    Me.maineme_chi_edu3.Visible = True
                    Me.Sch_status_mst2_1TableAdapter.Fill(Me.DataSet1.sch_status_mst2_1)
                    Me.Collenge_mst2_1TableAdapter.Fill(Me.DataSet1.collenge_mst2_1)
                    Me.Study_mst2_1TableAdapter.Fill(Me.DataSet1.study_mst2_1)
                    Me.Area_mst2_1TableAdapter.Fill(Me.DataSet1.area_mst2_1)
                    Me.School_mst_me2_3TableAdapter.Fill(Me.DataSet1.school_mst_me2_3)
                    Me.School_mst_me2_2TableAdapter.Fill(Me.DataSet1.school_mst_me2_2)
                    Me.School_mst_me2_1TableAdapter.Fill(Me.DataSet1.school_mst_me2_1)
                    Me.School_mst_me2TableAdapter.Fill(Me.DataSet1.school_mst_me2)
                    Me.Eme_chi_edu_tbl1_3TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu3.Visible = False
                End If

                ' Slot 4 here uses sch_status_mst3_1 through area_mst3_1, school_mst_me3_3 down to
                ' school_mst_me3, and eme_chi_edu_tbl1_4 for its own rows, shown in
                ' maineme_chi_edu4.
                Dim mdt4 As MoneyDataSet.eme_chi_edu_tbl1_4DataTable
                mdt4 = Eme_chi_edu_tbl1_4TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt4.Rows.Count > 0 Then
                    Me.maineme_chi_edu4.Visible = True
                    Me.Sch_status_mst3_1TableAdapter.Fill(Me.DataSet1.sch_status_mst3_1)
                    Me.Collenge_mst3_1TableAdapter.Fill(Me.DataSet1.collenge_mst3_1)
                    Me.Study_mst3_1TableAdapter.Fill(Me.DataSet1.study_mst3_1)
                    Me.Area_mst3_1TableAdapter.Fill(Me.DataSet1.area_mst3_1)
                    Me.School_mst_me3_3TableAdapter.Fill(Me.DataSet1.school_mst_me3_3)
                    Me.School_mst_me3_2TableAdapter.Fill(Me.DataSet1.school_mst_me3_2)
                    Me.School_mst_me3_1TableAdapter.Fill(Me.DataSet1.school_mst_me3_1)
                    Me.School_mst_me3TableAdapter.Fill(Me.DataSet1.school_mst_me3)
                    Me.Eme_chi_edu_tbl1_4TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_4, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu4.Visible = False
                End If

                Dim mdt5 As MoneyDataSet.eme_chi_edu_tbl1_5DataTable
                mdt5 = Eme_chi_edu_tbl1_5TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

                If mdt5.Rows.Count > 0 Then
                    Me.maineme_chi_edu5.Visible = True
                    Me.Sch_status_mst4_1TableAdapter.Fill(Me.DataSet1.sch_status_mst4_1)
                    Me.Collenge_mst4_1TableAdapter.Fill(Me.DataSet1.collenge_mst4_1)
                    Me.Study_mst4_1TableAdapter.Fill(Me.DataSet1.study_mst4_1)
                    Me.Area_mst4_1TableAdapter.Fill(Me.DataSet1.area_mst4_1)
                    Me.School_mst_me4_3TableAdapter.Fill(Me.DataSet1.school_mst_me4_3)
                    Me.School_mst_me4_2TableAdapter.Fill(Me.DataSet1.school_mst_me4_2)
                    Me.School_mst_me4_1TableAdapter.Fill(Me.DataSet1.school_mst_me4_1)
                    Me.School_mst_me4TableAdapter.Fill(Me.DataSet1.school_mst_me4)
                    Me.Eme_chi_edu_tbl1_5TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_5, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu5.Visible = False
                End If

                ' Slot 6 here uses status, college, study and area tables suffixed 5_1 and school
                ' tables school_mst_me5_3 to school_mst_me5, with eme_chi_edu_tbl1_6.
                Dim mdt6 As MoneyDataSet.eme_chi_edu_tbl1_6DataTable
                mdt6 = Eme_chi_edu_tbl1_6TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt6.Rows.Count > 0 Then
                    Me.maineme_chi_edu6.Visible = True
                    Me.Sch_status_mst5_1TableAdapter.Fill(Me.DataSet1.sch_status_mst5_1)
                    Me.Collenge_mst5_1TableAdapter.Fill(Me.DataSet1.collenge_mst5_1)
                    Me.Study_mst5_1TableAdapter.Fill(Me.DataSet1.study_mst5_1)
                    Me.Area_mst5_1TableAdapter.Fill(Me.DataSet1.area_mst5_1)
                    Me.School_mst_me5_3TableAdapter.Fill(Me.DataSet1.school_mst_me5_3)
                    Me.School_mst_me5_2TableAdapter.Fill(Me.DataSet1.school_mst_me5_2)
                    Me.School_mst_me5_1TableAdapter.Fill(Me.DataSet1.school_mst_me5_1)
                    Me.School_mst_me5TableAdapter.Fill(Me.DataSet1.school_mst_me5)
                    Me.Eme_chi_edu_tbl1_6TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_6, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu6.Visible = False
                End If
                Dim mdt7 As MoneyDataSet.eme_chi_edu_tbl1_7DataTable
                mdt7 = Eme_chi_edu_tbl1_7TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt7.Rows.Count > 0 Then
                    Me.maineme_chi_edu7.Visible = True
                    Me.Sch_status_mst6_1TableAdapter.Fill(Me.DataSet1.sch_status_mst6_1)
                    Me.Collenge_mst6_1TableAdapter.Fill(Me.DataSet1.collenge_mst6_1)
                    Me.Study_mst6_1TableAdapter.Fill(Me.DataSet1.study_mst6_1)
                    Me.Area_mst6_1TableAdapter.Fill(Me.DataSet1.area_mst6_1)
                    Me.School_mst_me6_3TableAdapter.Fill(Me.DataSet1.school_mst_me6_3)
                    Me.School_mst_me6_2TableAdapter.Fill(Me.DataSet1.school_mst_me6_2)
                    Me.School_mst_me6_1TableAdapter.Fill(Me.DataSet1.school_mst_me6_1)
                    Me.School_mst_me6TableAdapter.Fill(Me.DataSet1.school_mst_me6)
                    Me.Eme_chi_edu_tbl1_7TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_7, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu7.Visible = False
                End If
                ' Slot 8 here uses sch_status_mst7_1 and school_mst_me7_3 down to school_mst_me7.
                ' It is the last slot before the marriage table fill that always runs.
                Dim mdt8 As MoneyDataSet.eme_chi_edu_tbl1_8DataTable
                mdt8 = Eme_chi_edu_tbl1_8TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt8.Rows.Count > 0 Then
                    Me.maineme_chi_edu8.Visible = True
                    Me.Sch_status_mst7_1TableAdapter.Fill(Me.DataSet1.sch_status_mst7_1)
                    Me.Collenge_mst7_1TableAdapter.Fill(Me.DataSet1.collenge_mst7_1)
                    Me.Study_mst7_1TableAdapter.Fill(Me.DataSet1.study_mst7_1)
                    Me.Area_mst7_1TableAdapter.Fill(Me.DataSet1.area_mst7_1)
                    Me.School_mst_me7_3TableAdapter.Fill(Me.DataSet1.school_mst_me7_3)
                    Me.School_mst_me7_2TableAdapter.Fill(Me.DataSet1.school_mst_me7_2)
                    Me.School_mst_me7_1TableAdapter.Fill(Me.DataSet1.school_mst_me7_1)
                    Me.School_mst_me7TableAdapter.Fill(Me.DataSet1.school_mst_me7)
                    Me.Eme_chi_edu_tbl1_8TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl1_8, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maineme_chi_edu8.Visible = False
                End If
                ' eme_chi_mar_tbl is filled whether or not any slot had rows. The other scenario
                ' child tabs use eme_chi_mar_tbl1 to eme_chi_mar_tbl3, following the same offset
                ' as the house tables.
                Me.Eme_chi_mar_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "配万が一　今後" Then
                ' 配万が一 is scenario 2 in the AddItems calls but uses suffix 1 on all five tables
                ' here: eme_house_tbl1, eme_dura_goods_tbl1, eme_leisure_tbl1,
                ' eme_second_life_tbl1 and arrd_found_tbl1.
                Me.Eme_house_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_dura_goods_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_leisure_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_leisure_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_second_life_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_second_life_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Arrd_found_tbl1TableAdapter.Fill(Me.MoneyDataSet.arrd_found_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "配万が一　お子様" Then
                Me.Fam_stru_tbl_chiTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl_chi, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Dim mdt1 As MoneyDataSet.eme_chi_edu_tbl2_1DataTable
                ' Slot 1 of 配万が一 uses sch_status_mst_2, collenge_mst_2, study_mst_2, area_mst_2
                ' and school_mst_se_3 down to school_mst_se. Its rows come from eme_chi_edu_tbl2_1
                ' and show in subeme_chi_edu1.
                mdt1 = Eme_chi_edu_tbl2_1TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt1.Rows.Count > 0 Then
                    Me.subeme_chi_edu1.Visible = True
                    Me.Sch_status_mst_2TableAdapter.Fill(Me.DataSet1.sch_status_mst_2)
                    Me.Collenge_mst_2TableAdapter.Fill(Me.DataSet1.collenge_mst_2)
                    Me.Study_mst_2TableAdapter.Fill(Me.DataSet1.study_mst_2)
                    Me.Area_mst_2TableAdapter.Fill(Me.DataSet1.area_mst_2)
                    Me.School_mst_se_3TableAdapter.Fill(Me.DataSet1.school_mst_se_3)
                    Me.School_mst_se_2TableAdapter.Fill(Me.DataSet1.school_mst_se_2)
                    Me.School_mst_se_1TableAdapter.Fill(Me.DataSet1.school_mst_se_1)
                    Me.School_mst_seTableAdapter.Fill(Me.DataSet1.school_mst_se)
                    Me.Eme_chi_edu_tbl2_1TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu1.Visible = False
                End If
                Dim mdt2 As MoneyDataSet.eme_chi_edu_tbl2_2DataTable
                mdt2 = Eme_chi_edu_tbl2_2TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt2.Rows.Count > 0 Then
                    Me.subeme_chi_edu2.Visible = True
                    Me.Sch_status_mst1_2TableAdapter.Fill(Me.DataSet1.sch_status_mst1_2)
                    Me.Collenge_mst1_2TableAdapter.Fill(Me.DataSet1.collenge_mst1_2)
                    Me.Study_mst1_2TableAdapter.Fill(Me.DataSet1.study_mst1_2)
                    Me.Area_mst1_2TableAdapter.Fill(Me.DataSet1.area_mst1_2)
                    Me.School_mst_se1_3TableAdapter.Fill(Me.DataSet1.school_mst_se1_3)
                    Me.School_mst_se1_2TableAdapter.Fill(Me.DataSet1.school_mst_se1_2)
                    Me.School_mst_se1_1TableAdapter.Fill(Me.DataSet1.school_mst_se1_1)
                    Me.School_mst_se1TableAdapter.Fill(Me.DataSet1.school_mst_se1)
                    Me.Eme_chi_edu_tbl2_2TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu2.Visible = False
                End If
                Dim mdt3 As MoneyDataSet.eme_chi_edu_tbl2_3DataTable
                ' Slot 3 here uses sch_status_mst2_2 and school_mst_se2_3 to school_mst_se2. In
                ' school_mst_se2_2 the 2 after se is the slot offset and the trailing 2 is the
                ' school level. In sch_status_mst2_2 the trailing 2 is the scenario instead.
                mdt3 = Eme_chi_edu_tbl2_3TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt3.Rows.Count > 0 Then
                    Me.subeme_chi_edu3.Visible = True
                    Me.Sch_status_mst2_2TableAdapter.Fill(Me.DataSet1.sch_status_mst2_2)
                    Me.Collenge_mst2_2TableAdapter.Fill(Me.DataSet1.collenge_mst2_2)
                    Me.Study_mst2_2TableAdapter.Fill(Me.DataSet1.study_mst2_2)
                    Me.Area_mst2_2TableAdapter.Fill(Me.DataSet1.area_mst2_2)
                    Me.School_mst_se2_3TableAdapter.Fill(Me.DataSet1.school_mst_se2_3)
                    Me.School_mst_se2_2TableAdapter.Fill(Me.DataSet1.school_mst_se2_2)
                    Me.School_mst_se2_1TableAdapter.Fill(Me.DataSet1.school_mst_se2_1)
                    Me.School_mst_se2TableAdapter.Fill(Me.DataSet1.school_mst_se2)
                    Me.Eme_chi_edu_tbl2_3TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu3.Visible = False
                End If
                Dim mdt4 As MoneyDataSet.eme_chi_edu_tbl2_4DataTable
                mdt4 = Eme_chi_edu_tbl2_4TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt4.Rows.Count > 0 Then
                    Me.subeme_chi_edu4.Visible = True
                    Me.Sch_status_mst3_2TableAdapter.Fill(Me.DataSet1.sch_status_mst3_2)
                    Me.Collenge_mst3_2TableAdapter.Fill(Me.DataSet1.collenge_mst3_2)
                    Me.Study_mst3_2TableAdapter.Fill(Me.DataSet1.study_mst3_2)
                    Me.Area_mst3_2TableAdapter.Fill(Me.DataSet1.area_mst3_2)
                    Me.School_mst_se3_3TableAdapter.Fill(Me.DataSet1.school_mst_se3_3)
                    Me.School_mst_se3_2TableAdapter.Fill(Me.DataSet1.school_mst_se3_2)
                    Me.School_mst_se3_1TableAdapter.Fill(Me.DataSet1.school_mst_se3_1)
                    Me.School_mst_se3TableAdapter.Fill(Me.DataSet1.school_mst_se3)
                    Me.Eme_chi_edu_tbl2_4TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_4, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu4.Visible = False
                End If
                Dim mdt5 As MoneyDataSet.eme_chi_edu_tbl2_5DataTable
                mdt5 = Eme_chi_edu_tbl2_5TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt5.Rows.Count > 0 Then
                    Me.subeme_chi_edu5.Visible = True
                    Me.Sch_status_mst4_2TableAdapter.Fill(Me.DataSet1.sch_status_mst4_2)
                    Me.Collenge_mst4_2TableAdapter.Fill(Me.DataSet1.collenge_mst4_2)
                    Me.Study_mst4_2TableAdapter.Fill(Me.DataSet1.study_mst4_2)
                    Me.Area_mst4_2TableAdapter.Fill(Me.DataSet1.area_mst4_2)
                    Me.School_mst_se4_3TableAdapter.Fill(Me.DataSet1.school_mst_se4_3)
                    Me.School_mst_se4_2TableAdapter.Fill(Me.DataSet1.school_mst_se4_2)
                    Me.School_mst_se4_1TableAdapter.Fill(Me.DataSet1.school_mst_se4_1)
                    Me.School_mst_se4TableAdapter.Fill(Me.DataSet1.school_mst_se4)
                    Me.Eme_chi_edu_tbl2_5TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_5, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu5.Visible = False
                End If
                Dim mdt6 As MoneyDataSet.eme_chi_edu_tbl2_6DataTable
                ' Slot 6 of 配万が一 uses tables suffixed 5_2 for status, college, study and area,
                ' school_mst_se5_3 down to school_mst_se5, and eme_chi_edu_tbl2_6.
                mdt6 = Eme_chi_edu_tbl2_6TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt6.Rows.Count > 0 Then
                    Me.subeme_chi_edu6.Visible = True
                    Me.Sch_status_mst5_2TableAdapter.Fill(Me.DataSet1.sch_status_mst5_2)
                    Me.Collenge_mst5_2TableAdapter.Fill(Me.DataSet1.collenge_mst5_2)
                    Me.Study_mst5_2TableAdapter.Fill(Me.DataSet1.study_mst5_2)
                    Me.Area_mst5_2TableAdapter.Fill(Me.DataSet1.area_mst5_2)
                    Me.School_mst_se5_3TableAdapter.Fill(Me.DataSet1.school_mst_se5_3)
                    Me.School_mst_se5_2TableAdapter.Fill(Me.DataSet1.school_mst_se5_2)
                    Me.School_mst_se5_1TableAdapter.Fill(Me.DataSet1.school_mst_se5_1)
                    Me.School_mst_se5TableAdapter.Fill(Me.DataSet1.school_mst_se5)
                    Me.Eme_chi_edu_tbl2_6TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_6, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu6.Visible = False
                End If
                Dim mdt7 As MoneyDataSet.eme_chi_edu_tbl2_7DataTable
                mdt7 = Eme_chi_edu_tbl2_7TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt7.Rows.Count > 0 Then
                    Me.subeme_chi_edu7.Visible = True
                    Me.Sch_status_mst6_2TableAdapter.Fill(Me.DataSet1.sch_status_mst6_2)
                    Me.Collenge_mst6_2TableAdapter.Fill(Me.DataSet1.collenge_mst6_2)
                    Me.Study_mst6_2TableAdapter.Fill(Me.DataSet1.study_mst6_2)
                    Me.Area_mst6_2TableAdapter.Fill(Me.DataSet1.area_mst6_2)
                    Me.School_mst_se6_3TableAdapter.Fill(Me.DataSet1.school_mst_se6_3)
                    Me.School_mst_se6_2TableAdapter.Fill(Me.DataSet1.school_mst_se6_2)
                    Me.School_mst_se6_1TableAdapter.Fill(Me.DataSet1.school_mst_se6_1)
                    Me.School_mst_se6TableAdapter.Fill(Me.DataSet1.school_mst_se6)
                    Me.Eme_chi_edu_tbl2_7TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_7, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu7.Visible = False
                End If
                Dim mdt8 As MoneyDataSet.eme_chi_edu_tbl2_8DataTable
                mdt8 = Eme_chi_edu_tbl2_8TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt8.Rows.Count > 0 Then
                    Me.subeme_chi_edu8.Visible = True
                    Me.Sch_status_mst7_2TableAdapter.Fill(Me.DataSet1.sch_status_mst7_2)
                    Me.Collenge_mst7_2TableAdapter.Fill(Me.DataSet1.collenge_mst7_2)
                    Me.Study_mst7_2TableAdapter.Fill(Me.DataSet1.study_mst7_2)
                    Me.Area_mst7_2TableAdapter.Fill(Me.DataSet1.area_mst7_2)
                    Me.School_mst_se7_3TableAdapter.Fill(Me.DataSet1.school_mst_se7_3)
                    Me.School_mst_se7_2TableAdapter.Fill(Me.DataSet1.school_mst_se7_2)
                    Me.School_mst_se7_1TableAdapter.Fill(Me.DataSet1.school_mst_se7_1)
                    Me.School_mst_se7TableAdapter.Fill(Me.DataSet1.school_mst_se7)
                    Me.Eme_chi_edu_tbl2_8TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl2_8, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subeme_chi_edu8.Visible = False
                End If
                ' 配万が一 takes eme_chi_mar_tbl1, one lower than its scenario number 2, matching
                ' eme_house_tbl1 in its 今後 branch. Like every marriage fill, it runs even when all
                ' eight subeme panels are hidden.
                Me.Eme_chi_mar_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "本就労不能　今後" Then
                Me.Eme_house_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_dura_goods_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_leisure_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_leisure_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_second_life_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_second_life_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Arrd_found_tbl2TableAdapter.Fill(Me.MoneyDataSet.arrd_found_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "本就労不能　お子様" Then
                Me.Fam_stru_tbl_chiTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl_chi, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Dim mdt1 As MoneyDataSet.eme_chi_edu_tbl3_1DataTable
                ' Slot 1 of 本就労不能 uses sch_status_mst_3 and school_mst_mi_3 down to school_mst_mi.
                ' Here the _3 is the scenario, while in school_mst_mi_3 it is the school level.
                ' Both differ from sch_status_mst3 and school_mst_3, which belong to base-tab slot
                ' 4.
                mdt1 = Eme_chi_edu_tbl3_1TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt1.Rows.Count > 0 Then
                    Me.maininc_chi_edu1.Visible = True
                    Me.Sch_status_mst_3TableAdapter.Fill(Me.DataSet1.sch_status_mst_3)
                    Me.Collenge_mst_3TableAdapter.Fill(Me.DataSet1.collenge_mst_3)
                    Me.Study_mst_3TableAdapter.Fill(Me.DataSet1.study_mst_3)
                    Me.Area_mst_3TableAdapter.Fill(Me.DataSet1.area_mst_3)
                    Me.School_mst_mi_3TableAdapter.Fill(Me.DataSet1.school_mst_mi_3)
                    Me.School_mst_mi_2TableAdapter.Fill(Me.DataSet1.school_mst_mi_2)
                    Me.School_mst_mi_1TableAdapter.Fill(Me.DataSet1.school_mst_mi_1)
                    Me.School_mst_miTableAdapter.Fill(Me.DataSet1.school_mst_mi)
                    Me.Eme_chi_edu_tbl3_1TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu1.Visible = False
                End If
                Dim mdt2 As MoneyDataSet.eme_chi_edu_tbl3_2DataTable
                mdt2 = Eme_chi_edu_tbl3_2TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt2.Rows.Count > 0 Then
                    Me.maininc_chi_edu2.Visible = True
                    Me.Sch_status_mst1_3TableAdapter.Fill(Me.DataSet1.sch_status_mst1_3)
                    Me.Collenge_mst1_3TableAdapter.Fill(Me.DataSet1.collenge_mst1_3)
                    Me.Study_mst1_3TableAdapter.Fill(Me.DataSet1.study_mst1_3)
                    Me.Area_mst1_3TableAdapter.Fill(Me.DataSet1.area_mst1_3)
                    Me.School_mst_mi1_3TableAdapter.Fill(Me.DataSet1.school_mst_mi1_3)
                    Me.School_mst_mi1_2TableAdapter.Fill(Me.DataSet1.school_mst_mi1_2)
                    Me.School_mst_mi1_1TableAdapter.Fill(Me.DataSet1.school_mst_mi1_1)
                    Me.School_mst_mi1TableAdapter.Fill(Me.DataSet1.school_mst_mi1)
                    Me.Eme_chi_edu_tbl3_2TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu2.Visible = False
                End If
                Dim mdt3 As MoneyDataSet.eme_chi_edu_tbl3_3DataTable
                ' Slot 3 of 本就労不能 uses sch_status_mst2_3, collenge_mst2_3, study_mst2_3,
                ' area_mst2_3 and school_mst_mi2_3 down to school_mst_mi2, with
                ' eme_chi_edu_tbl3_3.
                mdt3 = Eme_chi_edu_tbl3_3TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt3.Rows.Count > 0 Then
                    Me.maininc_chi_edu3.Visible = True
                    Me.Sch_status_mst2_3TableAdapter.Fill(Me.DataSet1.sch_status_mst2_3)
                    Me.Collenge_mst2_3TableAdapter.Fill(Me.DataSet1.collenge_mst2_3)
                    Me.Study_mst2_3TableAdapter.Fill(Me.DataSet1.study_mst2_3)
                    Me.Area_mst2_3TableAdapter.Fill(Me.DataSet1.area_mst2_3)
                    Me.School_mst_mi2_3TableAdapter.Fill(Me.DataSet1.school_mst_mi2_3)
                    Me.School_mst_mi2_2TableAdapter.Fill(Me.DataSet1.school_mst_mi2_2)
                    Me.School_mst_mi2_1TableAdapter.Fill(Me.DataSet1.school_mst_mi2_1)
                    Me.School_mst_mi2TableAdapter.Fill(Me.DataSet1.school_mst_mi2)
                    Me.Eme_chi_edu_tbl3_3TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu3.Visible = False
                End If
                Dim mdt4 As MoneyDataSet.eme_chi_edu_tbl3_4DataTable
                mdt4 = Eme_chi_edu_tbl3_4TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt4.Rows.Count > 0 Then
                    Me.maininc_chi_edu4.Visible = True
                    Me.Sch_status_mst3_3TableAdapter.Fill(Me.DataSet1.sch_status_mst3_3)
                    Me.Collenge_mst3_3TableAdapter.Fill(Me.DataSet1.collenge_mst3_3)
                    Me.Study_mst3_3TableAdapter.Fill(Me.DataSet1.study_mst3_3)
                    Me.Area_mst3_3TableAdapter.Fill(Me.DataSet1.area_mst3_3)
                    Me.School_mst_mi3_3TableAdapter.Fill(Me.DataSet1.school_mst_mi3_3)
                    Me.School_mst_mi3_2TableAdapter.Fill(Me.DataSet1.school_mst_mi3_2)
                    Me.School_mst_mi3_1TableAdapter.Fill(Me.DataSet1.school_mst_mi3_1)
                    Me.School_mst_mi3TableAdapter.Fill(Me.DataSet1.school_mst_mi3)
                    Me.Eme_chi_edu_tbl3_4TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_4, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu4.Visible = False
                End If
                Dim mdt5 As MoneyDataSet.eme_chi_edu_tbl3_5DataTable
                mdt5 = Eme_chi_edu_tbl3_5TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt5.Rows.Count > 0 Then
                    Me.maininc_chi_edu5.Visible = True
                    Me.Sch_status_mst4_3TableAdapter.Fill(Me.DataSet1.sch_status_mst4_3)
                    Me.Collenge_mst4_3TableAdapter.Fill(Me.DataSet1.collenge_mst4_3)
                    Me.Study_mst4_3TableAdapter.Fill(Me.DataSet1.study_mst4_3)
                    Me.Area_mst4_3TableAdapter.Fill(Me.DataSet1.area_mst4_3)
                    Me.School_mst_mi4_3TableAdapter.Fill(Me.DataSet1.school_mst_mi4_3)
                    Me.School_mst_mi4_2TableAdapter.Fill(Me.DataSet1.school_mst_mi4_2)
                    Me.School_mst_mi4_1TableAdapter.Fill(Me.DataSet1.school_mst_mi4_1)
                    Me.School_mst_mi4TableAdapter.Fill(Me.DataSet1.school_mst_mi4)
                    Me.Eme_chi_edu_tbl3_5TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_5, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu5.Visible = False
                End If
                Dim mdt6 As MoneyDataSet.eme_chi_edu_tbl3_6DataTable
                mdt6 = Eme_chi_edu_tbl3_6TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt6.Rows.Count > 0 Then
                    Me.maininc_chi_edu6.Visible = True
                    Me.Sch_status_mst5_3TableAdapter.Fill(Me.DataSet1.sch_status_mst5_3)
                    Me.Collenge_mst5_3TableAdapter.Fill(Me.DataSet1.collenge_mst5_3)
                    Me.Study_mst5_3TableAdapter.Fill(Me.DataSet1.study_mst5_3)
                    Me.Area_mst5_3TableAdapter.Fill(Me.DataSet1.area_mst5_3)
                    Me.School_mst_mi5_3TableAdapter.Fill(Me.DataSet1.school_mst_mi5_3)
                    Me.School_mst_mi5_2TableAdapter.Fill(Me.DataSet1.school_mst_mi5_2)
                    Me.School_mst_mi5_1TableAdapter.Fill(Me.DataSet1.school_mst_mi5_1)
                    Me.School_mst_mi5TableAdapter.Fill(Me.DataSet1.school_mst_mi5)
                    Me.Eme_chi_edu_tbl3_6TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_6, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu6.Visible = False
                End If
                Dim mdt7 As MoneyDataSet.eme_chi_edu_tbl3_7DataTable
                mdt7 = Eme_chi_edu_tbl3_7TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt7.Rows.Count > 0 Then
                    Me.maininc_chi_edu7.Visible = True
                    Me.Sch_status_mst6_3TableAdapter.Fill(Me.DataSet1.sch_status_mst6_3)
                    Me.Collenge_mst6_3TableAdapter.Fill(Me.DataSet1.collenge_mst6_3)
                    Me.Study_mst6_3TableAdapter.Fill(Me.DataSet1.study_mst6_3)
                    Me.Area_mst6_3TableAdapter.Fill(Me.DataSet1.area_mst6_3)
                    Me.School_mst_mi6_3TableAdapter.Fill(Me.DataSet1.school_mst_mi6_3)
                    Me.School_mst_mi6_2TableAdapter.Fill(Me.DataSet1.school_mst_mi6_2)
                    Me.School_mst_mi6_1TableAdapter.Fill(Me.DataSet1.school_mst_mi6_1)
                    Me.School_mst_mi6TableAdapter.Fill(Me.DataSet1.school_mst_mi6)
                    Me.Eme_chi_edu_tbl3_7TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_7, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu7.Visible = False
                End If
                Dim mdt8 As MoneyDataSet.eme_chi_edu_tbl3_8DataTable
                ' Slot 8 of 本就労不能 uses sch_status_mst7_3, where 7 is the slot offset and 3 the
                ' scenario, and school_mst_mi7_3, where 7 is the slot offset and 3 the school
                ' level. The trailing digit means something different on the two kinds of table.
                mdt8 = Eme_chi_edu_tbl3_8TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt8.Rows.Count > 0 Then
                    Me.maininc_chi_edu8.Visible = True
                    Me.Sch_status_mst7_3TableAdapter.Fill(Me.DataSet1.sch_status_mst7_3)
                    Me.Collenge_mst7_3TableAdapter.Fill(Me.DataSet1.collenge_mst7_3)
                    Me.Study_mst7_3TableAdapter.Fill(Me.DataSet1.study_mst7_3)
                    Me.Area_mst7_3TableAdapter.Fill(Me.DataSet1.area_mst7_3)
                    Me.School_mst_mi7_3TableAdapter.Fill(Me.DataSet1.school_mst_mi7_3)
                    Me.School_mst_mi7_2TableAdapter.Fill(Me.DataSet1.school_mst_mi7_2)
                    Me.School_mst_mi7_1TableAdapter.Fill(Me.DataSet1.school_mst_mi7_1)
                    Me.School_mst_mi7TableAdapter.Fill(Me.DataSet1.school_mst_mi7)
                    Me.Eme_chi_edu_tbl3_8TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl3_8, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.maininc_chi_edu8.Visible = False
                End If
                Me.Eme_chi_mar_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "配就労不能　今後" Then
                ' 配就労不能 is scenario 4 in the AddItems calls and uses suffix 3 here:
                ' eme_house_tbl3, eme_dura_goods_tbl3, eme_leisure_tbl3, eme_second_life_tbl3 and
                ' arrd_found_tbl3.
                Me.Eme_house_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_dura_goods_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_leisure_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_leisure_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Eme_second_life_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_second_life_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Me.Arrd_found_tbl3TableAdapter.Fill(Me.MoneyDataSet.arrd_found_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            ElseIf main_program_tabcontrol.SelectedTab.Text = "配就労不能　お子様" Then
                Me.Fam_stru_tbl_chiTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl_chi, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Dim mdt1 As MoneyDataSet.eme_chi_edu_tbl4_1DataTable
                ' Slot 1 of 配就労不能 uses sch_status_mst_4 through area_mst_4 and school_mst_si_3
                ' down to school_mst_si. Its rows come from eme_chi_edu_tbl4_1 and show in
                ' subinc_chi_edu1.
                mdt1 = Eme_chi_edu_tbl4_1TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt1.Rows.Count > 0 Then
                    Me.subinc_chi_edu1.Visible = True
                    Me.Sch_status_mst_4TableAdapter.Fill(Me.DataSet1.sch_status_mst_4)
                    Me.Collenge_mst_4TableAdapter.Fill(Me.DataSet1.collenge_mst_4)
                    Me.Study_mst_4TableAdapter.Fill(Me.DataSet1.study_mst_4)
                    Me.Area_mst_4TableAdapter.Fill(Me.DataSet1.area_mst_4)
                    Me.School_mst_si_3TableAdapter.Fill(Me.DataSet1.school_mst_si_3)
                    Me.School_mst_si_2TableAdapter.Fill(Me.DataSet1.school_mst_si_2)
                    Me.School_mst_si_1TableAdapter.Fill(Me.DataSet1.school_mst_si_1)
                    Me.School_mst_siTableAdapter.Fill(Me.DataSet1.school_mst_si)
                    Me.Eme_chi_edu_tbl4_1TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu1.Visible = False
                End If
                Dim mdt2 As MoneyDataSet.eme_chi_edu_tbl4_2DataTable
                ' Slot 2 here uses sch_status_mst1_4 through area_mst1_4 and school_mst_si1_3 down
                ' to school_mst_si1, with eme_chi_edu_tbl4_2.
                mdt2 = Eme_chi_edu_tbl4_2TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt2.Rows.Count > 0 Then
                    Me.subinc_chi_edu2.Visible = True
                    Me.Sch_status_mst1_4TableAdapter.Fill(Me.DataSet1.sch_status_mst1_4)
                    Me.Collenge_mst1_4TableAdapter.Fill(Me.DataSet1.collenge_mst1_4)
                    Me.Study_mst1_4TableAdapter.Fill(Me.DataSet1.study_mst1_4)
                    Me.Area_mst1_4TableAdapter.Fill(Me.DataSet1.area_mst1_4)
                    Me.School_mst_si1_3TableAdapter.Fill(Me.DataSet1.school_mst_si1_3)
                    Me.School_mst_si1_2TableAdapter.Fill(Me.DataSet1.school_mst_si1_2)
                    Me.School_mst_si1_1TableAdapter.Fill(Me.DataSet1.school_mst_si1_1)
                    Me.School_mst_si1TableAdapter.Fill(Me.DataSet1.school_mst_si1)
                    Me.Eme_chi_edu_tbl4_2TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu2.Visible = False
                End If
                Dim mdt3 As MoneyDataSet.eme_chi_edu_tbl4_3DataTable
                mdt3 = Eme_chi_edu_tbl4_3TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt3.Rows.Count > 0 Then
                    Me.subinc_chi_edu3.Visible = True
                    Me.Sch_status_mst2_4TableAdapter.Fill(Me.DataSet1.sch_status_mst2_4)
                    Me.Collenge_mst2_4TableAdapter.Fill(Me.DataSet1.collenge_mst2_4)
                    Me.Study_mst2_4TableAdapter.Fill(Me.DataSet1.study_mst2_4)
                    Me.Area_mst2_4TableAdapter.Fill(Me.DataSet1.area_mst2_4)
                    Me.School_mst_si2_3TableAdapter.Fill(Me.DataSet1.school_mst_si2_3)
                    Me.School_mst_si2_2TableAdapter.Fill(Me.DataSet1.school_mst_si2_2)
                    Me.School_mst_si2_1TableAdapter.Fill(Me.DataSet1.school_mst_si2_1)
                    Me.School_mst_si2TableAdapter.Fill(Me.DataSet1.school_mst_si2)
                    Me.Eme_chi_edu_tbl4_3TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu3.Visible = False
                End If
                Dim mdt4 As MoneyDataSet.eme_chi_edu_tbl4_4DataTable
                mdt4 = Eme_chi_edu_tbl4_4TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt4.Rows.Count > 0 Then
                    Me.subinc_chi_edu4.Visible = True
                    Me.Sch_status_mst3_4TableAdapter.Fill(Me.DataSet1.sch_status_mst3_4)
                    Me.Collenge_mst3_4TableAdapter.Fill(Me.DataSet1.collenge_mst3_4)
                    Me.Study_mst3_4TableAdapter.Fill(Me.DataSet1.study_mst3_4)
                    Me.Area_mst3_4TableAdapter.Fill(Me.DataSet1.area_mst3_4)
                    Me.School_mst_si3_3TableAdapter.Fill(Me.DataSet1.school_mst_si3_3)
                    Me.School_mst_si3_2TableAdapter.Fill(Me.DataSet1.school_mst_si3_2)
                    Me.School_mst_si3_1TableAdapter.Fill(Me.DataSet1.school_mst_si3_1)
                    Me.School_mst_si3TableAdapter.Fill(Me.DataSet1.school_mst_si3)
                    Me.Eme_chi_edu_tbl4_4TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_4, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu4.Visible = False
                End If
                Dim mdt5 As MoneyDataSet.eme_chi_edu_tbl4_5DataTable
                mdt5 = Eme_chi_edu_tbl4_5TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt5.Rows.Count > 0 Then
                    Me.subinc_chi_edu5.Visible = True
                    Me.Sch_status_mst4_4TableAdapter.Fill(Me.DataSet1.sch_status_mst4_4)
                    Me.Collenge_mst4_4TableAdapter.Fill(Me.DataSet1.collenge_mst4_4)
                    Me.Study_mst4_4TableAdapter.Fill(Me.DataSet1.study_mst4_4)
                    Me.Area_mst4_4TableAdapter.Fill(Me.DataSet1.area_mst4_4)
                    Me.School_mst_si4_3TableAdapter.Fill(Me.DataSet1.school_mst_si4_3)
                    Me.School_mst_si4_2TableAdapter.Fill(Me.DataSet1.school_mst_si4_2)
                    Me.School_mst_si4_1TableAdapter.Fill(Me.DataSet1.school_mst_si4_1)
                    Me.School_mst_si4TableAdapter.Fill(Me.DataSet1.school_mst_si4)
                    Me.Eme_chi_edu_tbl4_5TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_5, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu5.Visible = False
                End If
                Dim mdt6 As MoneyDataSet.eme_chi_edu_tbl4_6DataTable
                mdt6 = Eme_chi_edu_tbl4_6TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt6.Rows.Count > 0 Then
                    Me.subinc_chi_edu6.Visible = True
                    Me.Sch_status_mst5_4TableAdapter.Fill(Me.DataSet1.sch_status_mst5_4)
                    Me.Collenge_mst5_5TableAdapter.Fill(Me.DataSet1.collenge_mst5_5)
                    Me.Study_mst5_4TableAdapter.Fill(Me.DataSet1.study_mst5_4)
                    Me.Area_mst5_4TableAdapter.Fill(Me.DataSet1.area_mst5_4)
                    Me.School_mst_si5_3TableAdapter.Fill(Me.DataSet1.school_mst_si5_3)
                    Me.School_mst_si5_2TableAdapter.Fill(Me.DataSet1.school_mst_si5_2)
                    Me.School_mst_si5_1TableAdapter.Fill(Me.DataSet1.school_mst_si5_1)
                    Me.School_mst_si5TableAdapter.Fill(Me.DataSet1.school_mst_si5)
                    Me.Eme_chi_edu_tbl4_6TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_6, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu6.Visible = False
                End If
                Dim mdt7 As MoneyDataSet.eme_chi_edu_tbl4_7DataTable
                ' Slot 7 here uses sch_status_mst6_4, collenge_mst6_4, study_mst6_4, area_mst6_4
                ' and school_mst_si6_3 down to school_mst_si6, with eme_chi_edu_tbl4_7 and panel
                ' subinc_chi_edu7.
                mdt7 = Eme_chi_edu_tbl4_7TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt7.Rows.Count > 0 Then
                    Me.subinc_chi_edu7.Visible = True
                    Me.Sch_status_mst6_4TableAdapter.Fill(Me.DataSet1.sch_status_mst6_4)
                    Me.Collenge_mst6_4TableAdapter.Fill(Me.DataSet1.collenge_mst6_4)
                    Me.Study_mst6_4TableAdapter.Fill(Me.DataSet1.study_mst6_4)
                    Me.Area_mst6_4TableAdapter.Fill(Me.DataSet1.area_mst6_4)
                    Me.School_mst_si6_3TableAdapter.Fill(Me.DataSet1.school_mst_si6_3)
                    Me.School_mst_si6_2TableAdapter.Fill(Me.DataSet1.school_mst_si6_2)
                    Me.School_mst_si6_1TableAdapter.Fill(Me.DataSet1.school_mst_si6_1)
                    Me.School_mst_si6TableAdapter.Fill(Me.DataSet1.school_mst_si6)
                    Me.Eme_chi_edu_tbl4_7TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_7, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu7.Visible = False
                End If
                Dim mdt8 As MoneyDataSet.eme_chi_edu_tbl4_8DataTable
                ' Slot 8 of 配就労不能 is the last slot checked in the whole handler, using tables
                ' suffixed 7_4 and school_mst_si7_3 down to school_mst_si7.
                mdt8 = Eme_chi_edu_tbl4_8TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                If mdt8.Rows.Count > 0 Then
                    Me.subinc_chi_edu8.Visible = True
                    Me.Sch_status_mst7_4TableAdapter.Fill(Me.DataSet1.sch_status_mst7_4)
                    Me.Collenge_mst7_4TableAdapter.Fill(Me.DataSet1.collenge_mst7_4)
                    Me.Study_mst7_4TableAdapter.Fill(Me.DataSet1.study_mst7_4)
                    Me.Area_mst7_4TableAdapter.Fill(Me.DataSet1.area_mst7_4)
                    Me.School_mst_si7_3TableAdapter.Fill(Me.DataSet1.school_mst_si7_3)
                    Me.School_mst_si7_2TableAdapter.Fill(Me.DataSet1.school_mst_si7_2)
                    Me.School_mst_si7_1TableAdapter.Fill(Me.DataSet1.school_mst_si7_1)
                    Me.School_mst_si7TableAdapter.Fill(Me.DataSet1.school_mst_si7)
                    Me.Eme_chi_edu_tbl4_8TableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl4_8, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                Else
                    Me.subinc_chi_edu8.Visible = False
                End If
                ' eme_chi_mar_tbl3 is the highest-numbered marriage table, used only by scenario
                ' 4, and it is filled even when no subinc slot had rows.
                Me.Eme_chi_mar_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            End If

            Dim m As Integer = 0
            Dim s As String = ""

            If m = 0 Then
                'データの読み込みがエラーである時、処理終了
                GoTo over_data_err ' 処理終了
            Else
                If tabsel = 0 Then
                    s = s & "データの入力が不十分なのでもしもの項目が出せません。"
                    MsgBox(s)
                    tabsel = 1
                    main_program_tabcontrol.SelectedIndex = tabidx
                Else
                    tabsel = 0
                End If
            End If

over_data_err:

        End With

        ' These are recorded last, after any dialog has closed and every load above has returned.
        ' If a conversion above throws, both keep the values from the tab shown before.
        tabname = main_program_tabcontrol.SelectedTab.Text
        ' tabname and tabidx are not declared in this method, so their values outlive the call.
        ' Until these two assignments, anything that reads them while this handler runs gets the
        ' previous tab's caption and index, and that includes the time the Form21 dialog is open.
        tabidx = main_program_tabcontrol.SelectedIndex

    End Sub


End Class
