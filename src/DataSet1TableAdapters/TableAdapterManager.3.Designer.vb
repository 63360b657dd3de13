Namespace DataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As DataSet1, ByVal allAddedRows As System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._school_mst_me7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_seTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_seTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_me4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_me4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_meTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_me.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_meTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst1_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst1_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst2_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst2_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst6_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst6_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst6_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst7_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst7_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst7_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst5_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst5_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst5_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst3_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst3_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst4_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst4_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst4_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst1_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst1_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst2_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst2_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst6_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst6_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst6_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst7_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst7_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst7_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst5_5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst5_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst5_5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst3_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst3_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst4_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst4_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst4_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_siTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_siTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_si1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_si1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_si1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_se7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_se7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_se7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_miTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_miTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_mi6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_mi6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_mi6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mst1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mst1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2_7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2_7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2_5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2_5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2_6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2_6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3_6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3_6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3_7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3_7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3_5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3_5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1_5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1_5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1_6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1_6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1_7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1_7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mst3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mst3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mst4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mst4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mst2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mst2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mstTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mstTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mst1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mst1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mstTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mstTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mstTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mstTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mst7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mst7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mst5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mst5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._prepara_mst6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.prepara_mst6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._prepara_mst6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst8TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst8TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst9TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst9.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst9TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst11TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst11.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst11TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst10TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst10.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst10TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._change_mst5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.change_mst5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._change_mst5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst7TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst7TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst5TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst5TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst6TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst6TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mstTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mstTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mstTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mstTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mstTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mstTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._collenge_mstTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.collenge_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._collenge_mstTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._yubin_tblTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.yubin_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._yubin_tblTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._school_mst3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.school_mst3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._school_mst3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst6_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst6_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst6_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst5_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst5_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst5_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst7_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst7_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst7_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst1_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst1_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst2_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst2_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst4_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst4_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst4_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst3_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst3_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._study_mst6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.study_mst6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._study_mst6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst6_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst6_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst6_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst7_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst7_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst7_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst5_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst5_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst5_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst3_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst3_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst4_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst4_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst3_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst3_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst4_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst4_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst2_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst2_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst1_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst1_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst2_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst2_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst3_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst3_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst4_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst4_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst2_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst2_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst1_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst1_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst1_2TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst1_2TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst7_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst7_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst7_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst5_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst5_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst5_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sch_status_mst6_1TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sch_status_mst6_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sch_status_mst6_1TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst7_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst7_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst7_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst6_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst6_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst6_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst7_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst7_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst7_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst5_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst5_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst5_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst6_3TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst6_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst6_3TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst2_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst2_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst1_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst1_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst3_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst3_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst5_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst5_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst5_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._area_mst4_4TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.area_mst4_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._area_mst4_4TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            Return result
        End Function
    End Class
End Namespace
