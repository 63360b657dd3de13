Partial Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents uni3_panel As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents uni3_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni6_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni6_year_label As System.Windows.Forms.Label
    Friend WithEvents mid_all_label As System.Windows.Forms.Label
    Friend WithEvents mid_all_panel As System.Windows.Forms.Panel
    Friend WithEvents kind_all_panel As System.Windows.Forms.Panel
    Friend WithEvents kind_all_label As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents preuni3_panel As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents preuni3_year_label As System.Windows.Forms.Label
    Friend WithEvents high3_year_label As System.Windows.Forms.Label
    Friend WithEvents high3_panel As System.Windows.Forms.Panel
    Friend WithEvents ele_all_panel As System.Windows.Forms.Panel
    Friend WithEvents ele_all_label As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ele2_panel As System.Windows.Forms.Panel
    Friend WithEvents ele2_year_label As System.Windows.Forms.Label
    Friend WithEvents uni6_year_label As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents uni_all_label As System.Windows.Forms.Label
    Friend WithEvents uni_all_panel As System.Windows.Forms.Panel
    Friend WithEvents mid2_year_label As System.Windows.Forms.Label
    Friend WithEvents ele5_panel As System.Windows.Forms.Panel
    Friend WithEvents ele5_year_label As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents preuni_all_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni_all_label As System.Windows.Forms.Label
    Friend WithEvents high_all_label As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents uni6_panel As System.Windows.Forms.Panel
    Friend WithEvents high_all_panel As System.Windows.Forms.Panel
    Friend WithEvents mid3_panel As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents mid3_year_label As System.Windows.Forms.Label
    Friend WithEvents School_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mstTableAdapter
    Friend WithEvents School_mst1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst1TableAdapter
    Friend WithEvents Schoolmst1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As MONEY_BALANCE_PLANNING.DataSet1
    Friend WithEvents Schoolmst2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StudymstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Schoolmst3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents School_mst2TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst2TableAdapter

End Class
