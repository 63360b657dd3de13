Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents all_income_allyear As System.Windows.Forms.TextBox
    Friend WithEvents all_income_yearall As System.Windows.Forms.TextBox
    Friend WithEvents all_income_allyear_label As System.Windows.Forms.Label
    Friend WithEvents all_income_yearall_label As System.Windows.Forms.Label
    Friend WithEvents oth_income_end_panel As System.Windows.Forms.Panel
    Friend WithEvents oth_income_group As System.Windows.Forms.GroupBox
    Friend WithEvents oth_income_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents oth_income_all_panel As System.Windows.Forms.Panel
    Friend WithEvents oth_income_yearall As System.Windows.Forms.TextBox
    Friend WithEvents oth_income_allyear As System.Windows.Forms.TextBox
    Friend WithEvents oth_income_allyear_label As System.Windows.Forms.Label
    Friend WithEvents oth_income_yearall_label As System.Windows.Forms.Label
    Friend WithEvents re_interd_group As System.Windows.Forms.GroupBox
    Friend WithEvents re_interd_all_panel As System.Windows.Forms.Panel
    Friend WithEvents re_interd_yearall As System.Windows.Forms.TextBox
    Friend WithEvents re_interd_allyear As System.Windows.Forms.TextBox
    Friend WithEvents re_interd_allyear_label As System.Windows.Forms.Label
    Friend WithEvents re_interd_yearall_label As System.Windows.Forms.Label
    Friend WithEvents re_interd_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents tmp_income_end_panel As System.Windows.Forms.Panel
    Friend WithEvents tmp_income_group As System.Windows.Forms.GroupBox
    Friend WithEvents tmp_income_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents tmp_income_all_panel As System.Windows.Forms.Panel
    Friend WithEvents tmp_income_yearall As System.Windows.Forms.TextBox
    Friend WithEvents tmp_income_allyear As System.Windows.Forms.TextBox
    Friend WithEvents tmp_income_allyear_label As System.Windows.Forms.Label
    Friend WithEvents tmp_income_yearall_label As System.Windows.Forms.Label
    Friend WithEvents ano_income_end_panel As System.Windows.Forms.Panel
    Friend WithEvents ano_income_group As System.Windows.Forms.GroupBox
    Friend WithEvents ano_income_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents ano_income_all_panel As System.Windows.Forms.Panel
    Friend WithEvents ano_income_yearall As System.Windows.Forms.TextBox
    Friend WithEvents ano_income_allyear As System.Windows.Forms.TextBox
    Friend WithEvents ano_income_allyear_label As System.Windows.Forms.Label
    Friend WithEvents ano_income_yearall_label As System.Windows.Forms.Label
    Friend WithEvents tax_group As System.Windows.Forms.GroupBox
    Friend WithEvents tax_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents tax_all_panel As System.Windows.Forms.Panel
    Friend WithEvents tax_yearall As System.Windows.Forms.TextBox
    Friend WithEvents tax_allyear As System.Windows.Forms.TextBox
    Friend WithEvents tax_allyear_label As System.Windows.Forms.Label
End Class
