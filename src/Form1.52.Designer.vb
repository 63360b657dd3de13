Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Areamst1BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mst_1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mst_1TableAdapter
    Friend WithEvents Areamst11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mst1_1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mst1_1TableAdapter
    Friend WithEvents Areamst21BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mst2_1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mst2_1TableAdapter
    Friend WithEvents Areamst31BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mst3_1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mst3_1TableAdapter
    Friend WithEvents Areamst41BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mst4_1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mst4_1TableAdapter
    Friend WithEvents Areamst51BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mst5_1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mst5_1TableAdapter
End Class
