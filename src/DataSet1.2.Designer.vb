Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("change_mst11")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst11DataTable(ds.Tables("change_mst11")))
            End If
            If (Not (ds.Tables("change_mst10")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst10DataTable(ds.Tables("change_mst10")))
            End If
            If (Not (ds.Tables("change_mst9")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst9DataTable(ds.Tables("change_mst9")))
            End If
            If (Not (ds.Tables("change_mst8")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst8DataTable(ds.Tables("change_mst8")))
            End If
            If (Not (ds.Tables("change_mst7")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst7DataTable(ds.Tables("change_mst7")))
            End If
            If (Not (ds.Tables("change_mst6")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst6DataTable(ds.Tables("change_mst6")))
            End If
            If (Not (ds.Tables("change_mst5")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst5DataTable(ds.Tables("change_mst5")))
            End If
            If (Not (ds.Tables("change_mst4")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst4DataTable(ds.Tables("change_mst4")))
            End If
            If (Not (ds.Tables("change_mst3")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst3DataTable(ds.Tables("change_mst3")))
            End If
            If (Not (ds.Tables("change_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst2DataTable(ds.Tables("change_mst2")))
            End If
            If (Not (ds.Tables("change_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New change_mst1DataTable(ds.Tables("change_mst1")))
            End If
            If (Not (ds.Tables("change_mst")) Is Nothing) Then
                MyBase.Tables.Add(New change_mstDataTable(ds.Tables("change_mst")))
            End If
            If (Not (ds.Tables("prepara_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mst1DataTable(ds.Tables("prepara_mst1")))
            End If
            If (Not (ds.Tables("prepara_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mst2DataTable(ds.Tables("prepara_mst2")))
            End If
            If (Not (ds.Tables("prepara_mst3")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mst3DataTable(ds.Tables("prepara_mst3")))
            End If
            If (Not (ds.Tables("prepara_mst4")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mst4DataTable(ds.Tables("prepara_mst4")))
            End If
            If (Not (ds.Tables("prepara_mst5")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mst5DataTable(ds.Tables("prepara_mst5")))
            End If
            If (Not (ds.Tables("prepara_mst6")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mst6DataTable(ds.Tables("prepara_mst6")))
            End If
            If (Not (ds.Tables("prepara_mst7")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mst7DataTable(ds.Tables("prepara_mst7")))
            End If
            If (Not (ds.Tables("prepara_mst")) Is Nothing) Then
                MyBase.Tables.Add(New prepara_mstDataTable(ds.Tables("prepara_mst")))
            End If
            If (Not (ds.Tables("sch_status_mst")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mstDataTable(ds.Tables("sch_status_mst")))
            End If
            If (Not (ds.Tables("area_mst")) Is Nothing) Then
                MyBase.Tables.Add(New area_mstDataTable(ds.Tables("area_mst")))
            End If
            If (Not (ds.Tables("collenge_mst")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mstDataTable(ds.Tables("collenge_mst")))
            End If
            If (Not (ds.Tables("school_mst")) Is Nothing) Then
                MyBase.Tables.Add(New school_mstDataTable(ds.Tables("school_mst")))
            End If
            If (Not (ds.Tables("study_mst")) Is Nothing) Then
                MyBase.Tables.Add(New study_mstDataTable(ds.Tables("study_mst")))
            End If
            If (Not (ds.Tables("school_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1DataTable(ds.Tables("school_mst1")))
            End If
            If (Not (ds.Tables("school_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2DataTable(ds.Tables("school_mst2")))
            End If
            If (Not (ds.Tables("school_mst3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3DataTable(ds.Tables("school_mst3")))
            End If
            If (Not (ds.Tables("yubin_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New yubin_tblDataTable(ds.Tables("yubin_tbl")))
            End If
            If (Not (ds.Tables("sch_status_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst1DataTable(ds.Tables("sch_status_mst1")))
            End If
            If (Not (ds.Tables("sch_status_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst2DataTable(ds.Tables("sch_status_mst2")))
            End If
            If (Not (ds.Tables("sch_status_mst3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst3DataTable(ds.Tables("sch_status_mst3")))
            End If
            If (Not (ds.Tables("sch_status_mst4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst4DataTable(ds.Tables("sch_status_mst4")))
            End If
            If (Not (ds.Tables("sch_status_mst5")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst5DataTable(ds.Tables("sch_status_mst5")))
            End If
            If (Not (ds.Tables("sch_status_mst6")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst6DataTable(ds.Tables("sch_status_mst6")))
            End If
            If (Not (ds.Tables("sch_status_mst7")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst7DataTable(ds.Tables("sch_status_mst7")))
            End If
            If (Not (ds.Tables("study_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst1DataTable(ds.Tables("study_mst1")))
            End If
            If (Not (ds.Tables("study_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst2DataTable(ds.Tables("study_mst2")))
            End If
            If (Not (ds.Tables("study_mst3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst3DataTable(ds.Tables("study_mst3")))
            End If
            If (Not (ds.Tables("study_mst4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst4DataTable(ds.Tables("study_mst4")))
            End If
            If (Not (ds.Tables("study_mst5")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst5DataTable(ds.Tables("study_mst5")))
            End If
            If (Not (ds.Tables("study_mst6")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst6DataTable(ds.Tables("study_mst6")))
            End If
            If (Not (ds.Tables("study_mst7")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst7DataTable(ds.Tables("study_mst7")))
            End If
            If (Not (ds.Tables("area_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst1DataTable(ds.Tables("area_mst1")))
            End If
            If (Not (ds.Tables("area_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst2DataTable(ds.Tables("area_mst2")))
            End If
            If (Not (ds.Tables("area_mst3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst3DataTable(ds.Tables("area_mst3")))
            End If
            If (Not (ds.Tables("area_mst4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst4DataTable(ds.Tables("area_mst4")))
            End If
            If (Not (ds.Tables("area_mst5")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst5DataTable(ds.Tables("area_mst5")))
            End If
            If (Not (ds.Tables("area_mst6")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst6DataTable(ds.Tables("area_mst6")))
            End If
            If (Not (ds.Tables("area_mst7")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst7DataTable(ds.Tables("area_mst7")))
            End If
            If (Not (ds.Tables("collenge_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst1DataTable(ds.Tables("collenge_mst1")))
            End If
            If (Not (ds.Tables("collenge_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst2DataTable(ds.Tables("collenge_mst2")))
            End If
            If (Not (ds.Tables("collenge_mst3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst3DataTable(ds.Tables("collenge_mst3")))
            End If
            If (Not (ds.Tables("collenge_mst4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst4DataTable(ds.Tables("collenge_mst4")))
            End If
            If (Not (ds.Tables("collenge_mst5")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst5DataTable(ds.Tables("collenge_mst5")))
            End If
            If (Not (ds.Tables("collenge_mst6")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst6DataTable(ds.Tables("collenge_mst6")))
            End If
            If (Not (ds.Tables("collenge_mst7")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst7DataTable(ds.Tables("collenge_mst7")))
            End If
            If (Not (ds.Tables("school_mst_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_1DataTable(ds.Tables("school_mst_1")))
            End If
            If (Not (ds.Tables("school_mst_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_2DataTable(ds.Tables("school_mst_2")))
            End If
            If (Not (ds.Tables("school_mst_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_3DataTable(ds.Tables("school_mst_3")))
            End If
            If (Not (ds.Tables("school_mst_4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_4DataTable(ds.Tables("school_mst_4")))
            End If
            If (Not (ds.Tables("school_mst_5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_5DataTable(ds.Tables("school_mst_5")))
            End If
            If (Not (ds.Tables("school_mst_6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_6DataTable(ds.Tables("school_mst_6")))
            End If
            If (Not (ds.Tables("school_mst_7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_7DataTable(ds.Tables("school_mst_7")))
            End If
            If (Not (ds.Tables("school_mst1_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1_1DataTable(ds.Tables("school_mst1_1")))
            End If
            If (Not (ds.Tables("school_mst1_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1_2DataTable(ds.Tables("school_mst1_2")))
            End If
            If (Not (ds.Tables("school_mst1_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1_3DataTable(ds.Tables("school_mst1_3")))
            End If
            If (Not (ds.Tables("school_mst1_4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1_4DataTable(ds.Tables("school_mst1_4")))
            End If
            If (Not (ds.Tables("school_mst1_5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1_5DataTable(ds.Tables("school_mst1_5")))
            End If
            If (Not (ds.Tables("school_mst1_6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1_6DataTable(ds.Tables("school_mst1_6")))
            End If
            If (Not (ds.Tables("school_mst1_7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst1_7DataTable(ds.Tables("school_mst1_7")))
            End If
            If (Not (ds.Tables("school_mst2_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2_1DataTable(ds.Tables("school_mst2_1")))
            End If
            If (Not (ds.Tables("school_mst2_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2_2DataTable(ds.Tables("school_mst2_2")))
            End If
            If (Not (ds.Tables("school_mst2_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2_3DataTable(ds.Tables("school_mst2_3")))
            End If
            If (Not (ds.Tables("school_mst2_4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2_4DataTable(ds.Tables("school_mst2_4")))
            End If
            If (Not (ds.Tables("school_mst2_5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2_5DataTable(ds.Tables("school_mst2_5")))
            End If
            If (Not (ds.Tables("school_mst2_6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2_6DataTable(ds.Tables("school_mst2_6")))
            End If
            If (Not (ds.Tables("school_mst2_7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst2_7DataTable(ds.Tables("school_mst2_7")))
            End If
            If (Not (ds.Tables("school_mst3_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3_1DataTable(ds.Tables("school_mst3_1")))
            End If
            If (Not (ds.Tables("school_mst3_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3_2DataTable(ds.Tables("school_mst3_2")))
            End If
            If (Not (ds.Tables("school_mst3_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3_3DataTable(ds.Tables("school_mst3_3")))
            End If
            If (Not (ds.Tables("school_mst3_4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3_4DataTable(ds.Tables("school_mst3_4")))
            End If
            If (Not (ds.Tables("school_mst3_5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3_5DataTable(ds.Tables("school_mst3_5")))
            End If
            If (Not (ds.Tables("school_mst3_6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3_6DataTable(ds.Tables("school_mst3_6")))
            End If
            If (Not (ds.Tables("school_mst3_7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst3_7DataTable(ds.Tables("school_mst3_7")))
            End If
            If (Not (ds.Tables("area_mst_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst_1DataTable(ds.Tables("area_mst_1")))
            End If
            If (Not (ds.Tables("area_mst1_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst1_1DataTable(ds.Tables("area_mst1_1")))
            End If
            If (Not (ds.Tables("area_mst2_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst2_1DataTable(ds.Tables("area_mst2_1")))
            End If
            If (Not (ds.Tables("area_mst3_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst3_1DataTable(ds.Tables("area_mst3_1")))
            End If
            If (Not (ds.Tables("area_mst4_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst4_1DataTable(ds.Tables("area_mst4_1")))
            End If
            If (Not (ds.Tables("area_mst5_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst5_1DataTable(ds.Tables("area_mst5_1")))
            End If
            If (Not (ds.Tables("area_mst6_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst6_1DataTable(ds.Tables("area_mst6_1")))
            End If
            If (Not (ds.Tables("area_mst7_1")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst7_1DataTable(ds.Tables("area_mst7_1")))
            End If
            If (Not (ds.Tables("area_mst_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst_2DataTable(ds.Tables("area_mst_2")))
            End If
            If (Not (ds.Tables("area_mst1_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst1_2DataTable(ds.Tables("area_mst1_2")))
            End If
            If (Not (ds.Tables("area_mst2_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst2_2DataTable(ds.Tables("area_mst2_2")))
            End If
            If (Not (ds.Tables("area_mst3_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst3_2DataTable(ds.Tables("area_mst3_2")))
            End If
            If (Not (ds.Tables("area_mst4_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst4_2DataTable(ds.Tables("area_mst4_2")))
            End If
            If (Not (ds.Tables("area_mst5_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst5_2DataTable(ds.Tables("area_mst5_2")))
            End If
            If (Not (ds.Tables("area_mst6_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst6_2DataTable(ds.Tables("area_mst6_2")))
            End If
            If (Not (ds.Tables("area_mst7_2")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst7_2DataTable(ds.Tables("area_mst7_2")))
            End If
            If (Not (ds.Tables("area_mst_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst_3DataTable(ds.Tables("area_mst_3")))
            End If
            If (Not (ds.Tables("area_mst1_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst1_3DataTable(ds.Tables("area_mst1_3")))
            End If
            If (Not (ds.Tables("area_mst2_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst2_3DataTable(ds.Tables("area_mst2_3")))
            End If
            If (Not (ds.Tables("area_mst3_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst3_3DataTable(ds.Tables("area_mst3_3")))
            End If
            If (Not (ds.Tables("area_mst4_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst4_3DataTable(ds.Tables("area_mst4_3")))
            End If
            If (Not (ds.Tables("area_mst5_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst5_3DataTable(ds.Tables("area_mst5_3")))
            End If
            If (Not (ds.Tables("area_mst6_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst6_3DataTable(ds.Tables("area_mst6_3")))
            End If
            If (Not (ds.Tables("area_mst7_3")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst7_3DataTable(ds.Tables("area_mst7_3")))
            End If
            If (Not (ds.Tables("area_mst7_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst7_4DataTable(ds.Tables("area_mst7_4")))
            End If
            If (Not (ds.Tables("area_mst6_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst6_4DataTable(ds.Tables("area_mst6_4")))
            End If
            If (Not (ds.Tables("area_mst5_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst5_4DataTable(ds.Tables("area_mst5_4")))
            End If
            If (Not (ds.Tables("area_mst4_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst4_4DataTable(ds.Tables("area_mst4_4")))
            End If
            If (Not (ds.Tables("area_mst3_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst3_4DataTable(ds.Tables("area_mst3_4")))
            End If
            If (Not (ds.Tables("area_mst2_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst2_4DataTable(ds.Tables("area_mst2_4")))
            End If
            If (Not (ds.Tables("area_mst1_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst1_4DataTable(ds.Tables("area_mst1_4")))
            End If
            If (Not (ds.Tables("area_mst_4")) Is Nothing) Then
                MyBase.Tables.Add(New area_mst_4DataTable(ds.Tables("area_mst_4")))
            End If
            If (Not (ds.Tables("sch_status_mst_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst_1DataTable(ds.Tables("sch_status_mst_1")))
            End If
            If (Not (ds.Tables("sch_status_mst1_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst1_1DataTable(ds.Tables("sch_status_mst1_1")))
            End If
            If (Not (ds.Tables("sch_status_mst2_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst2_1DataTable(ds.Tables("sch_status_mst2_1")))
            End If
            If (Not (ds.Tables("sch_status_mst3_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst3_1DataTable(ds.Tables("sch_status_mst3_1")))
            End If
            If (Not (ds.Tables("sch_status_mst4_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst4_1DataTable(ds.Tables("sch_status_mst4_1")))
            End If
            If (Not (ds.Tables("sch_status_mst5_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst5_1DataTable(ds.Tables("sch_status_mst5_1")))
            End If
            If (Not (ds.Tables("sch_status_mst6_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst6_1DataTable(ds.Tables("sch_status_mst6_1")))
            End If
            If (Not (ds.Tables("sch_status_mst7_1")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst7_1DataTable(ds.Tables("sch_status_mst7_1")))
            End If
            If (Not (ds.Tables("sch_status_mst_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst_2DataTable(ds.Tables("sch_status_mst_2")))
            End If
            If (Not (ds.Tables("sch_status_mst1_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst1_2DataTable(ds.Tables("sch_status_mst1_2")))
            End If
            If (Not (ds.Tables("sch_status_mst2_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst2_2DataTable(ds.Tables("sch_status_mst2_2")))
            End If
            If (Not (ds.Tables("sch_status_mst3_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst3_2DataTable(ds.Tables("sch_status_mst3_2")))
            End If
            If (Not (ds.Tables("sch_status_mst4_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst4_2DataTable(ds.Tables("sch_status_mst4_2")))
            End If
            If (Not (ds.Tables("sch_status_mst5_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst5_2DataTable(ds.Tables("sch_status_mst5_2")))
            End If
            If (Not (ds.Tables("sch_status_mst6_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst6_2DataTable(ds.Tables("sch_status_mst6_2")))
            End If
            If (Not (ds.Tables("sch_status_mst7_2")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst7_2DataTable(ds.Tables("sch_status_mst7_2")))
            End If
            If (Not (ds.Tables("sch_status_mst7_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst7_3DataTable(ds.Tables("sch_status_mst7_3")))
            End If
            If (Not (ds.Tables("sch_status_mst6_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst6_3DataTable(ds.Tables("sch_status_mst6_3")))
            End If
            If (Not (ds.Tables("sch_status_mst5_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst5_3DataTable(ds.Tables("sch_status_mst5_3")))
            End If
            If (Not (ds.Tables("sch_status_mst4_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst4_3DataTable(ds.Tables("sch_status_mst4_3")))
            End If
            If (Not (ds.Tables("sch_status_mst3_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst3_3DataTable(ds.Tables("sch_status_mst3_3")))
            End If
            If (Not (ds.Tables("sch_status_mst2_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst2_3DataTable(ds.Tables("sch_status_mst2_3")))
            End If
            If (Not (ds.Tables("sch_status_mst1_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst1_3DataTable(ds.Tables("sch_status_mst1_3")))
            End If
            If (Not (ds.Tables("sch_status_mst_3")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst_3DataTable(ds.Tables("sch_status_mst_3")))
            End If
            If (Not (ds.Tables("sch_status_mst7_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst7_4DataTable(ds.Tables("sch_status_mst7_4")))
            End If
            If (Not (ds.Tables("sch_status_mst6_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst6_4DataTable(ds.Tables("sch_status_mst6_4")))
            End If
            If (Not (ds.Tables("sch_status_mst5_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst5_4DataTable(ds.Tables("sch_status_mst5_4")))
            End If
            If (Not (ds.Tables("sch_status_mst4_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst4_4DataTable(ds.Tables("sch_status_mst4_4")))
            End If
            If (Not (ds.Tables("sch_status_mst3_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst3_4DataTable(ds.Tables("sch_status_mst3_4")))
            End If
            If (Not (ds.Tables("sch_status_mst2_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst2_4DataTable(ds.Tables("sch_status_mst2_4")))
            End If
            If (Not (ds.Tables("sch_status_mst1_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst1_4DataTable(ds.Tables("sch_status_mst1_4")))
            End If
            If (Not (ds.Tables("sch_status_mst_4")) Is Nothing) Then
                MyBase.Tables.Add(New sch_status_mst_4DataTable(ds.Tables("sch_status_mst_4")))
            End If
            If (Not (ds.Tables("study_mst_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst_1DataTable(ds.Tables("study_mst_1")))
            End If
            If (Not (ds.Tables("study_mst1_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst1_1DataTable(ds.Tables("study_mst1_1")))
            End If
            If (Not (ds.Tables("study_mst2_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst2_1DataTable(ds.Tables("study_mst2_1")))
            End If
            If (Not (ds.Tables("study_mst3_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst3_1DataTable(ds.Tables("study_mst3_1")))
            End If
            If (Not (ds.Tables("study_mst4_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst4_1DataTable(ds.Tables("study_mst4_1")))
            End If
            If (Not (ds.Tables("study_mst5_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst5_1DataTable(ds.Tables("study_mst5_1")))
            End If
            If (Not (ds.Tables("study_mst6_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst6_1DataTable(ds.Tables("study_mst6_1")))
            End If
            If (Not (ds.Tables("study_mst7_1")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst7_1DataTable(ds.Tables("study_mst7_1")))
            End If
            If (Not (ds.Tables("study_mst7_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst7_2DataTable(ds.Tables("study_mst7_2")))
            End If
            If (Not (ds.Tables("study_mst6_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst6_2DataTable(ds.Tables("study_mst6_2")))
            End If
            If (Not (ds.Tables("study_mst5_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst5_2DataTable(ds.Tables("study_mst5_2")))
            End If
            If (Not (ds.Tables("study_mst4_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst4_2DataTable(ds.Tables("study_mst4_2")))
            End If
            If (Not (ds.Tables("study_mst3_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst3_2DataTable(ds.Tables("study_mst3_2")))
            End If
            If (Not (ds.Tables("study_mst2_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst2_2DataTable(ds.Tables("study_mst2_2")))
            End If
            If (Not (ds.Tables("study_mst1_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst1_2DataTable(ds.Tables("study_mst1_2")))
            End If
            If (Not (ds.Tables("study_mst_2")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst_2DataTable(ds.Tables("study_mst_2")))
            End If
            If (Not (ds.Tables("study_mst_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst_3DataTable(ds.Tables("study_mst_3")))
            End If
            If (Not (ds.Tables("study_mst1_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst1_3DataTable(ds.Tables("study_mst1_3")))
            End If
            If (Not (ds.Tables("study_mst2_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst2_3DataTable(ds.Tables("study_mst2_3")))
            End If
            If (Not (ds.Tables("study_mst3_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst3_3DataTable(ds.Tables("study_mst3_3")))
            End If
            If (Not (ds.Tables("study_mst4_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst4_3DataTable(ds.Tables("study_mst4_3")))
            End If
            If (Not (ds.Tables("study_mst5_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst5_3DataTable(ds.Tables("study_mst5_3")))
            End If
            If (Not (ds.Tables("study_mst6_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst6_3DataTable(ds.Tables("study_mst6_3")))
            End If
            If (Not (ds.Tables("study_mst7_3")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst7_3DataTable(ds.Tables("study_mst7_3")))
            End If
            If (Not (ds.Tables("study_mst_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst_4DataTable(ds.Tables("study_mst_4")))
            End If
            If (Not (ds.Tables("study_mst1_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst1_4DataTable(ds.Tables("study_mst1_4")))
            End If
            If (Not (ds.Tables("study_mst2_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst2_4DataTable(ds.Tables("study_mst2_4")))
            End If
            If (Not (ds.Tables("study_mst3_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst3_4DataTable(ds.Tables("study_mst3_4")))
            End If
            If (Not (ds.Tables("study_mst4_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst4_4DataTable(ds.Tables("study_mst4_4")))
            End If
            If (Not (ds.Tables("study_mst5_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst5_4DataTable(ds.Tables("study_mst5_4")))
            End If
            If (Not (ds.Tables("study_mst6_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst6_4DataTable(ds.Tables("study_mst6_4")))
            End If
            If (Not (ds.Tables("study_mst7_4")) Is Nothing) Then
                MyBase.Tables.Add(New study_mst7_4DataTable(ds.Tables("study_mst7_4")))
            End If
            If (Not (ds.Tables("collenge_mst_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst_1DataTable(ds.Tables("collenge_mst_1")))
            End If
            If (Not (ds.Tables("collenge_mst1_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst1_1DataTable(ds.Tables("collenge_mst1_1")))
            End If
            If (Not (ds.Tables("collenge_mst2_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst2_1DataTable(ds.Tables("collenge_mst2_1")))
            End If
            If (Not (ds.Tables("collenge_mst3_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst3_1DataTable(ds.Tables("collenge_mst3_1")))
            End If
            If (Not (ds.Tables("collenge_mst4_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst4_1DataTable(ds.Tables("collenge_mst4_1")))
            End If
            If (Not (ds.Tables("collenge_mst5_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst5_1DataTable(ds.Tables("collenge_mst5_1")))
            End If
            If (Not (ds.Tables("collenge_mst6_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst6_1DataTable(ds.Tables("collenge_mst6_1")))
            End If
            If (Not (ds.Tables("collenge_mst7_1")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst7_1DataTable(ds.Tables("collenge_mst7_1")))
            End If
            If (Not (ds.Tables("collenge_mst_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst_2DataTable(ds.Tables("collenge_mst_2")))
            End If
            If (Not (ds.Tables("collenge_mst1_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst1_2DataTable(ds.Tables("collenge_mst1_2")))
            End If
            If (Not (ds.Tables("collenge_mst2_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst2_2DataTable(ds.Tables("collenge_mst2_2")))
            End If
            If (Not (ds.Tables("collenge_mst3_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst3_2DataTable(ds.Tables("collenge_mst3_2")))
            End If
            If (Not (ds.Tables("collenge_mst4_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst4_2DataTable(ds.Tables("collenge_mst4_2")))
            End If
            If (Not (ds.Tables("collenge_mst5_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst5_2DataTable(ds.Tables("collenge_mst5_2")))
            End If
            If (Not (ds.Tables("collenge_mst6_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst6_2DataTable(ds.Tables("collenge_mst6_2")))
            End If
            If (Not (ds.Tables("collenge_mst7_2")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst7_2DataTable(ds.Tables("collenge_mst7_2")))
            End If
            If (Not (ds.Tables("collenge_mst_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst_3DataTable(ds.Tables("collenge_mst_3")))
            End If
            If (Not (ds.Tables("collenge_mst1_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst1_3DataTable(ds.Tables("collenge_mst1_3")))
            End If
            If (Not (ds.Tables("collenge_mst2_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst2_3DataTable(ds.Tables("collenge_mst2_3")))
            End If
            If (Not (ds.Tables("collenge_mst3_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst3_3DataTable(ds.Tables("collenge_mst3_3")))
            End If
            If (Not (ds.Tables("collenge_mst4_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst4_3DataTable(ds.Tables("collenge_mst4_3")))
            End If
            If (Not (ds.Tables("collenge_mst5_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst5_3DataTable(ds.Tables("collenge_mst5_3")))
            End If
            If (Not (ds.Tables("collenge_mst6_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst6_3DataTable(ds.Tables("collenge_mst6_3")))
            End If
            If (Not (ds.Tables("collenge_mst7_3")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst7_3DataTable(ds.Tables("collenge_mst7_3")))
            End If
            If (Not (ds.Tables("collenge_mst_4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst_4DataTable(ds.Tables("collenge_mst_4")))
            End If
            If (Not (ds.Tables("collenge_mst1_4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst1_4DataTable(ds.Tables("collenge_mst1_4")))
            End If
            If (Not (ds.Tables("collenge_mst2_4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst2_4DataTable(ds.Tables("collenge_mst2_4")))
            End If
            If (Not (ds.Tables("collenge_mst3_4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst3_4DataTable(ds.Tables("collenge_mst3_4")))
            End If
            If (Not (ds.Tables("collenge_mst4_4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst4_4DataTable(ds.Tables("collenge_mst4_4")))
            End If
            If (Not (ds.Tables("collenge_mst5_5")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst5_5DataTable(ds.Tables("collenge_mst5_5")))
            End If
            If (Not (ds.Tables("collenge_mst6_4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst6_4DataTable(ds.Tables("collenge_mst6_4")))
            End If
            If (Not (ds.Tables("collenge_mst7_4")) Is Nothing) Then
                MyBase.Tables.Add(New collenge_mst7_4DataTable(ds.Tables("collenge_mst7_4")))
            End If
            If (Not (ds.Tables("school_mst_me")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_meDataTable(ds.Tables("school_mst_me")))
            End If
            If (Not (ds.Tables("school_mst_me1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me1DataTable(ds.Tables("school_mst_me1")))
            End If
            If (Not (ds.Tables("school_mst_me2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me2DataTable(ds.Tables("school_mst_me2")))
            End If
            If (Not (ds.Tables("school_mst_me3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me3DataTable(ds.Tables("school_mst_me3")))
            End If
            If (Not (ds.Tables("school_mst_me4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me4DataTable(ds.Tables("school_mst_me4")))
            End If
            If (Not (ds.Tables("school_mst_me5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me5DataTable(ds.Tables("school_mst_me5")))
            End If
            If (Not (ds.Tables("school_mst_me6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me6DataTable(ds.Tables("school_mst_me6")))
            End If
            If (Not (ds.Tables("school_mst_me7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me7DataTable(ds.Tables("school_mst_me7")))
            End If
            If (Not (ds.Tables("school_mst_me_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me_1DataTable(ds.Tables("school_mst_me_1")))
            End If
            If (Not (ds.Tables("school_mst_me1_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me1_1DataTable(ds.Tables("school_mst_me1_1")))
            End If
            If (Not (ds.Tables("school_mst_me2_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me2_1DataTable(ds.Tables("school_mst_me2_1")))
            End If
            If (Not (ds.Tables("school_mst_me3_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me3_1DataTable(ds.Tables("school_mst_me3_1")))
            End If
            If (Not (ds.Tables("school_mst_me4_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me4_1DataTable(ds.Tables("school_mst_me4_1")))
            End If
            If (Not (ds.Tables("school_mst_me5_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me5_1DataTable(ds.Tables("school_mst_me5_1")))
            End If
            If (Not (ds.Tables("school_mst_me6_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me6_1DataTable(ds.Tables("school_mst_me6_1")))
            End If
            If (Not (ds.Tables("school_mst_me7_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me7_1DataTable(ds.Tables("school_mst_me7_1")))
            End If
            If (Not (ds.Tables("school_mst_me_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me_2DataTable(ds.Tables("school_mst_me_2")))
            End If
            If (Not (ds.Tables("school_mst_me1_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me1_2DataTable(ds.Tables("school_mst_me1_2")))
            End If
            If (Not (ds.Tables("school_mst_me2_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me2_2DataTable(ds.Tables("school_mst_me2_2")))
            End If
            If (Not (ds.Tables("school_mst_me3_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me3_2DataTable(ds.Tables("school_mst_me3_2")))
            End If
            If (Not (ds.Tables("school_mst_me4_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me4_2DataTable(ds.Tables("school_mst_me4_2")))
            End If
            If (Not (ds.Tables("school_mst_me5_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me5_2DataTable(ds.Tables("school_mst_me5_2")))
            End If
            If (Not (ds.Tables("school_mst_me6_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me6_2DataTable(ds.Tables("school_mst_me6_2")))
            End If
            If (Not (ds.Tables("school_mst_me7_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me7_2DataTable(ds.Tables("school_mst_me7_2")))
            End If
            If (Not (ds.Tables("school_mst_me_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me_3DataTable(ds.Tables("school_mst_me_3")))
            End If
            If (Not (ds.Tables("school_mst_me1_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me1_3DataTable(ds.Tables("school_mst_me1_3")))
            End If
            If (Not (ds.Tables("school_mst_me2_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me2_3DataTable(ds.Tables("school_mst_me2_3")))
            End If
            If (Not (ds.Tables("school_mst_me3_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me3_3DataTable(ds.Tables("school_mst_me3_3")))
            End If
            If (Not (ds.Tables("school_mst_me4_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me4_3DataTable(ds.Tables("school_mst_me4_3")))
            End If
            If (Not (ds.Tables("school_mst_me5_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me5_3DataTable(ds.Tables("school_mst_me5_3")))
            End If
            If (Not (ds.Tables("school_mst_me6_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me6_3DataTable(ds.Tables("school_mst_me6_3")))
            End If
            If (Not (ds.Tables("school_mst_me7_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_me7_3DataTable(ds.Tables("school_mst_me7_3")))
            End If
            If (Not (ds.Tables("school_mst_se")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_seDataTable(ds.Tables("school_mst_se")))
            End If
            If (Not (ds.Tables("school_mst_se_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se_1DataTable(ds.Tables("school_mst_se_1")))
            End If
            If (Not (ds.Tables("school_mst_se_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se_2DataTable(ds.Tables("school_mst_se_2")))
            End If
            If (Not (ds.Tables("school_mst_se_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se_3DataTable(ds.Tables("school_mst_se_3")))
            End If
            If (Not (ds.Tables("school_mst_se1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se1DataTable(ds.Tables("school_mst_se1")))
            End If
            If (Not (ds.Tables("school_mst_se2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se2DataTable(ds.Tables("school_mst_se2")))
            End If
            If (Not (ds.Tables("school_mst_se3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se3DataTable(ds.Tables("school_mst_se3")))
            End If
            If (Not (ds.Tables("school_mst_se4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se4DataTable(ds.Tables("school_mst_se4")))
            End If
            If (Not (ds.Tables("school_mst_se5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se5DataTable(ds.Tables("school_mst_se5")))
            End If
            If (Not (ds.Tables("school_mst_se6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se6DataTable(ds.Tables("school_mst_se6")))
            End If
            If (Not (ds.Tables("school_mst_se7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se7DataTable(ds.Tables("school_mst_se7")))
            End If
            If (Not (ds.Tables("school_mst_se1_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se1_1DataTable(ds.Tables("school_mst_se1_1")))
            End If
            If (Not (ds.Tables("school_mst_se2_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se2_1DataTable(ds.Tables("school_mst_se2_1")))
            End If
            If (Not (ds.Tables("school_mst_se3_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se3_1DataTable(ds.Tables("school_mst_se3_1")))
            End If
            If (Not (ds.Tables("school_mst_se4_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se4_1DataTable(ds.Tables("school_mst_se4_1")))
            End If
            If (Not (ds.Tables("school_mst_se5_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se5_1DataTable(ds.Tables("school_mst_se5_1")))
            End If
            If (Not (ds.Tables("school_mst_se6_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se6_1DataTable(ds.Tables("school_mst_se6_1")))
            End If
            If (Not (ds.Tables("school_mst_se7_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se7_1DataTable(ds.Tables("school_mst_se7_1")))
            End If
            If (Not (ds.Tables("school_mst_se1_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se1_2DataTable(ds.Tables("school_mst_se1_2")))
            End If
            If (Not (ds.Tables("school_mst_se2_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se2_2DataTable(ds.Tables("school_mst_se2_2")))
            End If
            If (Not (ds.Tables("school_mst_se3_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se3_2DataTable(ds.Tables("school_mst_se3_2")))
            End If
            If (Not (ds.Tables("school_mst_se4_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se4_2DataTable(ds.Tables("school_mst_se4_2")))
            End If
            If (Not (ds.Tables("school_mst_se5_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se5_2DataTable(ds.Tables("school_mst_se5_2")))
            End If
            If (Not (ds.Tables("school_mst_se6_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se6_2DataTable(ds.Tables("school_mst_se6_2")))
            End If
            If (Not (ds.Tables("school_mst_se7_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se7_2DataTable(ds.Tables("school_mst_se7_2")))
            End If
            If (Not (ds.Tables("school_mst_se1_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se1_3DataTable(ds.Tables("school_mst_se1_3")))
            End If
            If (Not (ds.Tables("school_mst_se2_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se2_3DataTable(ds.Tables("school_mst_se2_3")))
            End If
            If (Not (ds.Tables("school_mst_se3_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se3_3DataTable(ds.Tables("school_mst_se3_3")))
            End If
            If (Not (ds.Tables("school_mst_se4_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se4_3DataTable(ds.Tables("school_mst_se4_3")))
            End If
            If (Not (ds.Tables("school_mst_se5_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se5_3DataTable(ds.Tables("school_mst_se5_3")))
            End If
            If (Not (ds.Tables("school_mst_se6_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se6_3DataTable(ds.Tables("school_mst_se6_3")))
            End If
            If (Not (ds.Tables("school_mst_se7_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_se7_3DataTable(ds.Tables("school_mst_se7_3")))
            End If
            If (Not (ds.Tables("school_mst_mi")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_miDataTable(ds.Tables("school_mst_mi")))
            End If
            If (Not (ds.Tables("school_mst_mi1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi1DataTable(ds.Tables("school_mst_mi1")))
            End If
            If (Not (ds.Tables("school_mst_mi2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi2DataTable(ds.Tables("school_mst_mi2")))
            End If
            If (Not (ds.Tables("school_mst_mi3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi3DataTable(ds.Tables("school_mst_mi3")))
            End If
            If (Not (ds.Tables("school_mst_mi4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi4DataTable(ds.Tables("school_mst_mi4")))
            End If
            If (Not (ds.Tables("school_mst_mi5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi5DataTable(ds.Tables("school_mst_mi5")))
            End If
            If (Not (ds.Tables("school_mst_mi6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi6DataTable(ds.Tables("school_mst_mi6")))
            End If
            If (Not (ds.Tables("school_mst_mi7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi7DataTable(ds.Tables("school_mst_mi7")))
            End If
            If (Not (ds.Tables("school_mst_mi_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi_1DataTable(ds.Tables("school_mst_mi_1")))
            End If
            If (Not (ds.Tables("school_mst_mi1_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi1_1DataTable(ds.Tables("school_mst_mi1_1")))
            End If
            If (Not (ds.Tables("school_mst_mi2_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi2_1DataTable(ds.Tables("school_mst_mi2_1")))
            End If
            If (Not (ds.Tables("school_mst_mi4_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi4_1DataTable(ds.Tables("school_mst_mi4_1")))
            End If
            If (Not (ds.Tables("school_mst_mi3_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi3_1DataTable(ds.Tables("school_mst_mi3_1")))
            End If
            If (Not (ds.Tables("school_mst_mi5_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi5_1DataTable(ds.Tables("school_mst_mi5_1")))
            End If
            If (Not (ds.Tables("school_mst_mi6_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi6_1DataTable(ds.Tables("school_mst_mi6_1")))
            End If
            If (Not (ds.Tables("school_mst_mi7_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi7_1DataTable(ds.Tables("school_mst_mi7_1")))
            End If
            If (Not (ds.Tables("school_mst_mi_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi_2DataTable(ds.Tables("school_mst_mi_2")))
            End If
            If (Not (ds.Tables("school_mst_mi1_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi1_2DataTable(ds.Tables("school_mst_mi1_2")))
            End If
            If (Not (ds.Tables("school_mst_mi2_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi2_2DataTable(ds.Tables("school_mst_mi2_2")))
            End If
            If (Not (ds.Tables("school_mst_mi3_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi3_2DataTable(ds.Tables("school_mst_mi3_2")))
            End If
            If (Not (ds.Tables("school_mst_mi4_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi4_2DataTable(ds.Tables("school_mst_mi4_2")))
            End If
            If (Not (ds.Tables("school_mst_mi5_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi5_2DataTable(ds.Tables("school_mst_mi5_2")))
            End If
            If (Not (ds.Tables("school_mst_mi6_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi6_2DataTable(ds.Tables("school_mst_mi6_2")))
            End If
            If (Not (ds.Tables("school_mst_mi7_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi7_2DataTable(ds.Tables("school_mst_mi7_2")))
            End If
            If (Not (ds.Tables("school_mst_mi_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi_3DataTable(ds.Tables("school_mst_mi_3")))
            End If
            If (Not (ds.Tables("school_mst_mi1_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi1_3DataTable(ds.Tables("school_mst_mi1_3")))
            End If
            If (Not (ds.Tables("school_mst_mi2_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi2_3DataTable(ds.Tables("school_mst_mi2_3")))
            End If
            If (Not (ds.Tables("school_mst_mi3_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi3_3DataTable(ds.Tables("school_mst_mi3_3")))
            End If
            If (Not (ds.Tables("school_mst_mi4_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi4_3DataTable(ds.Tables("school_mst_mi4_3")))
            End If
            If (Not (ds.Tables("school_mst_mi5_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi5_3DataTable(ds.Tables("school_mst_mi5_3")))
            End If
            If (Not (ds.Tables("school_mst_mi6_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi6_3DataTable(ds.Tables("school_mst_mi6_3")))
            End If
            If (Not (ds.Tables("school_mst_mi7_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_mi7_3DataTable(ds.Tables("school_mst_mi7_3")))
            End If
            If (Not (ds.Tables("school_mst_si")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_siDataTable(ds.Tables("school_mst_si")))
            End If
            If (Not (ds.Tables("school_mst_si1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si1DataTable(ds.Tables("school_mst_si1")))
            End If
            If (Not (ds.Tables("school_mst_si2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si2DataTable(ds.Tables("school_mst_si2")))
            End If
            If (Not (ds.Tables("school_mst_si3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si3DataTable(ds.Tables("school_mst_si3")))
            End If
            If (Not (ds.Tables("school_mst_si4")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si4DataTable(ds.Tables("school_mst_si4")))
            End If
            If (Not (ds.Tables("school_mst_si5")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si5DataTable(ds.Tables("school_mst_si5")))
            End If
            If (Not (ds.Tables("school_mst_si6")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si6DataTable(ds.Tables("school_mst_si6")))
            End If
            If (Not (ds.Tables("school_mst_si7")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si7DataTable(ds.Tables("school_mst_si7")))
            End If
            If (Not (ds.Tables("school_mst_si_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si_1DataTable(ds.Tables("school_mst_si_1")))
            End If
            If (Not (ds.Tables("school_mst_si1_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si1_1DataTable(ds.Tables("school_mst_si1_1")))
            End If
            If (Not (ds.Tables("school_mst_si2_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si2_1DataTable(ds.Tables("school_mst_si2_1")))
            End If
            If (Not (ds.Tables("school_mst_si3_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si3_1DataTable(ds.Tables("school_mst_si3_1")))
            End If
            If (Not (ds.Tables("school_mst_si4_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si4_1DataTable(ds.Tables("school_mst_si4_1")))
            End If
            If (Not (ds.Tables("school_mst_si5_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si5_1DataTable(ds.Tables("school_mst_si5_1")))
            End If
            If (Not (ds.Tables("school_mst_si6_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si6_1DataTable(ds.Tables("school_mst_si6_1")))
            End If
            If (Not (ds.Tables("school_mst_si7_1")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si7_1DataTable(ds.Tables("school_mst_si7_1")))
            End If
            If (Not (ds.Tables("school_mst_si_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si_2DataTable(ds.Tables("school_mst_si_2")))
            End If
            If (Not (ds.Tables("school_mst_si1_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si1_2DataTable(ds.Tables("school_mst_si1_2")))
            End If
            If (Not (ds.Tables("school_mst_si2_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si2_2DataTable(ds.Tables("school_mst_si2_2")))
            End If
            If (Not (ds.Tables("school_mst_si3_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si3_2DataTable(ds.Tables("school_mst_si3_2")))
            End If
            If (Not (ds.Tables("school_mst_si4_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si4_2DataTable(ds.Tables("school_mst_si4_2")))
            End If
            If (Not (ds.Tables("school_mst_si5_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si5_2DataTable(ds.Tables("school_mst_si5_2")))
            End If
            If (Not (ds.Tables("school_mst_si6_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si6_2DataTable(ds.Tables("school_mst_si6_2")))
            End If
            If (Not (ds.Tables("school_mst_si7_2")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si7_2DataTable(ds.Tables("school_mst_si7_2")))
            End If
            If (Not (ds.Tables("school_mst_si_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si_3DataTable(ds.Tables("school_mst_si_3")))
            End If
            If (Not (ds.Tables("school_mst_si1_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si1_3DataTable(ds.Tables("school_mst_si1_3")))
            End If
            If (Not (ds.Tables("school_mst_si2_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si2_3DataTable(ds.Tables("school_mst_si2_3")))
            End If
            If (Not (ds.Tables("school_mst_si3_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si3_3DataTable(ds.Tables("school_mst_si3_3")))
            End If
            If (Not (ds.Tables("school_mst_si4_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si4_3DataTable(ds.Tables("school_mst_si4_3")))
            End If
            If (Not (ds.Tables("school_mst_si5_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si5_3DataTable(ds.Tables("school_mst_si5_3")))
            End If
            If (Not (ds.Tables("school_mst_si6_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si6_3DataTable(ds.Tables("school_mst_si6_3")))
            End If
            If (Not (ds.Tables("school_mst_si7_3")) Is Nothing) Then
                MyBase.Tables.Add(New school_mst_si7_3DataTable(ds.Tables("school_mst_si7_3")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
