Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents ele6_year_label As System.Windows.Forms.Label
    Friend WithEvents ele3_panel As System.Windows.Forms.Panel
    Friend WithEvents ele3_year_label As System.Windows.Forms.Label
    Friend WithEvents uni_data_panel As System.Windows.Forms.Panel
    Friend WithEvents uni_name As System.Windows.Forms.Label
    Friend WithEvents preuni_data_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni_name As System.Windows.Forms.Label
    Friend WithEvents uni_preuni_panel As System.Windows.Forms.Panel
    Friend WithEvents uni4_panel As System.Windows.Forms.Panel
    Friend WithEvents uni4_year_label As System.Windows.Forms.Label
    Friend WithEvents uni1_panel As System.Windows.Forms.Panel
    Friend WithEvents uni1_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni4_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni4_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni1_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni1_year_label As System.Windows.Forms.Label
    Friend WithEvents uni5_panel As System.Windows.Forms.Panel
    Friend WithEvents uni5_year_label As System.Windows.Forms.Label
    Friend WithEvents uni2_panel As System.Windows.Forms.Panel
    Friend WithEvents uni2_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni5_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni5_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni2_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni2_year_label As System.Windows.Forms.Label
    Friend WithEvents uni_all_panel As System.Windows.Forms.Panel
    Friend WithEvents uni_all_label As System.Windows.Forms.Label
    Friend WithEvents preuni_all_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni_all_label As System.Windows.Forms.Label
    Friend WithEvents uni6_panel As System.Windows.Forms.Panel
    Friend WithEvents uni6_year_label As System.Windows.Forms.Label
    Friend WithEvents uni3_panel As System.Windows.Forms.Panel
    Friend WithEvents uni3_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni6_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni6_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni3_panel As System.Windows.Forms.Panel
    Friend WithEvents preuni3_year_label As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As MONEY_BALANCE_PLANNING.DataSet1
    Friend WithEvents SchoolmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents School_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mstTableAdapter
    Friend WithEvents Schoolmst1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents School_mst1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst1TableAdapter
    Friend WithEvents Schoolmst2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents School_mst2TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst2TableAdapter
    Friend WithEvents Schoolmst3BindingSource As System.Windows.Forms.BindingSource
End Class
