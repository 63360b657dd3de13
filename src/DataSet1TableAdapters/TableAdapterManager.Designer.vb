Namespace DataSet1TableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _change_mst11TableAdapter As change_mst11TableAdapter
        
        Private _change_mst10TableAdapter As change_mst10TableAdapter
        
        Private _change_mst9TableAdapter As change_mst9TableAdapter
        
        Private _change_mst8TableAdapter As change_mst8TableAdapter
        
        Private _change_mst7TableAdapter As change_mst7TableAdapter
        
        Private _change_mst6TableAdapter As change_mst6TableAdapter
        
        Private _change_mst5TableAdapter As change_mst5TableAdapter
        
        Private _change_mst4TableAdapter As change_mst4TableAdapter
        
        Private _change_mst3TableAdapter As change_mst3TableAdapter
        
        Private _change_mst2TableAdapter As change_mst2TableAdapter
        
        Private _change_mst1TableAdapter As change_mst1TableAdapter
        
        Private _change_mstTableAdapter As change_mstTableAdapter
        
        Private _prepara_mst1TableAdapter As prepara_mst1TableAdapter
        
        Private _prepara_mst2TableAdapter As prepara_mst2TableAdapter
        
        Private _prepara_mst3TableAdapter As prepara_mst3TableAdapter
        
        Private _prepara_mst4TableAdapter As prepara_mst4TableAdapter
        
        Private _prepara_mst5TableAdapter As prepara_mst5TableAdapter
        
        Private _prepara_mst6TableAdapter As prepara_mst6TableAdapter
        
        Private _prepara_mst7TableAdapter As prepara_mst7TableAdapter
        
        Private _prepara_mstTableAdapter As prepara_mstTableAdapter
        
        Private _sch_status_mstTableAdapter As sch_status_mstTableAdapter
        
        Private _area_mstTableAdapter As area_mstTableAdapter
        
        Private _collenge_mstTableAdapter As collenge_mstTableAdapter
        
        Private _school_mstTableAdapter As school_mstTableAdapter
        
        Private _study_mstTableAdapter As study_mstTableAdapter
        
        Private _school_mst1TableAdapter As school_mst1TableAdapter
        
        Private _school_mst2TableAdapter As school_mst2TableAdapter
        
        Private _school_mst3TableAdapter As school_mst3TableAdapter
        
        Private _yubin_tblTableAdapter As yubin_tblTableAdapter
        
        Private _sch_status_mst1TableAdapter As sch_status_mst1TableAdapter
        
        Private _sch_status_mst2TableAdapter As sch_status_mst2TableAdapter
        
        Private _sch_status_mst3TableAdapter As sch_status_mst3TableAdapter
        
        Private _sch_status_mst4TableAdapter As sch_status_mst4TableAdapter
        
        Private _sch_status_mst5TableAdapter As sch_status_mst5TableAdapter
        
        Private _sch_status_mst6TableAdapter As sch_status_mst6TableAdapter
        
        Private _sch_status_mst7TableAdapter As sch_status_mst7TableAdapter
        
        Private _study_mst1TableAdapter As study_mst1TableAdapter
        
        Private _study_mst2TableAdapter As study_mst2TableAdapter
        
        Private _study_mst3TableAdapter As study_mst3TableAdapter
        
        Private _study_mst4TableAdapter As study_mst4TableAdapter
        
        Private _study_mst5TableAdapter As study_mst5TableAdapter
        
        Private _study_mst6TableAdapter As study_mst6TableAdapter
        
        Private _study_mst7TableAdapter As study_mst7TableAdapter
        
        Private _area_mst1TableAdapter As area_mst1TableAdapter
        
        Private _area_mst2TableAdapter As area_mst2TableAdapter
        
        Private _area_mst3TableAdapter As area_mst3TableAdapter
        
        Private _area_mst4TableAdapter As area_mst4TableAdapter
        
        Private _area_mst5TableAdapter As area_mst5TableAdapter
        
        Private _area_mst6TableAdapter As area_mst6TableAdapter
        
        Private _area_mst7TableAdapter As area_mst7TableAdapter
        
        Private _collenge_mst1TableAdapter As collenge_mst1TableAdapter
        
        Private _collenge_mst2TableAdapter As collenge_mst2TableAdapter
        
        Private _collenge_mst3TableAdapter As collenge_mst3TableAdapter
        
        Private _collenge_mst4TableAdapter As collenge_mst4TableAdapter
        
        Private _collenge_mst5TableAdapter As collenge_mst5TableAdapter
        
        Private _collenge_mst6TableAdapter As collenge_mst6TableAdapter
        
        Private _collenge_mst7TableAdapter As collenge_mst7TableAdapter
        
        Private _school_mst_1TableAdapter As school_mst_1TableAdapter
        
        Private _school_mst_2TableAdapter As school_mst_2TableAdapter
        
        Private _school_mst_3TableAdapter As school_mst_3TableAdapter
        
        Private _school_mst_4TableAdapter As school_mst_4TableAdapter
        
        Private _school_mst_5TableAdapter As school_mst_5TableAdapter
        
        Private _school_mst_6TableAdapter As school_mst_6TableAdapter
        
        Private _school_mst_7TableAdapter As school_mst_7TableAdapter
        
        Private _school_mst1_1TableAdapter As school_mst1_1TableAdapter
        
        Private _school_mst1_2TableAdapter As school_mst1_2TableAdapter
        
        Private _school_mst1_3TableAdapter As school_mst1_3TableAdapter
        
        Private _school_mst1_4TableAdapter As school_mst1_4TableAdapter
        
        Private _school_mst1_5TableAdapter As school_mst1_5TableAdapter
        
        Private _school_mst1_6TableAdapter As school_mst1_6TableAdapter
        
        Private _school_mst1_7TableAdapter As school_mst1_7TableAdapter
        
        Private _school_mst2_1TableAdapter As school_mst2_1TableAdapter
        
        Private _school_mst2_2TableAdapter As school_mst2_2TableAdapter
        
        Private _school_mst2_3TableAdapter As school_mst2_3TableAdapter
        
        Private _school_mst2_4TableAdapter As school_mst2_4TableAdapter
        
        Private _school_mst2_5TableAdapter As school_mst2_5TableAdapter
        
        Private _school_mst2_6TableAdapter As school_mst2_6TableAdapter
        
        Private _school_mst2_7TableAdapter As school_mst2_7TableAdapter
        
        Private _school_mst3_1TableAdapter As school_mst3_1TableAdapter
        
        Private _school_mst3_2TableAdapter As school_mst3_2TableAdapter
        
        Private _school_mst3_3TableAdapter As school_mst3_3TableAdapter
        
        Private _school_mst3_4TableAdapter As school_mst3_4TableAdapter
        
        Private _school_mst3_5TableAdapter As school_mst3_5TableAdapter
        
        Private _school_mst3_6TableAdapter As school_mst3_6TableAdapter
        
        Private _school_mst3_7TableAdapter As school_mst3_7TableAdapter
        
        Private _area_mst_1TableAdapter As area_mst_1TableAdapter
        
        Private _area_mst1_1TableAdapter As area_mst1_1TableAdapter
        
        Private _area_mst2_1TableAdapter As area_mst2_1TableAdapter
        
        Private _area_mst3_1TableAdapter As area_mst3_1TableAdapter
        
        Private _area_mst4_1TableAdapter As area_mst4_1TableAdapter
        
        Private _area_mst5_1TableAdapter As area_mst5_1TableAdapter
        
        Private _area_mst6_1TableAdapter As area_mst6_1TableAdapter
        
        Private _area_mst7_1TableAdapter As area_mst7_1TableAdapter
        
        Private _area_mst_2TableAdapter As area_mst_2TableAdapter
        
        Private _area_mst1_2TableAdapter As area_mst1_2TableAdapter
        
        Private _area_mst2_2TableAdapter As area_mst2_2TableAdapter
        
        Private _area_mst3_2TableAdapter As area_mst3_2TableAdapter
        
        Private _area_mst4_2TableAdapter As area_mst4_2TableAdapter
        
        Private _area_mst5_2TableAdapter As area_mst5_2TableAdapter
        
        Private _area_mst6_2TableAdapter As area_mst6_2TableAdapter
        
        Private _area_mst7_2TableAdapter As area_mst7_2TableAdapter
        
        Private _area_mst_3TableAdapter As area_mst_3TableAdapter
        
        Private _area_mst1_3TableAdapter As area_mst1_3TableAdapter
        
        Private _area_mst2_3TableAdapter As area_mst2_3TableAdapter
        
        Private _area_mst3_3TableAdapter As area_mst3_3TableAdapter
        
        Private _area_mst4_3TableAdapter As area_mst4_3TableAdapter
        
        Private _area_mst5_3TableAdapter As area_mst5_3TableAdapter
        
        Private _area_mst6_3TableAdapter As area_mst6_3TableAdapter
        
        Private _area_mst7_3TableAdapter As area_mst7_3TableAdapter
        
        Private _area_mst7_4TableAdapter As area_mst7_4TableAdapter
        
        Private _area_mst6_4TableAdapter As area_mst6_4TableAdapter
        
        Private _area_mst5_4TableAdapter As area_mst5_4TableAdapter
        
        Private _area_mst4_4TableAdapter As area_mst4_4TableAdapter
        
        Private _area_mst3_4TableAdapter As area_mst3_4TableAdapter
        
        Private _area_mst2_4TableAdapter As area_mst2_4TableAdapter
        
        Private _area_mst1_4TableAdapter As area_mst1_4TableAdapter
        
        Private _area_mst_4TableAdapter As area_mst_4TableAdapter
        
        Private _sch_status_mst_1TableAdapter As sch_status_mst_1TableAdapter
        
        Private _sch_status_mst1_1TableAdapter As sch_status_mst1_1TableAdapter
        
        Private _sch_status_mst2_1TableAdapter As sch_status_mst2_1TableAdapter
        
        Private _sch_status_mst3_1TableAdapter As sch_status_mst3_1TableAdapter
        
        Private _sch_status_mst4_1TableAdapter As sch_status_mst4_1TableAdapter
        
        Private _sch_status_mst5_1TableAdapter As sch_status_mst5_1TableAdapter
        
        Private _sch_status_mst6_1TableAdapter As sch_status_mst6_1TableAdapter
        
        Private _sch_status_mst7_1TableAdapter As sch_status_mst7_1TableAdapter
        
        Private _sch_status_mst_2TableAdapter As sch_status_mst_2TableAdapter
        
        Private _sch_status_mst1_2TableAdapter As sch_status_mst1_2TableAdapter
        
        Private _sch_status_mst2_2TableAdapter As sch_status_mst2_2TableAdapter
        
        Private _sch_status_mst3_2TableAdapter As sch_status_mst3_2TableAdapter
        
        Private _sch_status_mst4_2TableAdapter As sch_status_mst4_2TableAdapter
        
        Private _sch_status_mst5_2TableAdapter As sch_status_mst5_2TableAdapter
        
        Private _sch_status_mst6_2TableAdapter As sch_status_mst6_2TableAdapter
        
        Private _sch_status_mst7_2TableAdapter As sch_status_mst7_2TableAdapter
        
        Private _sch_status_mst7_3TableAdapter As sch_status_mst7_3TableAdapter
        
        Private _sch_status_mst6_3TableAdapter As sch_status_mst6_3TableAdapter
        
        Private _sch_status_mst5_3TableAdapter As sch_status_mst5_3TableAdapter
        
        Private _sch_status_mst4_3TableAdapter As sch_status_mst4_3TableAdapter
        
        Private _sch_status_mst3_3TableAdapter As sch_status_mst3_3TableAdapter
        
        Private _sch_status_mst2_3TableAdapter As sch_status_mst2_3TableAdapter
        
        Private _sch_status_mst1_3TableAdapter As sch_status_mst1_3TableAdapter
        
        Private _sch_status_mst_3TableAdapter As sch_status_mst_3TableAdapter
        
        Private _sch_status_mst7_4TableAdapter As sch_status_mst7_4TableAdapter
        
        Private _sch_status_mst6_4TableAdapter As sch_status_mst6_4TableAdapter
        
        Private _sch_status_mst5_4TableAdapter As sch_status_mst5_4TableAdapter
        
        Private _sch_status_mst4_4TableAdapter As sch_status_mst4_4TableAdapter
        
        Private _sch_status_mst3_4TableAdapter As sch_status_mst3_4TableAdapter
        
        Private _sch_status_mst2_4TableAdapter As sch_status_mst2_4TableAdapter
        
        Private _sch_status_mst1_4TableAdapter As sch_status_mst1_4TableAdapter
        
        Private _sch_status_mst_4TableAdapter As sch_status_mst_4TableAdapter
        
        Private _study_mst_1TableAdapter As study_mst_1TableAdapter
        
        Private _study_mst1_1TableAdapter As study_mst1_1TableAdapter
        
        Private _study_mst2_1TableAdapter As study_mst2_1TableAdapter
        
        Private _study_mst3_1TableAdapter As study_mst3_1TableAdapter
        
        Private _study_mst4_1TableAdapter As study_mst4_1TableAdapter
        
        Private _study_mst5_1TableAdapter As study_mst5_1TableAdapter
        
        Private _study_mst6_1TableAdapter As study_mst6_1TableAdapter
        
        Private _study_mst7_1TableAdapter As study_mst7_1TableAdapter
        
        Private _study_mst7_2TableAdapter As study_mst7_2TableAdapter
        
        Private _study_mst6_2TableAdapter As study_mst6_2TableAdapter
        
        Private _study_mst5_2TableAdapter As study_mst5_2TableAdapter
        
        Private _study_mst4_2TableAdapter As study_mst4_2TableAdapter
        
        Private _study_mst3_2TableAdapter As study_mst3_2TableAdapter
        
        Private _study_mst2_2TableAdapter As study_mst2_2TableAdapter
        
        Private _study_mst1_2TableAdapter As study_mst1_2TableAdapter
        
        Private _study_mst_2TableAdapter As study_mst_2TableAdapter
        
        Private _study_mst_3TableAdapter As study_mst_3TableAdapter
        
        Private _study_mst1_3TableAdapter As study_mst1_3TableAdapter
        
        Private _study_mst2_3TableAdapter As study_mst2_3TableAdapter
        
        Private _study_mst3_3TableAdapter As study_mst3_3TableAdapter
        
        Private _study_mst4_3TableAdapter As study_mst4_3TableAdapter
        
        Private _study_mst5_3TableAdapter As study_mst5_3TableAdapter
        
        Private _study_mst6_3TableAdapter As study_mst6_3TableAdapter
        
        Private _study_mst7_3TableAdapter As study_mst7_3TableAdapter
        
        Private _study_mst_4TableAdapter As study_mst_4TableAdapter
        
        Private _study_mst1_4TableAdapter As study_mst1_4TableAdapter
        
        Private _study_mst2_4TableAdapter As study_mst2_4TableAdapter
        
        Private _study_mst3_4TableAdapter As study_mst3_4TableAdapter
        
        Private _study_mst4_4TableAdapter As study_mst4_4TableAdapter
        
        Private _study_mst5_4TableAdapter As study_mst5_4TableAdapter
        
        Private _study_mst6_4TableAdapter As study_mst6_4TableAdapter
        
        Private _study_mst7_4TableAdapter As study_mst7_4TableAdapter
        
        Private _collenge_mst_1TableAdapter As collenge_mst_1TableAdapter
        
        Private _collenge_mst1_1TableAdapter As collenge_mst1_1TableAdapter
        
        Private _collenge_mst2_1TableAdapter As collenge_mst2_1TableAdapter
        
        Private _collenge_mst3_1TableAdapter As collenge_mst3_1TableAdapter
        
        Private _collenge_mst4_1TableAdapter As collenge_mst4_1TableAdapter
        
        Private _collenge_mst5_1TableAdapter As collenge_mst5_1TableAdapter
        
        Private _collenge_mst6_1TableAdapter As collenge_mst6_1TableAdapter
        
        Private _collenge_mst7_1TableAdapter As collenge_mst7_1TableAdapter
        
        Private _collenge_mst_2TableAdapter As collenge_mst_2TableAdapter
        
        Private _collenge_mst1_2TableAdapter As collenge_mst1_2TableAdapter
        
        Private _collenge_mst2_2TableAdapter As collenge_mst2_2TableAdapter
        
        Private _collenge_mst3_2TableAdapter As collenge_mst3_2TableAdapter
        
        Private _collenge_mst4_2TableAdapter As collenge_mst4_2TableAdapter
        
        Private _collenge_mst5_2TableAdapter As collenge_mst5_2TableAdapter
        
        Private _collenge_mst6_2TableAdapter As collenge_mst6_2TableAdapter
        
        Private _collenge_mst7_2TableAdapter As collenge_mst7_2TableAdapter
        
        Private _collenge_mst_3TableAdapter As collenge_mst_3TableAdapter
        
        Private _collenge_mst1_3TableAdapter As collenge_mst1_3TableAdapter
        
        Private _collenge_mst2_3TableAdapter As collenge_mst2_3TableAdapter
        
        Private _collenge_mst3_3TableAdapter As collenge_mst3_3TableAdapter
        
        Private _collenge_mst4_3TableAdapter As collenge_mst4_3TableAdapter
        
        Private _collenge_mst5_3TableAdapter As collenge_mst5_3TableAdapter
        
        Private _collenge_mst6_3TableAdapter As collenge_mst6_3TableAdapter
        
        Private _collenge_mst7_3TableAdapter As collenge_mst7_3TableAdapter
        
        Private _collenge_mst_4TableAdapter As collenge_mst_4TableAdapter
        
        Private _collenge_mst1_4TableAdapter As collenge_mst1_4TableAdapter
        
        Private _collenge_mst2_4TableAdapter As collenge_mst2_4TableAdapter
        
        Private _collenge_mst3_4TableAdapter As collenge_mst3_4TableAdapter
        
        Private _collenge_mst4_4TableAdapter As collenge_mst4_4TableAdapter
        
        Private _collenge_mst5_5TableAdapter As collenge_mst5_5TableAdapter
        
        Private _collenge_mst6_4TableAdapter As collenge_mst6_4TableAdapter
        
        Private _collenge_mst7_4TableAdapter As collenge_mst7_4TableAdapter
        
        Private _school_mst_meTableAdapter As school_mst_meTableAdapter
        
        Private _school_mst_me1TableAdapter As school_mst_me1TableAdapter
        
        Private _school_mst_me2TableAdapter As school_mst_me2TableAdapter
        
        Private _school_mst_me3TableAdapter As school_mst_me3TableAdapter
        
        Private _school_mst_me4TableAdapter As school_mst_me4TableAdapter
        
        Private _school_mst_me5TableAdapter As school_mst_me5TableAdapter
        
        Private _school_mst_me6TableAdapter As school_mst_me6TableAdapter
        
        Private _school_mst_me7TableAdapter As school_mst_me7TableAdapter
        
        Private _school_mst_me_1TableAdapter As school_mst_me_1TableAdapter
        
        Private _school_mst_me1_1TableAdapter As school_mst_me1_1TableAdapter
        
        Private _school_mst_me2_1TableAdapter As school_mst_me2_1TableAdapter
        
        Private _school_mst_me3_1TableAdapter As school_mst_me3_1TableAdapter
        
        Private _school_mst_me4_1TableAdapter As school_mst_me4_1TableAdapter
        
        Private _school_mst_me5_1TableAdapter As school_mst_me5_1TableAdapter
        
        Private _school_mst_me6_1TableAdapter As school_mst_me6_1TableAdapter
        
        Private _school_mst_me7_1TableAdapter As school_mst_me7_1TableAdapter
        
        Private _school_mst_me_2TableAdapter As school_mst_me_2TableAdapter
        
        Private _school_mst_me1_2TableAdapter As school_mst_me1_2TableAdapter
        
        Private _school_mst_me2_2TableAdapter As school_mst_me2_2TableAdapter
        
        Private _school_mst_me3_2TableAdapter As school_mst_me3_2TableAdapter
        
        Private _school_mst_me4_2TableAdapter As school_mst_me4_2TableAdapter
        
        Private _school_mst_me5_2TableAdapter As school_mst_me5_2TableAdapter
        
        Private _school_mst_me6_2TableAdapter As school_mst_me6_2TableAdapter
        
        Private _school_mst_me7_2TableAdapter As school_mst_me7_2TableAdapter
        
        Private _school_mst_me_3TableAdapter As school_mst_me_3TableAdapter
        
        Private _school_mst_me1_3TableAdapter As school_mst_me1_3TableAdapter
        
        Private _school_mst_me2_3TableAdapter As school_mst_me2_3TableAdapter
        
        Private _school_mst_me3_3TableAdapter As school_mst_me3_3TableAdapter
        
        Private _school_mst_me4_3TableAdapter As school_mst_me4_3TableAdapter
        
        Private _school_mst_me5_3TableAdapter As school_mst_me5_3TableAdapter
        
        Private _school_mst_me6_3TableAdapter As school_mst_me6_3TableAdapter
        
        Private _school_mst_me7_3TableAdapter As school_mst_me7_3TableAdapter
        
        Private _school_mst_seTableAdapter As school_mst_seTableAdapter
        
        Private _school_mst_se_1TableAdapter As school_mst_se_1TableAdapter
        
        Private _school_mst_se_2TableAdapter As school_mst_se_2TableAdapter
        
        Private _school_mst_se_3TableAdapter As school_mst_se_3TableAdapter
        
        Private _school_mst_se1TableAdapter As school_mst_se1TableAdapter
        
        Private _school_mst_se2TableAdapter As school_mst_se2TableAdapter
        
        Private _school_mst_se3TableAdapter As school_mst_se3TableAdapter
        
        Private _school_mst_se4TableAdapter As school_mst_se4TableAdapter
        
        Private _school_mst_se5TableAdapter As school_mst_se5TableAdapter
        
        Private _school_mst_se6TableAdapter As school_mst_se6TableAdapter
        
        Private _school_mst_se7TableAdapter As school_mst_se7TableAdapter
        
        Private _school_mst_se1_1TableAdapter As school_mst_se1_1TableAdapter
        
        Private _school_mst_se2_1TableAdapter As school_mst_se2_1TableAdapter
        
        Private _school_mst_se3_1TableAdapter As school_mst_se3_1TableAdapter
        
        Private _school_mst_se4_1TableAdapter As school_mst_se4_1TableAdapter
        
        Private _school_mst_se5_1TableAdapter As school_mst_se5_1TableAdapter
        
        Private _school_mst_se6_1TableAdapter As school_mst_se6_1TableAdapter
        
        Private _school_mst_se7_1TableAdapter As school_mst_se7_1TableAdapter
        
        Private _school_mst_se1_2TableAdapter As school_mst_se1_2TableAdapter
        
        Private _school_mst_se2_2TableAdapter As school_mst_se2_2TableAdapter
        
        Private _school_mst_se3_2TableAdapter As school_mst_se3_2TableAdapter
        
        Private _school_mst_se4_2TableAdapter As school_mst_se4_2TableAdapter
        
        Private _school_mst_se5_2TableAdapter As school_mst_se5_2TableAdapter
        
        Private _school_mst_se6_2TableAdapter As school_mst_se6_2TableAdapter
        
        Private _school_mst_se7_2TableAdapter As school_mst_se7_2TableAdapter
        
        Private _school_mst_se1_3TableAdapter As school_mst_se1_3TableAdapter
        
        Private _school_mst_se2_3TableAdapter As school_mst_se2_3TableAdapter
        
        Private _school_mst_se3_3TableAdapter As school_mst_se3_3TableAdapter
        
        Private _school_mst_se4_3TableAdapter As school_mst_se4_3TableAdapter
        
        Private _school_mst_se5_3TableAdapter As school_mst_se5_3TableAdapter
        
        Private _school_mst_se6_3TableAdapter As school_mst_se6_3TableAdapter
        
        Private _school_mst_se7_3TableAdapter As school_mst_se7_3TableAdapter
        
        Private _school_mst_miTableAdapter As school_mst_miTableAdapter
        
        Private _school_mst_mi1TableAdapter As school_mst_mi1TableAdapter
        
        Private _school_mst_mi2TableAdapter As school_mst_mi2TableAdapter
        
        Private _school_mst_mi3TableAdapter As school_mst_mi3TableAdapter
        
        Private _school_mst_mi4TableAdapter As school_mst_mi4TableAdapter
        
        Private _school_mst_mi5TableAdapter As school_mst_mi5TableAdapter
        
        Private _school_mst_mi6TableAdapter As school_mst_mi6TableAdapter
        
        Private _school_mst_mi7TableAdapter As school_mst_mi7TableAdapter
        
        Private _school_mst_mi_1TableAdapter As school_mst_mi_1TableAdapter
        
        Private _school_mst_mi1_1TableAdapter As school_mst_mi1_1TableAdapter
        
        Private _school_mst_mi2_1TableAdapter As school_mst_mi2_1TableAdapter
        
        Private _school_mst_mi4_1TableAdapter As school_mst_mi4_1TableAdapter
        
        Private _school_mst_mi3_1TableAdapter As school_mst_mi3_1TableAdapter
        
        Private _school_mst_mi5_1TableAdapter As school_mst_mi5_1TableAdapter
        
        Private _school_mst_mi6_1TableAdapter As school_mst_mi6_1TableAdapter
        
        Private _school_mst_mi7_1TableAdapter As school_mst_mi7_1TableAdapter
        
        Private _school_mst_mi_2TableAdapter As school_mst_mi_2TableAdapter
        
        Private _school_mst_mi1_2TableAdapter As school_mst_mi1_2TableAdapter
        
        Private _school_mst_mi2_2TableAdapter As school_mst_mi2_2TableAdapter
        
        Private _school_mst_mi3_2TableAdapter As school_mst_mi3_2TableAdapter
        
        Private _school_mst_mi4_2TableAdapter As school_mst_mi4_2TableAdapter
        
        Private _school_mst_mi5_2TableAdapter As school_mst_mi5_2TableAdapter
        
        Private _school_mst_mi6_2TableAdapter As school_mst_mi6_2TableAdapter
        
        Private _school_mst_mi7_2TableAdapter As school_mst_mi7_2TableAdapter
        
        Private _school_mst_mi_3TableAdapter As school_mst_mi_3TableAdapter
        
        Private _school_mst_mi1_3TableAdapter As school_mst_mi1_3TableAdapter
        
        Private _school_mst_mi2_3TableAdapter As school_mst_mi2_3TableAdapter
        
        Private _school_mst_mi3_3TableAdapter As school_mst_mi3_3TableAdapter
        
        Private _school_mst_mi4_3TableAdapter As school_mst_mi4_3TableAdapter
        
        Private _school_mst_mi5_3TableAdapter As school_mst_mi5_3TableAdapter
        
        Private _school_mst_mi6_3TableAdapter As school_mst_mi6_3TableAdapter
        
        Private _school_mst_mi7_3TableAdapter As school_mst_mi7_3TableAdapter
        
        Private _school_mst_siTableAdapter As school_mst_siTableAdapter
        
        Private _school_mst_si1TableAdapter As school_mst_si1TableAdapter
        
        Private _school_mst_si2TableAdapter As school_mst_si2TableAdapter
        
        Private _school_mst_si3TableAdapter As school_mst_si3TableAdapter
        
        Private _school_mst_si4TableAdapter As school_mst_si4TableAdapter
        
        Private _school_mst_si5TableAdapter As school_mst_si5TableAdapter
        
        Private _school_mst_si6TableAdapter As school_mst_si6TableAdapter
        
        Private _school_mst_si7TableAdapter As school_mst_si7TableAdapter
        
        Private _school_mst_si_1TableAdapter As school_mst_si_1TableAdapter
        
        Private _school_mst_si1_1TableAdapter As school_mst_si1_1TableAdapter
        
        Private _school_mst_si2_1TableAdapter As school_mst_si2_1TableAdapter
        
        Private _school_mst_si3_1TableAdapter As school_mst_si3_1TableAdapter
        
        Private _school_mst_si4_1TableAdapter As school_mst_si4_1TableAdapter
        
        Private _school_mst_si5_1TableAdapter As school_mst_si5_1TableAdapter
        
        Private _school_mst_si6_1TableAdapter As school_mst_si6_1TableAdapter
        
        Private _school_mst_si7_1TableAdapter As school_mst_si7_1TableAdapter
        
        Private _school_mst_si_2TableAdapter As school_mst_si_2TableAdapter
        
        Private _school_mst_si1_2TableAdapter As school_mst_si1_2TableAdapter
        
        Private _school_mst_si2_2TableAdapter As school_mst_si2_2TableAdapter
        
        Private _school_mst_si3_2TableAdapter As school_mst_si3_2TableAdapter
        
        Private _school_mst_si4_2TableAdapter As school_mst_si4_2TableAdapter
        
        Private _school_mst_si5_2TableAdapter As school_mst_si5_2TableAdapter
        
        Private _school_mst_si6_2TableAdapter As school_mst_si6_2TableAdapter
        
        Private _school_mst_si7_2TableAdapter As school_mst_si7_2TableAdapter
        
        Private _school_mst_si_3TableAdapter As school_mst_si_3TableAdapter
        
        Private _school_mst_si1_3TableAdapter As school_mst_si1_3TableAdapter
        
        Private _school_mst_si2_3TableAdapter As school_mst_si2_3TableAdapter
        
        Private _school_mst_si3_3TableAdapter As school_mst_si3_3TableAdapter
        
        Private _school_mst_si4_3TableAdapter As school_mst_si4_3TableAdapter
        
        Private _school_mst_si5_3TableAdapter As school_mst_si5_3TableAdapter
        
        Private _school_mst_si6_3TableAdapter As school_mst_si6_3TableAdapter
        
        Private _school_mst_si7_3TableAdapter As school_mst_si7_3TableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property change_mst11TableAdapter() As change_mst11TableAdapter
            Get
                Return Me._change_mst11TableAdapter
            End Get
            Set
                Me._change_mst11TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property change_mst10TableAdapter() As change_mst10TableAdapter
            Get
                Return Me._change_mst10TableAdapter
            End Get
            Set
                Me._change_mst10TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property change_mst9TableAdapter() As change_mst9TableAdapter
            Get
                Return Me._change_mst9TableAdapter
            End Get
            Set
                Me._change_mst9TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property change_mst8TableAdapter() As change_mst8TableAdapter
            Get
                Return Me._change_mst8TableAdapter
            End Get
            Set
                Me._change_mst8TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property change_mst7TableAdapter() As change_mst7TableAdapter
            Get
                Return Me._change_mst7TableAdapter
            End Get
            Set
                Me._change_mst7TableAdapter = value
            End Set
        End Property
        
    End Class
    
End Namespace
