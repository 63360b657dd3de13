' Sets up the form on load by running Adjust on it, creating the Common and cals helpers, passing
' child_edu_panel to FormCk, and filling the master tables of DataSet1 before loading
' eme_chi_edu_tbl rows into MoneyDataSet.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

#Region "Private Load"
    Private Sub Form8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Adjust(Me)
        obj = New Common
        cals = New cals
        Call obj.FormCk(child_edu_panel)
        Me.Area_mstTableAdapter.Fill(Me.DataSet1.area_mst)
        Me.Collenge_mstTableAdapter.Fill(Me.DataSet1.collenge_mst)
        Me.Study_mstTableAdapter.Fill(Me.DataSet1.study_mst)
        Me.School_mstTableAdapter.Fill(Me.DataSet1.school_mst)
        Me.School_mst3TableAdapter.Fill(Me.DataSet1.school_mst3)
        Me.School_mst2TableAdapter.Fill(Me.DataSet1.school_mst2)
        Me.School_mst1TableAdapter.Fill(Me.DataSet1.school_mst1)
        ' CInt throws if any of these four text boxes is empty or not numeric, so they must hold
        ' numbers before load; their values select which rows are filled.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
    End Sub
#End Region
End Class
