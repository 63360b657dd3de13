Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As System.Boolean)
        Me.tablechange_mst11 = CType(MyBase.Tables("change_mst11"),change_mst11DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst11) Is Nothing) Then
                Me.tablechange_mst11.InitVars
            End If
        End If
        Me.tablechange_mst10 = CType(MyBase.Tables("change_mst10"),change_mst10DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst10) Is Nothing) Then
                Me.tablechange_mst10.InitVars
            End If
        End If
        Me.tablechange_mst9 = CType(MyBase.Tables("change_mst9"),change_mst9DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst9) Is Nothing) Then
                Me.tablechange_mst9.InitVars
            End If
        End If
        Me.tablechange_mst8 = CType(MyBase.Tables("change_mst8"),change_mst8DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst8) Is Nothing) Then
                Me.tablechange_mst8.InitVars
            End If
        End If
        Me.tablechange_mst7 = CType(MyBase.Tables("change_mst7"),change_mst7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst7) Is Nothing) Then
                Me.tablechange_mst7.InitVars
            End If
        End If
        Me.tablechange_mst6 = CType(MyBase.Tables("change_mst6"),change_mst6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst6) Is Nothing) Then
                Me.tablechange_mst6.InitVars
            End If
        End If
        Me.tablechange_mst5 = CType(MyBase.Tables("change_mst5"),change_mst5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst5) Is Nothing) Then
                Me.tablechange_mst5.InitVars
            End If
        End If
        Me.tablechange_mst4 = CType(MyBase.Tables("change_mst4"),change_mst4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst4) Is Nothing) Then
                Me.tablechange_mst4.InitVars
            End If
        End If
        Me.tablechange_mst3 = CType(MyBase.Tables("change_mst3"),change_mst3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst3) Is Nothing) Then
                Me.tablechange_mst3.InitVars
            End If
        End If
        Me.tablechange_mst2 = CType(MyBase.Tables("change_mst2"),change_mst2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst2) Is Nothing) Then
                Me.tablechange_mst2.InitVars
            End If
        End If
        Me.tablechange_mst1 = CType(MyBase.Tables("change_mst1"),change_mst1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst1) Is Nothing) Then
                Me.tablechange_mst1.InitVars
            End If
        End If
        Me.tablechange_mst = CType(MyBase.Tables("change_mst"),change_mstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechange_mst) Is Nothing) Then
                Me.tablechange_mst.InitVars
            End If
        End If
        Me.tableprepara_mst1 = CType(MyBase.Tables("prepara_mst1"),prepara_mst1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst1) Is Nothing) Then
                Me.tableprepara_mst1.InitVars
            End If
        End If
        Me.tableprepara_mst2 = CType(MyBase.Tables("prepara_mst2"),prepara_mst2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst2) Is Nothing) Then
                Me.tableprepara_mst2.InitVars
            End If
        End If
        Me.tableprepara_mst3 = CType(MyBase.Tables("prepara_mst3"),prepara_mst3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst3) Is Nothing) Then
                Me.tableprepara_mst3.InitVars
            End If
        End If
        Me.tableprepara_mst4 = CType(MyBase.Tables("prepara_mst4"),prepara_mst4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst4) Is Nothing) Then
                Me.tableprepara_mst4.InitVars
            End If
        End If
        Me.tableprepara_mst5 = CType(MyBase.Tables("prepara_mst5"),prepara_mst5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst5) Is Nothing) Then
                Me.tableprepara_mst5.InitVars
            End If
        End If
        Me.tableprepara_mst6 = CType(MyBase.Tables("prepara_mst6"),prepara_mst6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst6) Is Nothing) Then
                Me.tableprepara_mst6.InitVars
            End If
        End If
        Me.tableprepara_mst7 = CType(MyBase.Tables("prepara_mst7"),prepara_mst7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst7) Is Nothing) Then
                Me.tableprepara_mst7.InitVars
            End If
        End If
        Me.tableprepara_mst = CType(MyBase.Tables("prepara_mst"),prepara_mstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprepara_mst) Is Nothing) Then
                Me.tableprepara_mst.InitVars
            End If
        End If
        Me.tablesch_status_mst = CType(MyBase.Tables("sch_status_mst"),sch_status_mstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst) Is Nothing) Then
                Me.tablesch_status_mst.InitVars
            End If
        End If
        Me.tablearea_mst = CType(MyBase.Tables("area_mst"),area_mstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst) Is Nothing) Then
                Me.tablearea_mst.InitVars
            End If
        End If
        Me.tablecollenge_mst = CType(MyBase.Tables("collenge_mst"),collenge_mstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst) Is Nothing) Then
                Me.tablecollenge_mst.InitVars
            End If
        End If
        Me.tableschool_mst = CType(MyBase.Tables("school_mst"),school_mstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst) Is Nothing) Then
                Me.tableschool_mst.InitVars
            End If
        End If
        Me.tablestudy_mst = CType(MyBase.Tables("study_mst"),study_mstDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst) Is Nothing) Then
                Me.tablestudy_mst.InitVars
            End If
        End If
        Me.tableschool_mst1 = CType(MyBase.Tables("school_mst1"),school_mst1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1) Is Nothing) Then
                Me.tableschool_mst1.InitVars
            End If
        End If
        Me.tableschool_mst2 = CType(MyBase.Tables("school_mst2"),school_mst2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2) Is Nothing) Then
                Me.tableschool_mst2.InitVars
            End If
        End If
        Me.tableschool_mst3 = CType(MyBase.Tables("school_mst3"),school_mst3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3) Is Nothing) Then
                Me.tableschool_mst3.InitVars
            End If
        End If
        Me.tableyubin_tbl = CType(MyBase.Tables("yubin_tbl"),yubin_tblDataTable)
        If (initTable = true) Then
            If (Not (Me.tableyubin_tbl) Is Nothing) Then
                Me.tableyubin_tbl.InitVars
            End If
        End If
        Me.tablesch_status_mst1 = CType(MyBase.Tables("sch_status_mst1"),sch_status_mst1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst1) Is Nothing) Then
                Me.tablesch_status_mst1.InitVars
            End If
        End If
        Me.tablesch_status_mst2 = CType(MyBase.Tables("sch_status_mst2"),sch_status_mst2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst2) Is Nothing) Then
                Me.tablesch_status_mst2.InitVars
            End If
        End If
        Me.tablesch_status_mst3 = CType(MyBase.Tables("sch_status_mst3"),sch_status_mst3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst3) Is Nothing) Then
                Me.tablesch_status_mst3.InitVars
            End If
        End If
        Me.tablesch_status_mst4 = CType(MyBase.Tables("sch_status_mst4"),sch_status_mst4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst4) Is Nothing) Then
                Me.tablesch_status_mst4.InitVars
            End If
        End If
        Me.tablesch_status_mst5 = CType(MyBase.Tables("sch_status_mst5"),sch_status_mst5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst5) Is Nothing) Then
                Me.tablesch_status_mst5.InitVars
            End If
        End If
        Me.tablesch_status_mst6 = CType(MyBase.Tables("sch_status_mst6"),sch_status_mst6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst6) Is Nothing) Then
                Me.tablesch_status_mst6.InitVars
            End If
        End If
        Me.tablesch_status_mst7 = CType(MyBase.Tables("sch_status_mst7"),sch_status_mst7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst7) Is Nothing) Then
                Me.tablesch_status_mst7.InitVars
            End If
        End If
        Me.tablestudy_mst1 = CType(MyBase.Tables("study_mst1"),study_mst1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst1) Is Nothing) Then
                Me.tablestudy_mst1.InitVars
            End If
        End If
        Me.tablestudy_mst2 = CType(MyBase.Tables("study_mst2"),study_mst2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst2) Is Nothing) Then
                Me.tablestudy_mst2.InitVars
            End If
        End If
        Me.tablestudy_mst3 = CType(MyBase.Tables("study_mst3"),study_mst3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst3) Is Nothing) Then
                Me.tablestudy_mst3.InitVars
            End If
        End If
        Me.tablestudy_mst4 = CType(MyBase.Tables("study_mst4"),study_mst4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst4) Is Nothing) Then
                Me.tablestudy_mst4.InitVars
            End If
        End If
        Me.tablestudy_mst5 = CType(MyBase.Tables("study_mst5"),study_mst5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst5) Is Nothing) Then
                Me.tablestudy_mst5.InitVars
            End If
        End If
        Me.tablestudy_mst6 = CType(MyBase.Tables("study_mst6"),study_mst6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst6) Is Nothing) Then
                Me.tablestudy_mst6.InitVars
            End If
        End If
        Me.tablestudy_mst7 = CType(MyBase.Tables("study_mst7"),study_mst7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst7) Is Nothing) Then
                Me.tablestudy_mst7.InitVars
            End If
        End If
        Me.tablearea_mst1 = CType(MyBase.Tables("area_mst1"),area_mst1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst1) Is Nothing) Then
                Me.tablearea_mst1.InitVars
            End If
        End If
        Me.tablearea_mst2 = CType(MyBase.Tables("area_mst2"),area_mst2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst2) Is Nothing) Then
                Me.tablearea_mst2.InitVars
            End If
        End If
        Me.tablearea_mst3 = CType(MyBase.Tables("area_mst3"),area_mst3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst3) Is Nothing) Then
                Me.tablearea_mst3.InitVars
            End If
        End If
        Me.tablearea_mst4 = CType(MyBase.Tables("area_mst4"),area_mst4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst4) Is Nothing) Then
                Me.tablearea_mst4.InitVars
            End If
        End If
        Me.tablearea_mst5 = CType(MyBase.Tables("area_mst5"),area_mst5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst5) Is Nothing) Then
                Me.tablearea_mst5.InitVars
            End If
        End If
        Me.tablearea_mst6 = CType(MyBase.Tables("area_mst6"),area_mst6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst6) Is Nothing) Then
                Me.tablearea_mst6.InitVars
            End If
        End If
        Me.tablearea_mst7 = CType(MyBase.Tables("area_mst7"),area_mst7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst7) Is Nothing) Then
                Me.tablearea_mst7.InitVars
            End If
        End If
        Me.tablecollenge_mst1 = CType(MyBase.Tables("collenge_mst1"),collenge_mst1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst1) Is Nothing) Then
                Me.tablecollenge_mst1.InitVars
            End If
        End If
        Me.tablecollenge_mst2 = CType(MyBase.Tables("collenge_mst2"),collenge_mst2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst2) Is Nothing) Then
                Me.tablecollenge_mst2.InitVars
            End If
        End If
        Me.tablecollenge_mst3 = CType(MyBase.Tables("collenge_mst3"),collenge_mst3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst3) Is Nothing) Then
                Me.tablecollenge_mst3.InitVars
            End If
        End If
        Me.tablecollenge_mst4 = CType(MyBase.Tables("collenge_mst4"),collenge_mst4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst4) Is Nothing) Then
                Me.tablecollenge_mst4.InitVars
            End If
        End If
        Me.tablecollenge_mst5 = CType(MyBase.Tables("collenge_mst5"),collenge_mst5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst5) Is Nothing) Then
                Me.tablecollenge_mst5.InitVars
            End If
        End If
        Me.tablecollenge_mst6 = CType(MyBase.Tables("collenge_mst6"),collenge_mst6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst6) Is Nothing) Then
                Me.tablecollenge_mst6.InitVars
            End If
        End If
        Me.tablecollenge_mst7 = CType(MyBase.Tables("collenge_mst7"),collenge_mst7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst7) Is Nothing) Then
                Me.tablecollenge_mst7.InitVars
            End If
        End If
        Me.tableschool_mst_1 = CType(MyBase.Tables("school_mst_1"),school_mst_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_1) Is Nothing) Then
                Me.tableschool_mst_1.InitVars
            End If
        End If
        Me.tableschool_mst_2 = CType(MyBase.Tables("school_mst_2"),school_mst_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_2) Is Nothing) Then
                Me.tableschool_mst_2.InitVars
            End If
        End If
        Me.tableschool_mst_3 = CType(MyBase.Tables("school_mst_3"),school_mst_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_3) Is Nothing) Then
                Me.tableschool_mst_3.InitVars
            End If
        End If
        Me.tableschool_mst_4 = CType(MyBase.Tables("school_mst_4"),school_mst_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_4) Is Nothing) Then
                Me.tableschool_mst_4.InitVars
            End If
        End If
        Me.tableschool_mst_5 = CType(MyBase.Tables("school_mst_5"),school_mst_5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_5) Is Nothing) Then
                Me.tableschool_mst_5.InitVars
            End If
        End If
        Me.tableschool_mst_6 = CType(MyBase.Tables("school_mst_6"),school_mst_6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_6) Is Nothing) Then
                Me.tableschool_mst_6.InitVars
            End If
        End If
        Me.tableschool_mst_7 = CType(MyBase.Tables("school_mst_7"),school_mst_7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_7) Is Nothing) Then
                Me.tableschool_mst_7.InitVars
            End If
        End If
        Me.tableschool_mst1_1 = CType(MyBase.Tables("school_mst1_1"),school_mst1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1_1) Is Nothing) Then
                Me.tableschool_mst1_1.InitVars
            End If
        End If
        Me.tableschool_mst1_2 = CType(MyBase.Tables("school_mst1_2"),school_mst1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1_2) Is Nothing) Then
                Me.tableschool_mst1_2.InitVars
            End If
        End If
        Me.tableschool_mst1_3 = CType(MyBase.Tables("school_mst1_3"),school_mst1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1_3) Is Nothing) Then
                Me.tableschool_mst1_3.InitVars
            End If
        End If
        Me.tableschool_mst1_4 = CType(MyBase.Tables("school_mst1_4"),school_mst1_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1_4) Is Nothing) Then
                Me.tableschool_mst1_4.InitVars
            End If
        End If
        Me.tableschool_mst1_5 = CType(MyBase.Tables("school_mst1_5"),school_mst1_5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1_5) Is Nothing) Then
                Me.tableschool_mst1_5.InitVars
            End If
        End If
        Me.tableschool_mst1_6 = CType(MyBase.Tables("school_mst1_6"),school_mst1_6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1_6) Is Nothing) Then
                Me.tableschool_mst1_6.InitVars
            End If
        End If
        Me.tableschool_mst1_7 = CType(MyBase.Tables("school_mst1_7"),school_mst1_7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst1_7) Is Nothing) Then
                Me.tableschool_mst1_7.InitVars
            End If
        End If
        Me.tableschool_mst2_1 = CType(MyBase.Tables("school_mst2_1"),school_mst2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2_1) Is Nothing) Then
                Me.tableschool_mst2_1.InitVars
            End If
        End If
        Me.tableschool_mst2_2 = CType(MyBase.Tables("school_mst2_2"),school_mst2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2_2) Is Nothing) Then
                Me.tableschool_mst2_2.InitVars
            End If
        End If
        Me.tableschool_mst2_3 = CType(MyBase.Tables("school_mst2_3"),school_mst2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2_3) Is Nothing) Then
                Me.tableschool_mst2_3.InitVars
            End If
        End If
        Me.tableschool_mst2_4 = CType(MyBase.Tables("school_mst2_4"),school_mst2_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2_4) Is Nothing) Then
                Me.tableschool_mst2_4.InitVars
            End If
        End If
        Me.tableschool_mst2_5 = CType(MyBase.Tables("school_mst2_5"),school_mst2_5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2_5) Is Nothing) Then
                Me.tableschool_mst2_5.InitVars
            End If
        End If
        Me.tableschool_mst2_6 = CType(MyBase.Tables("school_mst2_6"),school_mst2_6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2_6) Is Nothing) Then
                Me.tableschool_mst2_6.InitVars
            End If
        End If
        Me.tableschool_mst2_7 = CType(MyBase.Tables("school_mst2_7"),school_mst2_7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst2_7) Is Nothing) Then
                Me.tableschool_mst2_7.InitVars
            End If
        End If
        Me.tableschool_mst3_1 = CType(MyBase.Tables("school_mst3_1"),school_mst3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3_1) Is Nothing) Then
                Me.tableschool_mst3_1.InitVars
            End If
        End If
        Me.tableschool_mst3_2 = CType(MyBase.Tables("school_mst3_2"),school_mst3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3_2) Is Nothing) Then
                Me.tableschool_mst3_2.InitVars
            End If
        End If
        Me.tableschool_mst3_3 = CType(MyBase.Tables("school_mst3_3"),school_mst3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3_3) Is Nothing) Then
                Me.tableschool_mst3_3.InitVars
            End If
        End If
        Me.tableschool_mst3_4 = CType(MyBase.Tables("school_mst3_4"),school_mst3_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3_4) Is Nothing) Then
                Me.tableschool_mst3_4.InitVars
            End If
        End If
        Me.tableschool_mst3_5 = CType(MyBase.Tables("school_mst3_5"),school_mst3_5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3_5) Is Nothing) Then
                Me.tableschool_mst3_5.InitVars
            End If
        End If
        Me.tableschool_mst3_6 = CType(MyBase.Tables("school_mst3_6"),school_mst3_6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3_6) Is Nothing) Then
                Me.tableschool_mst3_6.InitVars
            End If
        End If
        Me.tableschool_mst3_7 = CType(MyBase.Tables("school_mst3_7"),school_mst3_7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst3_7) Is Nothing) Then
                Me.tableschool_mst3_7.InitVars
            End If
        End If
        Me.tablearea_mst_1 = CType(MyBase.Tables("area_mst_1"),area_mst_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst_1) Is Nothing) Then
                Me.tablearea_mst_1.InitVars
            End If
        End If
        Me.tablearea_mst1_1 = CType(MyBase.Tables("area_mst1_1"),area_mst1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst1_1) Is Nothing) Then
                Me.tablearea_mst1_1.InitVars
            End If
        End If
        Me.tablearea_mst2_1 = CType(MyBase.Tables("area_mst2_1"),area_mst2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst2_1) Is Nothing) Then
                Me.tablearea_mst2_1.InitVars
            End If
        End If
        Me.tablearea_mst3_1 = CType(MyBase.Tables("area_mst3_1"),area_mst3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst3_1) Is Nothing) Then
                Me.tablearea_mst3_1.InitVars
            End If
        End If
        Me.tablearea_mst4_1 = CType(MyBase.Tables("area_mst4_1"),area_mst4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst4_1) Is Nothing) Then
                Me.tablearea_mst4_1.InitVars
            End If
        End If
        Me.tablearea_mst5_1 = CType(MyBase.Tables("area_mst5_1"),area_mst5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst5_1) Is Nothing) Then
                Me.tablearea_mst5_1.InitVars
            End If
        End If
        Me.tablearea_mst6_1 = CType(MyBase.Tables("area_mst6_1"),area_mst6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst6_1) Is Nothing) Then
                Me.tablearea_mst6_1.InitVars
            End If
        End If
        Me.tablearea_mst7_1 = CType(MyBase.Tables("area_mst7_1"),area_mst7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst7_1) Is Nothing) Then
                Me.tablearea_mst7_1.InitVars
            End If
        End If
        Me.tablearea_mst_2 = CType(MyBase.Tables("area_mst_2"),area_mst_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst_2) Is Nothing) Then
                Me.tablearea_mst_2.InitVars
            End If
        End If
        Me.tablearea_mst1_2 = CType(MyBase.Tables("area_mst1_2"),area_mst1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst1_2) Is Nothing) Then
                Me.tablearea_mst1_2.InitVars
            End If
        End If
        Me.tablearea_mst2_2 = CType(MyBase.Tables("area_mst2_2"),area_mst2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst2_2) Is Nothing) Then
                Me.tablearea_mst2_2.InitVars
            End If
        End If
        Me.tablearea_mst3_2 = CType(MyBase.Tables("area_mst3_2"),area_mst3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst3_2) Is Nothing) Then
                Me.tablearea_mst3_2.InitVars
            End If
        End If
        Me.tablearea_mst4_2 = CType(MyBase.Tables("area_mst4_2"),area_mst4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst4_2) Is Nothing) Then
                Me.tablearea_mst4_2.InitVars
            End If
        End If
        Me.tablearea_mst5_2 = CType(MyBase.Tables("area_mst5_2"),area_mst5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst5_2) Is Nothing) Then
                Me.tablearea_mst5_2.InitVars
            End If
        End If
        Me.tablearea_mst6_2 = CType(MyBase.Tables("area_mst6_2"),area_mst6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst6_2) Is Nothing) Then
                Me.tablearea_mst6_2.InitVars
            End If
        End If
        Me.tablearea_mst7_2 = CType(MyBase.Tables("area_mst7_2"),area_mst7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst7_2) Is Nothing) Then
                Me.tablearea_mst7_2.InitVars
            End If
        End If
        Me.tablearea_mst_3 = CType(MyBase.Tables("area_mst_3"),area_mst_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst_3) Is Nothing) Then
                Me.tablearea_mst_3.InitVars
            End If
        End If
        Me.tablearea_mst1_3 = CType(MyBase.Tables("area_mst1_3"),area_mst1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst1_3) Is Nothing) Then
                Me.tablearea_mst1_3.InitVars
            End If
        End If
        Me.tablearea_mst2_3 = CType(MyBase.Tables("area_mst2_3"),area_mst2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst2_3) Is Nothing) Then
                Me.tablearea_mst2_3.InitVars
            End If
        End If
        Me.tablearea_mst3_3 = CType(MyBase.Tables("area_mst3_3"),area_mst3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst3_3) Is Nothing) Then
                Me.tablearea_mst3_3.InitVars
            End If
        End If
        Me.tablearea_mst4_3 = CType(MyBase.Tables("area_mst4_3"),area_mst4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst4_3) Is Nothing) Then
                Me.tablearea_mst4_3.InitVars
            End If
        End If
        Me.tablearea_mst5_3 = CType(MyBase.Tables("area_mst5_3"),area_mst5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst5_3) Is Nothing) Then
                Me.tablearea_mst5_3.InitVars
            End If
        End If
        Me.tablearea_mst6_3 = CType(MyBase.Tables("area_mst6_3"),area_mst6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst6_3) Is Nothing) Then
                Me.tablearea_mst6_3.InitVars
            End If
        End If
        Me.tablearea_mst7_3 = CType(MyBase.Tables("area_mst7_3"),area_mst7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst7_3) Is Nothing) Then
                Me.tablearea_mst7_3.InitVars
            End If
        End If
        Me.tablearea_mst7_4 = CType(MyBase.Tables("area_mst7_4"),area_mst7_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst7_4) Is Nothing) Then
                Me.tablearea_mst7_4.InitVars
            End If
        End If
        Me.tablearea_mst6_4 = CType(MyBase.Tables("area_mst6_4"),area_mst6_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst6_4) Is Nothing) Then
                Me.tablearea_mst6_4.InitVars
            End If
        End If
        Me.tablearea_mst5_4 = CType(MyBase.Tables("area_mst5_4"),area_mst5_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst5_4) Is Nothing) Then
                Me.tablearea_mst5_4.InitVars
            End If
        End If
        Me.tablearea_mst4_4 = CType(MyBase.Tables("area_mst4_4"),area_mst4_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst4_4) Is Nothing) Then
                Me.tablearea_mst4_4.InitVars
            End If
        End If
        Me.tablearea_mst3_4 = CType(MyBase.Tables("area_mst3_4"),area_mst3_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst3_4) Is Nothing) Then
                Me.tablearea_mst3_4.InitVars
            End If
        End If
        Me.tablearea_mst2_4 = CType(MyBase.Tables("area_mst2_4"),area_mst2_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst2_4) Is Nothing) Then
                Me.tablearea_mst2_4.InitVars
            End If
        End If
        Me.tablearea_mst1_4 = CType(MyBase.Tables("area_mst1_4"),area_mst1_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst1_4) Is Nothing) Then
                Me.tablearea_mst1_4.InitVars
            End If
        End If
        Me.tablearea_mst_4 = CType(MyBase.Tables("area_mst_4"),area_mst_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablearea_mst_4) Is Nothing) Then
                Me.tablearea_mst_4.InitVars
            End If
        End If
        Me.tablesch_status_mst_1 = CType(MyBase.Tables("sch_status_mst_1"),sch_status_mst_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst_1) Is Nothing) Then
                Me.tablesch_status_mst_1.InitVars
            End If
        End If
        Me.tablesch_status_mst1_1 = CType(MyBase.Tables("sch_status_mst1_1"),sch_status_mst1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst1_1) Is Nothing) Then
                Me.tablesch_status_mst1_1.InitVars
            End If
        End If
        Me.tablesch_status_mst2_1 = CType(MyBase.Tables("sch_status_mst2_1"),sch_status_mst2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst2_1) Is Nothing) Then
                Me.tablesch_status_mst2_1.InitVars
            End If
        End If
        Me.tablesch_status_mst3_1 = CType(MyBase.Tables("sch_status_mst3_1"),sch_status_mst3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst3_1) Is Nothing) Then
                Me.tablesch_status_mst3_1.InitVars
            End If
        End If
        Me.tablesch_status_mst4_1 = CType(MyBase.Tables("sch_status_mst4_1"),sch_status_mst4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst4_1) Is Nothing) Then
                Me.tablesch_status_mst4_1.InitVars
            End If
        End If
        Me.tablesch_status_mst5_1 = CType(MyBase.Tables("sch_status_mst5_1"),sch_status_mst5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst5_1) Is Nothing) Then
                Me.tablesch_status_mst5_1.InitVars
            End If
        End If
        Me.tablesch_status_mst6_1 = CType(MyBase.Tables("sch_status_mst6_1"),sch_status_mst6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst6_1) Is Nothing) Then
                Me.tablesch_status_mst6_1.InitVars
            End If
        End If
        Me.tablesch_status_mst7_1 = CType(MyBase.Tables("sch_status_mst7_1"),sch_status_mst7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst7_1) Is Nothing) Then
                Me.tablesch_status_mst7_1.InitVars
            End If
        End If
        Me.tablesch_status_mst_2 = CType(MyBase.Tables("sch_status_mst_2"),sch_status_mst_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst_2) Is Nothing) Then
                Me.tablesch_status_mst_2.InitVars
            End If
        End If
        Me.tablesch_status_mst1_2 = CType(MyBase.Tables("sch_status_mst1_2"),sch_status_mst1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst1_2) Is Nothing) Then
                Me.tablesch_status_mst1_2.InitVars
            End If
        End If
        Me.tablesch_status_mst2_2 = CType(MyBase.Tables("sch_status_mst2_2"),sch_status_mst2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst2_2) Is Nothing) Then
                Me.tablesch_status_mst2_2.InitVars
            End If
        End If
        Me.tablesch_status_mst3_2 = CType(MyBase.Tables("sch_status_mst3_2"),sch_status_mst3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst3_2) Is Nothing) Then
                Me.tablesch_status_mst3_2.InitVars
            End If
        End If
        Me.tablesch_status_mst4_2 = CType(MyBase.Tables("sch_status_mst4_2"),sch_status_mst4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst4_2) Is Nothing) Then
                Me.tablesch_status_mst4_2.InitVars
            End If
        End If
        Me.tablesch_status_mst5_2 = CType(MyBase.Tables("sch_status_mst5_2"),sch_status_mst5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst5_2) Is Nothing) Then
                Me.tablesch_status_mst5_2.InitVars
            End If
        End If
        Me.tablesch_status_mst6_2 = CType(MyBase.Tables("sch_status_mst6_2"),sch_status_mst6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst6_2) Is Nothing) Then
                Me.tablesch_status_mst6_2.InitVars
            End If
        End If
        Me.tablesch_status_mst7_2 = CType(MyBase.Tables("sch_status_mst7_2"),sch_status_mst7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst7_2) Is Nothing) Then
                Me.tablesch_status_mst7_2.InitVars
            End If
        End If
        Me.tablesch_status_mst7_3 = CType(MyBase.Tables("sch_status_mst7_3"),sch_status_mst7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst7_3) Is Nothing) Then
                Me.tablesch_status_mst7_3.InitVars
            End If
        End If
        Me.tablesch_status_mst6_3 = CType(MyBase.Tables("sch_status_mst6_3"),sch_status_mst6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst6_3) Is Nothing) Then
                Me.tablesch_status_mst6_3.InitVars
            End If
        End If
        Me.tablesch_status_mst5_3 = CType(MyBase.Tables("sch_status_mst5_3"),sch_status_mst5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst5_3) Is Nothing) Then
                Me.tablesch_status_mst5_3.InitVars
            End If
        End If
        Me.tablesch_status_mst4_3 = CType(MyBase.Tables("sch_status_mst4_3"),sch_status_mst4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst4_3) Is Nothing) Then
                Me.tablesch_status_mst4_3.InitVars
            End If
        End If
        Me.tablesch_status_mst3_3 = CType(MyBase.Tables("sch_status_mst3_3"),sch_status_mst3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst3_3) Is Nothing) Then
                Me.tablesch_status_mst3_3.InitVars
            End If
        End If
        Me.tablesch_status_mst2_3 = CType(MyBase.Tables("sch_status_mst2_3"),sch_status_mst2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst2_3) Is Nothing) Then
                Me.tablesch_status_mst2_3.InitVars
            End If
        End If
        Me.tablesch_status_mst1_3 = CType(MyBase.Tables("sch_status_mst1_3"),sch_status_mst1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst1_3) Is Nothing) Then
                Me.tablesch_status_mst1_3.InitVars
            End If
        End If
        Me.tablesch_status_mst_3 = CType(MyBase.Tables("sch_status_mst_3"),sch_status_mst_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst_3) Is Nothing) Then
                Me.tablesch_status_mst_3.InitVars
            End If
        End If
        Me.tablesch_status_mst7_4 = CType(MyBase.Tables("sch_status_mst7_4"),sch_status_mst7_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst7_4) Is Nothing) Then
                Me.tablesch_status_mst7_4.InitVars
            End If
        End If
        Me.tablesch_status_mst6_4 = CType(MyBase.Tables("sch_status_mst6_4"),sch_status_mst6_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst6_4) Is Nothing) Then
                Me.tablesch_status_mst6_4.InitVars
            End If
        End If
        Me.tablesch_status_mst5_4 = CType(MyBase.Tables("sch_status_mst5_4"),sch_status_mst5_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst5_4) Is Nothing) Then
                Me.tablesch_status_mst5_4.InitVars
            End If
        End If
        Me.tablesch_status_mst4_4 = CType(MyBase.Tables("sch_status_mst4_4"),sch_status_mst4_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst4_4) Is Nothing) Then
                Me.tablesch_status_mst4_4.InitVars
            End If
        End If
        Me.tablesch_status_mst3_4 = CType(MyBase.Tables("sch_status_mst3_4"),sch_status_mst3_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst3_4) Is Nothing) Then
                Me.tablesch_status_mst3_4.InitVars
            End If
        End If
        Me.tablesch_status_mst2_4 = CType(MyBase.Tables("sch_status_mst2_4"),sch_status_mst2_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst2_4) Is Nothing) Then
                Me.tablesch_status_mst2_4.InitVars
            End If
        End If
        Me.tablesch_status_mst1_4 = CType(MyBase.Tables("sch_status_mst1_4"),sch_status_mst1_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst1_4) Is Nothing) Then
                Me.tablesch_status_mst1_4.InitVars
            End If
        End If
        Me.tablesch_status_mst_4 = CType(MyBase.Tables("sch_status_mst_4"),sch_status_mst_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesch_status_mst_4) Is Nothing) Then
                Me.tablesch_status_mst_4.InitVars
            End If
        End If
        Me.tablestudy_mst_1 = CType(MyBase.Tables("study_mst_1"),study_mst_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst_1) Is Nothing) Then
                Me.tablestudy_mst_1.InitVars
            End If
        End If
        Me.tablestudy_mst1_1 = CType(MyBase.Tables("study_mst1_1"),study_mst1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst1_1) Is Nothing) Then
                Me.tablestudy_mst1_1.InitVars
            End If
        End If
        Me.tablestudy_mst2_1 = CType(MyBase.Tables("study_mst2_1"),study_mst2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst2_1) Is Nothing) Then
                Me.tablestudy_mst2_1.InitVars
            End If
        End If
        Me.tablestudy_mst3_1 = CType(MyBase.Tables("study_mst3_1"),study_mst3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst3_1) Is Nothing) Then
                Me.tablestudy_mst3_1.InitVars
            End If
        End If
        Me.tablestudy_mst4_1 = CType(MyBase.Tables("study_mst4_1"),study_mst4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst4_1) Is Nothing) Then
                Me.tablestudy_mst4_1.InitVars
            End If
        End If
        Me.tablestudy_mst5_1 = CType(MyBase.Tables("study_mst5_1"),study_mst5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst5_1) Is Nothing) Then
                Me.tablestudy_mst5_1.InitVars
            End If
        End If
        Me.tablestudy_mst6_1 = CType(MyBase.Tables("study_mst6_1"),study_mst6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst6_1) Is Nothing) Then
                Me.tablestudy_mst6_1.InitVars
            End If
        End If
        Me.tablestudy_mst7_1 = CType(MyBase.Tables("study_mst7_1"),study_mst7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst7_1) Is Nothing) Then
                Me.tablestudy_mst7_1.InitVars
            End If
        End If
        Me.tablestudy_mst7_2 = CType(MyBase.Tables("study_mst7_2"),study_mst7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst7_2) Is Nothing) Then
                Me.tablestudy_mst7_2.InitVars
            End If
        End If
        Me.tablestudy_mst6_2 = CType(MyBase.Tables("study_mst6_2"),study_mst6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst6_2) Is Nothing) Then
                Me.tablestudy_mst6_2.InitVars
            End If
        End If
        Me.tablestudy_mst5_2 = CType(MyBase.Tables("study_mst5_2"),study_mst5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst5_2) Is Nothing) Then
                Me.tablestudy_mst5_2.InitVars
            End If
        End If
        Me.tablestudy_mst4_2 = CType(MyBase.Tables("study_mst4_2"),study_mst4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst4_2) Is Nothing) Then
                Me.tablestudy_mst4_2.InitVars
            End If
        End If
        Me.tablestudy_mst3_2 = CType(MyBase.Tables("study_mst3_2"),study_mst3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst3_2) Is Nothing) Then
                Me.tablestudy_mst3_2.InitVars
            End If
        End If
        Me.tablestudy_mst2_2 = CType(MyBase.Tables("study_mst2_2"),study_mst2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst2_2) Is Nothing) Then
                Me.tablestudy_mst2_2.InitVars
            End If
        End If
        Me.tablestudy_mst1_2 = CType(MyBase.Tables("study_mst1_2"),study_mst1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst1_2) Is Nothing) Then
                Me.tablestudy_mst1_2.InitVars
            End If
        End If
        Me.tablestudy_mst_2 = CType(MyBase.Tables("study_mst_2"),study_mst_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst_2) Is Nothing) Then
                Me.tablestudy_mst_2.InitVars
            End If
        End If
        Me.tablestudy_mst_3 = CType(MyBase.Tables("study_mst_3"),study_mst_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst_3) Is Nothing) Then
                Me.tablestudy_mst_3.InitVars
            End If
        End If
        Me.tablestudy_mst1_3 = CType(MyBase.Tables("study_mst1_3"),study_mst1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst1_3) Is Nothing) Then
                Me.tablestudy_mst1_3.InitVars
            End If
        End If
        Me.tablestudy_mst2_3 = CType(MyBase.Tables("study_mst2_3"),study_mst2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst2_3) Is Nothing) Then
                Me.tablestudy_mst2_3.InitVars
            End If
        End If
        Me.tablestudy_mst3_3 = CType(MyBase.Tables("study_mst3_3"),study_mst3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst3_3) Is Nothing) Then
                Me.tablestudy_mst3_3.InitVars
            End If
        End If
        Me.tablestudy_mst4_3 = CType(MyBase.Tables("study_mst4_3"),study_mst4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst4_3) Is Nothing) Then
                Me.tablestudy_mst4_3.InitVars
            End If
        End If
        Me.tablestudy_mst5_3 = CType(MyBase.Tables("study_mst5_3"),study_mst5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst5_3) Is Nothing) Then
                Me.tablestudy_mst5_3.InitVars
            End If
        End If
        Me.tablestudy_mst6_3 = CType(MyBase.Tables("study_mst6_3"),study_mst6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst6_3) Is Nothing) Then
                Me.tablestudy_mst6_3.InitVars
            End If
        End If
        Me.tablestudy_mst7_3 = CType(MyBase.Tables("study_mst7_3"),study_mst7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst7_3) Is Nothing) Then
                Me.tablestudy_mst7_3.InitVars
            End If
        End If
        Me.tablestudy_mst_4 = CType(MyBase.Tables("study_mst_4"),study_mst_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst_4) Is Nothing) Then
                Me.tablestudy_mst_4.InitVars
            End If
        End If
        Me.tablestudy_mst1_4 = CType(MyBase.Tables("study_mst1_4"),study_mst1_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst1_4) Is Nothing) Then
                Me.tablestudy_mst1_4.InitVars
            End If
        End If
        Me.tablestudy_mst2_4 = CType(MyBase.Tables("study_mst2_4"),study_mst2_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst2_4) Is Nothing) Then
                Me.tablestudy_mst2_4.InitVars
            End If
        End If
        Me.tablestudy_mst3_4 = CType(MyBase.Tables("study_mst3_4"),study_mst3_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst3_4) Is Nothing) Then
                Me.tablestudy_mst3_4.InitVars
            End If
        End If
        Me.tablestudy_mst4_4 = CType(MyBase.Tables("study_mst4_4"),study_mst4_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst4_4) Is Nothing) Then
                Me.tablestudy_mst4_4.InitVars
            End If
        End If
        Me.tablestudy_mst5_4 = CType(MyBase.Tables("study_mst5_4"),study_mst5_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst5_4) Is Nothing) Then
                Me.tablestudy_mst5_4.InitVars
            End If
        End If
        Me.tablestudy_mst6_4 = CType(MyBase.Tables("study_mst6_4"),study_mst6_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst6_4) Is Nothing) Then
                Me.tablestudy_mst6_4.InitVars
            End If
        End If
        Me.tablestudy_mst7_4 = CType(MyBase.Tables("study_mst7_4"),study_mst7_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestudy_mst7_4) Is Nothing) Then
                Me.tablestudy_mst7_4.InitVars
            End If
        End If
        Me.tablecollenge_mst_1 = CType(MyBase.Tables("collenge_mst_1"),collenge_mst_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst_1) Is Nothing) Then
                Me.tablecollenge_mst_1.InitVars
            End If
        End If
        Me.tablecollenge_mst1_1 = CType(MyBase.Tables("collenge_mst1_1"),collenge_mst1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst1_1) Is Nothing) Then
                Me.tablecollenge_mst1_1.InitVars
            End If
        End If
        Me.tablecollenge_mst2_1 = CType(MyBase.Tables("collenge_mst2_1"),collenge_mst2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst2_1) Is Nothing) Then
                Me.tablecollenge_mst2_1.InitVars
            End If
        End If
        Me.tablecollenge_mst3_1 = CType(MyBase.Tables("collenge_mst3_1"),collenge_mst3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst3_1) Is Nothing) Then
                Me.tablecollenge_mst3_1.InitVars
            End If
        End If
        Me.tablecollenge_mst4_1 = CType(MyBase.Tables("collenge_mst4_1"),collenge_mst4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst4_1) Is Nothing) Then
                Me.tablecollenge_mst4_1.InitVars
            End If
        End If
        Me.tablecollenge_mst5_1 = CType(MyBase.Tables("collenge_mst5_1"),collenge_mst5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst5_1) Is Nothing) Then
                Me.tablecollenge_mst5_1.InitVars
            End If
        End If
        Me.tablecollenge_mst6_1 = CType(MyBase.Tables("collenge_mst6_1"),collenge_mst6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst6_1) Is Nothing) Then
                Me.tablecollenge_mst6_1.InitVars
            End If
        End If
        Me.tablecollenge_mst7_1 = CType(MyBase.Tables("collenge_mst7_1"),collenge_mst7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst7_1) Is Nothing) Then
                Me.tablecollenge_mst7_1.InitVars
            End If
        End If
        Me.tablecollenge_mst_2 = CType(MyBase.Tables("collenge_mst_2"),collenge_mst_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst_2) Is Nothing) Then
                Me.tablecollenge_mst_2.InitVars
            End If
        End If
        Me.tablecollenge_mst1_2 = CType(MyBase.Tables("collenge_mst1_2"),collenge_mst1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst1_2) Is Nothing) Then
                Me.tablecollenge_mst1_2.InitVars
            End If
        End If
        Me.tablecollenge_mst2_2 = CType(MyBase.Tables("collenge_mst2_2"),collenge_mst2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst2_2) Is Nothing) Then
                Me.tablecollenge_mst2_2.InitVars
            End If
        End If
        Me.tablecollenge_mst3_2 = CType(MyBase.Tables("collenge_mst3_2"),collenge_mst3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst3_2) Is Nothing) Then
                Me.tablecollenge_mst3_2.InitVars
            End If
        End If
        Me.tablecollenge_mst4_2 = CType(MyBase.Tables("collenge_mst4_2"),collenge_mst4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst4_2) Is Nothing) Then
                Me.tablecollenge_mst4_2.InitVars
            End If
        End If
        Me.tablecollenge_mst5_2 = CType(MyBase.Tables("collenge_mst5_2"),collenge_mst5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst5_2) Is Nothing) Then
                Me.tablecollenge_mst5_2.InitVars
            End If
        End If
        Me.tablecollenge_mst6_2 = CType(MyBase.Tables("collenge_mst6_2"),collenge_mst6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst6_2) Is Nothing) Then
                Me.tablecollenge_mst6_2.InitVars
            End If
        End If
        Me.tablecollenge_mst7_2 = CType(MyBase.Tables("collenge_mst7_2"),collenge_mst7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst7_2) Is Nothing) Then
                Me.tablecollenge_mst7_2.InitVars
            End If
        End If
        Me.tablecollenge_mst_3 = CType(MyBase.Tables("collenge_mst_3"),collenge_mst_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst_3) Is Nothing) Then
                Me.tablecollenge_mst_3.InitVars
            End If
        End If
        Me.tablecollenge_mst1_3 = CType(MyBase.Tables("collenge_mst1_3"),collenge_mst1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst1_3) Is Nothing) Then
                Me.tablecollenge_mst1_3.InitVars
            End If
        End If
        Me.tablecollenge_mst2_3 = CType(MyBase.Tables("collenge_mst2_3"),collenge_mst2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst2_3) Is Nothing) Then
                Me.tablecollenge_mst2_3.InitVars
            End If
        End If
        Me.tablecollenge_mst3_3 = CType(MyBase.Tables("collenge_mst3_3"),collenge_mst3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst3_3) Is Nothing) Then
                Me.tablecollenge_mst3_3.InitVars
            End If
        End If
        Me.tablecollenge_mst4_3 = CType(MyBase.Tables("collenge_mst4_3"),collenge_mst4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst4_3) Is Nothing) Then
                Me.tablecollenge_mst4_3.InitVars
            End If
        End If
        Me.tablecollenge_mst5_3 = CType(MyBase.Tables("collenge_mst5_3"),collenge_mst5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst5_3) Is Nothing) Then
                Me.tablecollenge_mst5_3.InitVars
            End If
        End If
        Me.tablecollenge_mst6_3 = CType(MyBase.Tables("collenge_mst6_3"),collenge_mst6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst6_3) Is Nothing) Then
                Me.tablecollenge_mst6_3.InitVars
            End If
        End If
        Me.tablecollenge_mst7_3 = CType(MyBase.Tables("collenge_mst7_3"),collenge_mst7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst7_3) Is Nothing) Then
                Me.tablecollenge_mst7_3.InitVars
            End If
        End If
        Me.tablecollenge_mst_4 = CType(MyBase.Tables("collenge_mst_4"),collenge_mst_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst_4) Is Nothing) Then
                Me.tablecollenge_mst_4.InitVars
            End If
        End If
        Me.tablecollenge_mst1_4 = CType(MyBase.Tables("collenge_mst1_4"),collenge_mst1_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst1_4) Is Nothing) Then
                Me.tablecollenge_mst1_4.InitVars
            End If
        End If
        Me.tablecollenge_mst2_4 = CType(MyBase.Tables("collenge_mst2_4"),collenge_mst2_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst2_4) Is Nothing) Then
                Me.tablecollenge_mst2_4.InitVars
            End If
        End If
        Me.tablecollenge_mst3_4 = CType(MyBase.Tables("collenge_mst3_4"),collenge_mst3_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst3_4) Is Nothing) Then
                Me.tablecollenge_mst3_4.InitVars
            End If
        End If
        Me.tablecollenge_mst4_4 = CType(MyBase.Tables("collenge_mst4_4"),collenge_mst4_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst4_4) Is Nothing) Then
                Me.tablecollenge_mst4_4.InitVars
            End If
        End If
        Me.tablecollenge_mst5_5 = CType(MyBase.Tables("collenge_mst5_5"),collenge_mst5_5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst5_5) Is Nothing) Then
                Me.tablecollenge_mst5_5.InitVars
            End If
        End If
        Me.tablecollenge_mst6_4 = CType(MyBase.Tables("collenge_mst6_4"),collenge_mst6_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst6_4) Is Nothing) Then
                Me.tablecollenge_mst6_4.InitVars
            End If
        End If
        Me.tablecollenge_mst7_4 = CType(MyBase.Tables("collenge_mst7_4"),collenge_mst7_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecollenge_mst7_4) Is Nothing) Then
                Me.tablecollenge_mst7_4.InitVars
            End If
        End If
        Me.tableschool_mst_me = CType(MyBase.Tables("school_mst_me"),school_mst_meDataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me) Is Nothing) Then
                Me.tableschool_mst_me.InitVars
            End If
        End If
        Me.tableschool_mst_me1 = CType(MyBase.Tables("school_mst_me1"),school_mst_me1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me1) Is Nothing) Then
                Me.tableschool_mst_me1.InitVars
            End If
        End If
        Me.tableschool_mst_me2 = CType(MyBase.Tables("school_mst_me2"),school_mst_me2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me2) Is Nothing) Then
                Me.tableschool_mst_me2.InitVars
            End If
        End If
        Me.tableschool_mst_me3 = CType(MyBase.Tables("school_mst_me3"),school_mst_me3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me3) Is Nothing) Then
                Me.tableschool_mst_me3.InitVars
            End If
        End If
        Me.tableschool_mst_me4 = CType(MyBase.Tables("school_mst_me4"),school_mst_me4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me4) Is Nothing) Then
                Me.tableschool_mst_me4.InitVars
            End If
        End If
        Me.tableschool_mst_me5 = CType(MyBase.Tables("school_mst_me5"),school_mst_me5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me5) Is Nothing) Then
                Me.tableschool_mst_me5.InitVars
            End If
        End If
        Me.tableschool_mst_me6 = CType(MyBase.Tables("school_mst_me6"),school_mst_me6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me6) Is Nothing) Then
                Me.tableschool_mst_me6.InitVars
            End If
        End If
        Me.tableschool_mst_me7 = CType(MyBase.Tables("school_mst_me7"),school_mst_me7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me7) Is Nothing) Then
                Me.tableschool_mst_me7.InitVars
            End If
        End If
        Me.tableschool_mst_me_1 = CType(MyBase.Tables("school_mst_me_1"),school_mst_me_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me_1) Is Nothing) Then
                Me.tableschool_mst_me_1.InitVars
            End If
        End If
        Me.tableschool_mst_me1_1 = CType(MyBase.Tables("school_mst_me1_1"),school_mst_me1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me1_1) Is Nothing) Then
                Me.tableschool_mst_me1_1.InitVars
            End If
        End If
        Me.tableschool_mst_me2_1 = CType(MyBase.Tables("school_mst_me2_1"),school_mst_me2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me2_1) Is Nothing) Then
                Me.tableschool_mst_me2_1.InitVars
            End If
        End If
        Me.tableschool_mst_me3_1 = CType(MyBase.Tables("school_mst_me3_1"),school_mst_me3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me3_1) Is Nothing) Then
                Me.tableschool_mst_me3_1.InitVars
            End If
        End If
        Me.tableschool_mst_me4_1 = CType(MyBase.Tables("school_mst_me4_1"),school_mst_me4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me4_1) Is Nothing) Then
                Me.tableschool_mst_me4_1.InitVars
            End If
        End If
        Me.tableschool_mst_me5_1 = CType(MyBase.Tables("school_mst_me5_1"),school_mst_me5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me5_1) Is Nothing) Then
                Me.tableschool_mst_me5_1.InitVars
            End If
        End If
        Me.tableschool_mst_me6_1 = CType(MyBase.Tables("school_mst_me6_1"),school_mst_me6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me6_1) Is Nothing) Then
                Me.tableschool_mst_me6_1.InitVars
            End If
        End If
        Me.tableschool_mst_me7_1 = CType(MyBase.Tables("school_mst_me7_1"),school_mst_me7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me7_1) Is Nothing) Then
                Me.tableschool_mst_me7_1.InitVars
            End If
        End If
        Me.tableschool_mst_me_2 = CType(MyBase.Tables("school_mst_me_2"),school_mst_me_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me_2) Is Nothing) Then
                Me.tableschool_mst_me_2.InitVars
            End If
        End If
        Me.tableschool_mst_me1_2 = CType(MyBase.Tables("school_mst_me1_2"),school_mst_me1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me1_2) Is Nothing) Then
                Me.tableschool_mst_me1_2.InitVars
            End If
        End If
        Me.tableschool_mst_me2_2 = CType(MyBase.Tables("school_mst_me2_2"),school_mst_me2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me2_2) Is Nothing) Then
                Me.tableschool_mst_me2_2.InitVars
            End If
        End If
        Me.tableschool_mst_me3_2 = CType(MyBase.Tables("school_mst_me3_2"),school_mst_me3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me3_2) Is Nothing) Then
                Me.tableschool_mst_me3_2.InitVars
            End If
        End If
        Me.tableschool_mst_me4_2 = CType(MyBase.Tables("school_mst_me4_2"),school_mst_me4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me4_2) Is Nothing) Then
                Me.tableschool_mst_me4_2.InitVars
            End If
        End If
        Me.tableschool_mst_me5_2 = CType(MyBase.Tables("school_mst_me5_2"),school_mst_me5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me5_2) Is Nothing) Then
                Me.tableschool_mst_me5_2.InitVars
            End If
        End If
        Me.tableschool_mst_me6_2 = CType(MyBase.Tables("school_mst_me6_2"),school_mst_me6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me6_2) Is Nothing) Then
                Me.tableschool_mst_me6_2.InitVars
            End If
        End If
        Me.tableschool_mst_me7_2 = CType(MyBase.Tables("school_mst_me7_2"),school_mst_me7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me7_2) Is Nothing) Then
                Me.tableschool_mst_me7_2.InitVars
            End If
        End If
        Me.tableschool_mst_me_3 = CType(MyBase.Tables("school_mst_me_3"),school_mst_me_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me_3) Is Nothing) Then
                Me.tableschool_mst_me_3.InitVars
            End If
        End If
        Me.tableschool_mst_me1_3 = CType(MyBase.Tables("school_mst_me1_3"),school_mst_me1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me1_3) Is Nothing) Then
                Me.tableschool_mst_me1_3.InitVars
            End If
        End If
        Me.tableschool_mst_me2_3 = CType(MyBase.Tables("school_mst_me2_3"),school_mst_me2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me2_3) Is Nothing) Then
                Me.tableschool_mst_me2_3.InitVars
            End If
        End If
        Me.tableschool_mst_me3_3 = CType(MyBase.Tables("school_mst_me3_3"),school_mst_me3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me3_3) Is Nothing) Then
                Me.tableschool_mst_me3_3.InitVars
            End If
        End If
        Me.tableschool_mst_me4_3 = CType(MyBase.Tables("school_mst_me4_3"),school_mst_me4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me4_3) Is Nothing) Then
                Me.tableschool_mst_me4_3.InitVars
            End If
        End If
        Me.tableschool_mst_me5_3 = CType(MyBase.Tables("school_mst_me5_3"),school_mst_me5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me5_3) Is Nothing) Then
                Me.tableschool_mst_me5_3.InitVars
            End If
        End If
        Me.tableschool_mst_me6_3 = CType(MyBase.Tables("school_mst_me6_3"),school_mst_me6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me6_3) Is Nothing) Then
                Me.tableschool_mst_me6_3.InitVars
            End If
        End If
        Me.tableschool_mst_me7_3 = CType(MyBase.Tables("school_mst_me7_3"),school_mst_me7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_me7_3) Is Nothing) Then
                Me.tableschool_mst_me7_3.InitVars
            End If
        End If
        Me.tableschool_mst_se = CType(MyBase.Tables("school_mst_se"),school_mst_seDataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se) Is Nothing) Then
                Me.tableschool_mst_se.InitVars
            End If
        End If
        Me.tableschool_mst_se_1 = CType(MyBase.Tables("school_mst_se_1"),school_mst_se_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se_1) Is Nothing) Then
                Me.tableschool_mst_se_1.InitVars
            End If
        End If
        Me.tableschool_mst_se_2 = CType(MyBase.Tables("school_mst_se_2"),school_mst_se_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se_2) Is Nothing) Then
                Me.tableschool_mst_se_2.InitVars
            End If
        End If
        Me.tableschool_mst_se_3 = CType(MyBase.Tables("school_mst_se_3"),school_mst_se_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se_3) Is Nothing) Then
                Me.tableschool_mst_se_3.InitVars
            End If
        End If
        Me.tableschool_mst_se1 = CType(MyBase.Tables("school_mst_se1"),school_mst_se1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se1) Is Nothing) Then
                Me.tableschool_mst_se1.InitVars
            End If
        End If
        Me.tableschool_mst_se2 = CType(MyBase.Tables("school_mst_se2"),school_mst_se2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se2) Is Nothing) Then
                Me.tableschool_mst_se2.InitVars
            End If
        End If
        Me.tableschool_mst_se3 = CType(MyBase.Tables("school_mst_se3"),school_mst_se3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se3) Is Nothing) Then
                Me.tableschool_mst_se3.InitVars
            End If
        End If
        Me.tableschool_mst_se4 = CType(MyBase.Tables("school_mst_se4"),school_mst_se4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se4) Is Nothing) Then
                Me.tableschool_mst_se4.InitVars
            End If
        End If
        Me.tableschool_mst_se5 = CType(MyBase.Tables("school_mst_se5"),school_mst_se5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se5) Is Nothing) Then
                Me.tableschool_mst_se5.InitVars
            End If
        End If
        Me.tableschool_mst_se6 = CType(MyBase.Tables("school_mst_se6"),school_mst_se6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se6) Is Nothing) Then
                Me.tableschool_mst_se6.InitVars
            End If
        End If
        Me.tableschool_mst_se7 = CType(MyBase.Tables("school_mst_se7"),school_mst_se7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se7) Is Nothing) Then
                Me.tableschool_mst_se7.InitVars
            End If
        End If
        Me.tableschool_mst_se1_1 = CType(MyBase.Tables("school_mst_se1_1"),school_mst_se1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se1_1) Is Nothing) Then
                Me.tableschool_mst_se1_1.InitVars
            End If
        End If
        Me.tableschool_mst_se2_1 = CType(MyBase.Tables("school_mst_se2_1"),school_mst_se2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se2_1) Is Nothing) Then
                Me.tableschool_mst_se2_1.InitVars
            End If
        End If
        Me.tableschool_mst_se3_1 = CType(MyBase.Tables("school_mst_se3_1"),school_mst_se3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se3_1) Is Nothing) Then
                Me.tableschool_mst_se3_1.InitVars
            End If
        End If
        Me.tableschool_mst_se4_1 = CType(MyBase.Tables("school_mst_se4_1"),school_mst_se4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se4_1) Is Nothing) Then
                Me.tableschool_mst_se4_1.InitVars
            End If
        End If
        Me.tableschool_mst_se5_1 = CType(MyBase.Tables("school_mst_se5_1"),school_mst_se5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se5_1) Is Nothing) Then
                Me.tableschool_mst_se5_1.InitVars
            End If
        End If
        Me.tableschool_mst_se6_1 = CType(MyBase.Tables("school_mst_se6_1"),school_mst_se6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se6_1) Is Nothing) Then
                Me.tableschool_mst_se6_1.InitVars
            End If
        End If
        Me.tableschool_mst_se7_1 = CType(MyBase.Tables("school_mst_se7_1"),school_mst_se7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se7_1) Is Nothing) Then
                Me.tableschool_mst_se7_1.InitVars
            End If
        End If
        Me.tableschool_mst_se1_2 = CType(MyBase.Tables("school_mst_se1_2"),school_mst_se1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se1_2) Is Nothing) Then
                Me.tableschool_mst_se1_2.InitVars
            End If
        End If
        Me.tableschool_mst_se2_2 = CType(MyBase.Tables("school_mst_se2_2"),school_mst_se2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se2_2) Is Nothing) Then
                Me.tableschool_mst_se2_2.InitVars
            End If
        End If
        Me.tableschool_mst_se3_2 = CType(MyBase.Tables("school_mst_se3_2"),school_mst_se3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se3_2) Is Nothing) Then
                Me.tableschool_mst_se3_2.InitVars
            End If
        End If
        Me.tableschool_mst_se4_2 = CType(MyBase.Tables("school_mst_se4_2"),school_mst_se4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se4_2) Is Nothing) Then
                Me.tableschool_mst_se4_2.InitVars
            End If
        End If
        Me.tableschool_mst_se5_2 = CType(MyBase.Tables("school_mst_se5_2"),school_mst_se5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se5_2) Is Nothing) Then
                Me.tableschool_mst_se5_2.InitVars
            End If
        End If
        Me.tableschool_mst_se6_2 = CType(MyBase.Tables("school_mst_se6_2"),school_mst_se6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se6_2) Is Nothing) Then
                Me.tableschool_mst_se6_2.InitVars
            End If
        End If
        Me.tableschool_mst_se7_2 = CType(MyBase.Tables("school_mst_se7_2"),school_mst_se7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se7_2) Is Nothing) Then
                Me.tableschool_mst_se7_2.InitVars
            End If
        End If
        Me.tableschool_mst_se1_3 = CType(MyBase.Tables("school_mst_se1_3"),school_mst_se1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se1_3) Is Nothing) Then
                Me.tableschool_mst_se1_3.InitVars
            End If
        End If
        Me.tableschool_mst_se2_3 = CType(MyBase.Tables("school_mst_se2_3"),school_mst_se2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se2_3) Is Nothing) Then
                Me.tableschool_mst_se2_3.InitVars
            End If
        End If
        Me.tableschool_mst_se3_3 = CType(MyBase.Tables("school_mst_se3_3"),school_mst_se3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se3_3) Is Nothing) Then
                Me.tableschool_mst_se3_3.InitVars
            End If
        End If
        Me.tableschool_mst_se4_3 = CType(MyBase.Tables("school_mst_se4_3"),school_mst_se4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se4_3) Is Nothing) Then
                Me.tableschool_mst_se4_3.InitVars
            End If
        End If
        Me.tableschool_mst_se5_3 = CType(MyBase.Tables("school_mst_se5_3"),school_mst_se5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se5_3) Is Nothing) Then
                Me.tableschool_mst_se5_3.InitVars
            End If
        End If
        Me.tableschool_mst_se6_3 = CType(MyBase.Tables("school_mst_se6_3"),school_mst_se6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se6_3) Is Nothing) Then
                Me.tableschool_mst_se6_3.InitVars
            End If
        End If
        Me.tableschool_mst_se7_3 = CType(MyBase.Tables("school_mst_se7_3"),school_mst_se7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_se7_3) Is Nothing) Then
                Me.tableschool_mst_se7_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi = CType(MyBase.Tables("school_mst_mi"),school_mst_miDataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi) Is Nothing) Then
                Me.tableschool_mst_mi.InitVars
            End If
        End If
        Me.tableschool_mst_mi1 = CType(MyBase.Tables("school_mst_mi1"),school_mst_mi1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi1) Is Nothing) Then
                Me.tableschool_mst_mi1.InitVars
            End If
        End If
        Me.tableschool_mst_mi2 = CType(MyBase.Tables("school_mst_mi2"),school_mst_mi2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi2) Is Nothing) Then
                Me.tableschool_mst_mi2.InitVars
            End If
        End If
        Me.tableschool_mst_mi3 = CType(MyBase.Tables("school_mst_mi3"),school_mst_mi3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi3) Is Nothing) Then
                Me.tableschool_mst_mi3.InitVars
            End If
        End If
        Me.tableschool_mst_mi4 = CType(MyBase.Tables("school_mst_mi4"),school_mst_mi4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi4) Is Nothing) Then
                Me.tableschool_mst_mi4.InitVars
            End If
        End If
        Me.tableschool_mst_mi5 = CType(MyBase.Tables("school_mst_mi5"),school_mst_mi5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi5) Is Nothing) Then
                Me.tableschool_mst_mi5.InitVars
            End If
        End If
        Me.tableschool_mst_mi6 = CType(MyBase.Tables("school_mst_mi6"),school_mst_mi6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi6) Is Nothing) Then
                Me.tableschool_mst_mi6.InitVars
            End If
        End If
        Me.tableschool_mst_mi7 = CType(MyBase.Tables("school_mst_mi7"),school_mst_mi7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi7) Is Nothing) Then
                Me.tableschool_mst_mi7.InitVars
            End If
        End If
        Me.tableschool_mst_mi_1 = CType(MyBase.Tables("school_mst_mi_1"),school_mst_mi_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi_1) Is Nothing) Then
                Me.tableschool_mst_mi_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi1_1 = CType(MyBase.Tables("school_mst_mi1_1"),school_mst_mi1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi1_1) Is Nothing) Then
                Me.tableschool_mst_mi1_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi2_1 = CType(MyBase.Tables("school_mst_mi2_1"),school_mst_mi2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi2_1) Is Nothing) Then
                Me.tableschool_mst_mi2_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi4_1 = CType(MyBase.Tables("school_mst_mi4_1"),school_mst_mi4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi4_1) Is Nothing) Then
                Me.tableschool_mst_mi4_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi3_1 = CType(MyBase.Tables("school_mst_mi3_1"),school_mst_mi3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi3_1) Is Nothing) Then
                Me.tableschool_mst_mi3_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi5_1 = CType(MyBase.Tables("school_mst_mi5_1"),school_mst_mi5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi5_1) Is Nothing) Then
                Me.tableschool_mst_mi5_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi6_1 = CType(MyBase.Tables("school_mst_mi6_1"),school_mst_mi6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi6_1) Is Nothing) Then
                Me.tableschool_mst_mi6_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi7_1 = CType(MyBase.Tables("school_mst_mi7_1"),school_mst_mi7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi7_1) Is Nothing) Then
                Me.tableschool_mst_mi7_1.InitVars
            End If
        End If
        Me.tableschool_mst_mi_2 = CType(MyBase.Tables("school_mst_mi_2"),school_mst_mi_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi_2) Is Nothing) Then
                Me.tableschool_mst_mi_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi1_2 = CType(MyBase.Tables("school_mst_mi1_2"),school_mst_mi1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi1_2) Is Nothing) Then
                Me.tableschool_mst_mi1_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi2_2 = CType(MyBase.Tables("school_mst_mi2_2"),school_mst_mi2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi2_2) Is Nothing) Then
                Me.tableschool_mst_mi2_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi3_2 = CType(MyBase.Tables("school_mst_mi3_2"),school_mst_mi3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi3_2) Is Nothing) Then
                Me.tableschool_mst_mi3_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi4_2 = CType(MyBase.Tables("school_mst_mi4_2"),school_mst_mi4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi4_2) Is Nothing) Then
                Me.tableschool_mst_mi4_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi5_2 = CType(MyBase.Tables("school_mst_mi5_2"),school_mst_mi5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi5_2) Is Nothing) Then
                Me.tableschool_mst_mi5_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi6_2 = CType(MyBase.Tables("school_mst_mi6_2"),school_mst_mi6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi6_2) Is Nothing) Then
                Me.tableschool_mst_mi6_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi7_2 = CType(MyBase.Tables("school_mst_mi7_2"),school_mst_mi7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi7_2) Is Nothing) Then
                Me.tableschool_mst_mi7_2.InitVars
            End If
        End If
        Me.tableschool_mst_mi_3 = CType(MyBase.Tables("school_mst_mi_3"),school_mst_mi_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi_3) Is Nothing) Then
                Me.tableschool_mst_mi_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi1_3 = CType(MyBase.Tables("school_mst_mi1_3"),school_mst_mi1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi1_3) Is Nothing) Then
                Me.tableschool_mst_mi1_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi2_3 = CType(MyBase.Tables("school_mst_mi2_3"),school_mst_mi2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi2_3) Is Nothing) Then
                Me.tableschool_mst_mi2_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi3_3 = CType(MyBase.Tables("school_mst_mi3_3"),school_mst_mi3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi3_3) Is Nothing) Then
                Me.tableschool_mst_mi3_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi4_3 = CType(MyBase.Tables("school_mst_mi4_3"),school_mst_mi4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi4_3) Is Nothing) Then
                Me.tableschool_mst_mi4_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi5_3 = CType(MyBase.Tables("school_mst_mi5_3"),school_mst_mi5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi5_3) Is Nothing) Then
                Me.tableschool_mst_mi5_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi6_3 = CType(MyBase.Tables("school_mst_mi6_3"),school_mst_mi6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi6_3) Is Nothing) Then
                Me.tableschool_mst_mi6_3.InitVars
            End If
        End If
        Me.tableschool_mst_mi7_3 = CType(MyBase.Tables("school_mst_mi7_3"),school_mst_mi7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_mi7_3) Is Nothing) Then
                Me.tableschool_mst_mi7_3.InitVars
            End If
        End If
        Me.tableschool_mst_si = CType(MyBase.Tables("school_mst_si"),school_mst_siDataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si) Is Nothing) Then
                Me.tableschool_mst_si.InitVars
            End If
        End If
        Me.tableschool_mst_si1 = CType(MyBase.Tables("school_mst_si1"),school_mst_si1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si1) Is Nothing) Then
                Me.tableschool_mst_si1.InitVars
            End If
        End If
        Me.tableschool_mst_si2 = CType(MyBase.Tables("school_mst_si2"),school_mst_si2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si2) Is Nothing) Then
                Me.tableschool_mst_si2.InitVars
            End If
        End If
        Me.tableschool_mst_si3 = CType(MyBase.Tables("school_mst_si3"),school_mst_si3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si3) Is Nothing) Then
                Me.tableschool_mst_si3.InitVars
            End If
        End If
        Me.tableschool_mst_si4 = CType(MyBase.Tables("school_mst_si4"),school_mst_si4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si4) Is Nothing) Then
                Me.tableschool_mst_si4.InitVars
            End If
        End If
        Me.tableschool_mst_si5 = CType(MyBase.Tables("school_mst_si5"),school_mst_si5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si5) Is Nothing) Then
                Me.tableschool_mst_si5.InitVars
            End If
        End If
        Me.tableschool_mst_si6 = CType(MyBase.Tables("school_mst_si6"),school_mst_si6DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si6) Is Nothing) Then
                Me.tableschool_mst_si6.InitVars
            End If
        End If
        Me.tableschool_mst_si7 = CType(MyBase.Tables("school_mst_si7"),school_mst_si7DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si7) Is Nothing) Then
                Me.tableschool_mst_si7.InitVars
            End If
        End If
        Me.tableschool_mst_si_1 = CType(MyBase.Tables("school_mst_si_1"),school_mst_si_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si_1) Is Nothing) Then
                Me.tableschool_mst_si_1.InitVars
            End If
        End If
        Me.tableschool_mst_si1_1 = CType(MyBase.Tables("school_mst_si1_1"),school_mst_si1_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si1_1) Is Nothing) Then
                Me.tableschool_mst_si1_1.InitVars
            End If
        End If
        Me.tableschool_mst_si2_1 = CType(MyBase.Tables("school_mst_si2_1"),school_mst_si2_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si2_1) Is Nothing) Then
                Me.tableschool_mst_si2_1.InitVars
            End If
        End If
        Me.tableschool_mst_si3_1 = CType(MyBase.Tables("school_mst_si3_1"),school_mst_si3_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si3_1) Is Nothing) Then
                Me.tableschool_mst_si3_1.InitVars
            End If
        End If
        Me.tableschool_mst_si4_1 = CType(MyBase.Tables("school_mst_si4_1"),school_mst_si4_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si4_1) Is Nothing) Then
                Me.tableschool_mst_si4_1.InitVars
            End If
        End If
        Me.tableschool_mst_si5_1 = CType(MyBase.Tables("school_mst_si5_1"),school_mst_si5_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si5_1) Is Nothing) Then
                Me.tableschool_mst_si5_1.InitVars
            End If
        End If
        Me.tableschool_mst_si6_1 = CType(MyBase.Tables("school_mst_si6_1"),school_mst_si6_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si6_1) Is Nothing) Then
                Me.tableschool_mst_si6_1.InitVars
            End If
        End If
        Me.tableschool_mst_si7_1 = CType(MyBase.Tables("school_mst_si7_1"),school_mst_si7_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si7_1) Is Nothing) Then
                Me.tableschool_mst_si7_1.InitVars
            End If
        End If
        Me.tableschool_mst_si_2 = CType(MyBase.Tables("school_mst_si_2"),school_mst_si_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si_2) Is Nothing) Then
                Me.tableschool_mst_si_2.InitVars
            End If
        End If
        Me.tableschool_mst_si1_2 = CType(MyBase.Tables("school_mst_si1_2"),school_mst_si1_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si1_2) Is Nothing) Then
                Me.tableschool_mst_si1_2.InitVars
            End If
        End If
        Me.tableschool_mst_si2_2 = CType(MyBase.Tables("school_mst_si2_2"),school_mst_si2_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si2_2) Is Nothing) Then
                Me.tableschool_mst_si2_2.InitVars
            End If
        End If
        Me.tableschool_mst_si3_2 = CType(MyBase.Tables("school_mst_si3_2"),school_mst_si3_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si3_2) Is Nothing) Then
                Me.tableschool_mst_si3_2.InitVars
            End If
        End If
        Me.tableschool_mst_si4_2 = CType(MyBase.Tables("school_mst_si4_2"),school_mst_si4_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si4_2) Is Nothing) Then
                Me.tableschool_mst_si4_2.InitVars
            End If
        End If
        Me.tableschool_mst_si5_2 = CType(MyBase.Tables("school_mst_si5_2"),school_mst_si5_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si5_2) Is Nothing) Then
                Me.tableschool_mst_si5_2.InitVars
            End If
        End If
        Me.tableschool_mst_si6_2 = CType(MyBase.Tables("school_mst_si6_2"),school_mst_si6_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si6_2) Is Nothing) Then
                Me.tableschool_mst_si6_2.InitVars
            End If
        End If
        Me.tableschool_mst_si7_2 = CType(MyBase.Tables("school_mst_si7_2"),school_mst_si7_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si7_2) Is Nothing) Then
                Me.tableschool_mst_si7_2.InitVars
            End If
        End If
        Me.tableschool_mst_si_3 = CType(MyBase.Tables("school_mst_si_3"),school_mst_si_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si_3) Is Nothing) Then
                Me.tableschool_mst_si_3.InitVars
            End If
        End If
        Me.tableschool_mst_si1_3 = CType(MyBase.Tables("school_mst_si1_3"),school_mst_si1_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si1_3) Is Nothing) Then
                Me.tableschool_mst_si1_3.InitVars
            End If
        End If
        Me.tableschool_mst_si2_3 = CType(MyBase.Tables("school_mst_si2_3"),school_mst_si2_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si2_3) Is Nothing) Then
                Me.tableschool_mst_si2_3.InitVars
            End If
        End If
        Me.tableschool_mst_si3_3 = CType(MyBase.Tables("school_mst_si3_3"),school_mst_si3_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si3_3) Is Nothing) Then
                Me.tableschool_mst_si3_3.InitVars
            End If
        End If
        Me.tableschool_mst_si4_3 = CType(MyBase.Tables("school_mst_si4_3"),school_mst_si4_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si4_3) Is Nothing) Then
                Me.tableschool_mst_si4_3.InitVars
            End If
        End If
        Me.tableschool_mst_si5_3 = CType(MyBase.Tables("school_mst_si5_3"),school_mst_si5_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si5_3) Is Nothing) Then
                Me.tableschool_mst_si5_3.InitVars
            End If
        End If
        Me.tableschool_mst_si6_3 = CType(MyBase.Tables("school_mst_si6_3"),school_mst_si6_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si6_3) Is Nothing) Then
                Me.tableschool_mst_si6_3.InitVars
            End If
        End If
        Me.tableschool_mst_si7_3 = CType(MyBase.Tables("school_mst_si7_3"),school_mst_si7_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool_mst_si7_3) Is Nothing) Then
                Me.tableschool_mst_si7_3.InitVars
            End If
        End If
    End Sub
    
End Class
