Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form2 sets plan_sel_family_no and sel_fami_pat_no before ShowDialog, so both hold the family and the
    ''' pattern here. The first tab (プロフィール) is filled as its SelectedIndexChanged branch fills it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '各種パスの格納先
        apPath = System.Windows.Forms.Application.StartupPath
        obj = New Common
        cals = New cals
        exl = New SyvolioExcel
        ' Adjust is handed the whole form before any table below is filled.
        Adjust(Me)

        'コンボボックスのマスタ
        Me.Asset_mstTableAdapter.Fill(Me.MoneyDataSet.asset_mst)
        ' The master fills take no parameters, so each lookup table is loaded whole, whatever
        ' family or pattern is chosen.
        Me.Build_type_mst1TableAdapter.Fill(Me.MoneyDataSet.build_type_mst1)
        Me.Build_type_mst2TableAdapter.Fill(Me.MoneyDataSet.build_type_mst2)
        Me.Change1_mstTableAdapter.Fill(Me.MoneyDataSet.change1_mst)
        ' The change_mst and prepara_mst series go into DataSet1 while the other masters here go
        ' into MoneyDataSet, so a control bound to one of them must use DataSet1.
        Me.Change_mstTableAdapter.Fill(Me.DataSet1.change_mst)
        Me.Change_mst1TableAdapter.Fill(Me.DataSet1.change_mst1)
        Me.Change_mst2TableAdapter.Fill(Me.DataSet1.change_mst2)
        Me.Change_mst3TableAdapter.Fill(Me.DataSet1.change_mst3)
        Me.Change_mst4TableAdapter.Fill(Me.DataSet1.change_mst4)
        Me.Change_mst5TableAdapter.Fill(Me.DataSet1.change_mst5)
        Me.Change_mst6TableAdapter.Fill(Me.DataSet1.change_mst6)
        Me.Change_mst7TableAdapter.Fill(Me.DataSet1.change_mst7)
        Me.Change_mst8TableAdapter.Fill(Me.DataSet1.change_mst8)
        Me.Da_type_mstTableAdapter.Fill(Me.MoneyDataSet.da_type_mst)
        Me.Hc_type_mstTableAdapter.Fill(Me.MoneyDataSet.hc_type_mst)
        Me.Hh_item_mstTableAdapter.Fill(Me.MoneyDataSet.hh_item_mst)
        Me.House_inv_mstTableAdapter.Fill(Me.MoneyDataSet.house_inv_mst)
        Me.House_rep_mstTableAdapter.Fill(Me.MoneyDataSet.house_rep_mst)
        Me.If_sel_mstTableAdapter.Fill(Me.MoneyDataSet.if_sel_mst)
        Me.Li_tax_mstTableAdapter.Fill(Me.MoneyDataSet.li_tax_mst)
        Me.Li_type_mstTableAdapter.Fill(Me.MoneyDataSet.li_type_mst)
        Me.Move_num_mstTableAdapter.Fill(Me.MoneyDataSet.move_num_mst)
        Me.Prepara_mstTableAdapter.Fill(Me.DataSet1.prepara_mst)
        Me.Prepara_mst1TableAdapter.Fill(Me.DataSet1.prepara_mst1)
        Me.Prepara_mst2TableAdapter.Fill(Me.DataSet1.prepara_mst2)
        Me.Prepara_mst3TableAdapter.Fill(Me.DataSet1.prepara_mst3)
        Me.Prepara_mst4TableAdapter.Fill(Me.DataSet1.prepara_mst4)
        Me.Prepara_mst5TableAdapter.Fill(Me.DataSet1.prepara_mst5)
        Me.Prepara_mst6TableAdapter.Fill(Me.DataSet1.prepara_mst6)
        Me.Prepara_mst7TableAdapter.Fill(Me.DataSet1.prepara_mst7)
        Me.Re_interd_mstTableAdapter.Fill(Me.MoneyDataSet.re_interd_mst)
        Me.Relation_mstTableAdapter.Fill(Me.MoneyDataSet.relation_mst)
        Me.Repayment_mstTableAdapter.Fill(Me.MoneyDataSet.repayment_mst)
        Me.Sex_mstTableAdapter.Fill(Me.MoneyDataSet.sex_mst)
        Me.Tmp_income_mstTableAdapter.Fill(Me.MoneyDataSet.tmp_income_mst)
        Me.Yesno_mstTableAdapter.Fill(Me.MoneyDataSet.yesno_mst)

        'プロフィール
        Me.Fam_pat_tbl_f1TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl_f1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
        ' Every plan fill repeats the same two CType conversions; empty or non-numeric text in
        ' either box throws InvalidCastException and stops the load before the emergency tables,
        ' tab_status and the rest run.
        Me.Fam_stru_tblTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

        'もしもの時（本人万が一、配偶者万が一、本人就労不能、配偶者就労不能）の合計・変更・チェック
        Me.Emergency_pat_tblTableAdapter.Fill(Me.MoneyDataSet.emergency_pat_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
        ' The four emergency tables use the same family and pattern keys as the profile tables, so
        ' all of them describe the same plan.
        Me.Emergency_pat_tbl1TableAdapter.Fill(Me.MoneyDataSet.emergency_pat_tbl1, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
        Me.Emergency_pat_tbl2TableAdapter.Fill(Me.MoneyDataSet.emergency_pat_tbl2, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
        Me.Emergency_pat_tbl3TableAdapter.Fill(Me.MoneyDataSet.emergency_pat_tbl3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

        '入力の無いタブを外し、家族のアイコンを表示し、プランのチェックボックスをつなぐ
        tab_status()
        ' tab_status, family_status_list and SetAll_Click run only after every fill, so anything
        ' they read from the datasets is already loaded for the chosen family and pattern.
        family_status_list()
        SetAll_Click(Me)
    End Sub

    'Mono の Validate は何もしないので、離れる入力欄の値をデータに書き込む（MonoForms 参照）
    Public Shadows Function Validate() As Boolean
        ' Shadows hides Form.Validate only for calls made through a Form1 reference; code that
        ' calls Validate through a Form or ContainerControl reference still reaches the base
        ' method, not ValidateEntered.
        Return ValidateEntered(Me)
    End Function

End Class
