Option Strict Off
Option Explicit On

Namespace DataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._change_mst11TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst10TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst9TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst8TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mst3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mst4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mst5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mst6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mst7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prepara_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._yubin_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst1_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst2_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst3_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst7_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst6_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst5_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst4_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst3_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst2_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst1_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._area_mst_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst7_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst6_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst5_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst4_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst3_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst2_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst1_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sch_status_mst_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst1_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst2_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst3_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst4_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst5_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst6_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._study_mst7_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst1_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst2_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst3_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst4_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst5_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst6_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._collenge_mst7_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_meTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_me7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_seTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_se7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_miTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_mi7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_siTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si5_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si6_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si7_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si5_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si6_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si7_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si5_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si6_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._school_mst_si7_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
    End Class
    
End Namespace
