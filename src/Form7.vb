<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Windows Forms designer rewrites these declarations from the form layout, so hand edits
    ''' here may be lost. Components added to this container are disposed along with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents. Assigning a new object to one of these fields
    ''' rebinds any Handles clause on it, and assigning Nothing detaches those handlers.
    ''' </summary>
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Labels are declared here in runs of five after each Panel. Declaration order sets neither a
    ''' control's parent nor its tab order. A label appears inside a panel only when it is added to
    ''' that panel's Controls collection, so moving a declaration in this list changes nothing on
    ''' screen.
    ''' </summary>
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button does nothing on its own when clicked. Any closing or other action comes from a
    ''' Click handler bound through a Handles clause on this field, or from its DialogResult
    ''' property.
    ''' </summary>
    Friend WithEvents window_close_btn As System.Windows.Forms.Button
    ''' <summary>
    ''' Every field ending in _up_per is a TextBox, so its Text is a String and is empty when
    ''' nothing has been typed. Code that reads it as a number must convert it and decide what an
    ''' empty or non-numeric entry means. For example, reading "" straight into a Double fails at
    ''' run time.
    ''' </summary>
    Friend WithEvents oth_inc_up_per1 As System.Windows.Forms.TextBox
    Friend WithEvents re_interd_up_per As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tmp_inc_up_per As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' deposi_up_per1, deposi_up_per2 and deposi_up_per3 form a numbered series, as oth_inc_up_per1
    ''' to oth_inc_up_per3 do further down. These fields are Friend, so any code in the same
    ''' assembly can reach them by name. Renaming one breaks early-bound references and Handles
    ''' clauses at compile time. Calls made through the late-bound obj field fail only at run time.
    ''' </summary>
    Friend WithEvents deposi_up_per1 As System.Windows.Forms.TextBox
    Friend WithEvents education_up_per As System.Windows.Forms.TextBox
    Friend WithEvents housing_up_per As System.Windows.Forms.TextBox
    Friend WithEvents payment_up_per As System.Windows.Forms.TextBox
    Friend WithEvents ano_ins_up_per As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents deposi_up_per2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents deposi_up_per3 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the typed DataSet for the local database. Rows filled into it are an in-memory copy,
    ''' and they reach the database only when a table adapter's Update runs.
    ''' </summary>
    Friend WithEvents MoneyDataSet As MONEY_BALANCE_PLANNING.moneyDataSet
    ''' <summary>
    ''' Each BindingSource shares its table name with a table adapter (pay, dep, ain, in). Keep the
    ''' names matched when renaming so readers can still pair them.
    ''' </summary>
    Friend WithEvents IncreasebudgetpaytblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fill on a table adapter loads rows into the matching moneyDataSet table. Update sends that
    ''' table's added, modified and deleted rows to the database as insert, update and delete
    ''' commands. On success it accepts the changes, so an Update called again without further edits
    ''' sends nothing.
    ''' </summary>
    Friend WithEvents Increase_budget_pay_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter
    Friend WithEvents IncreasebudgetdeptblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' As with the pay, ain and in adapters, a row edited in MoneyDataSet stays only in memory
    ''' until it reaches this adapter's Update. That can happen through a direct call or through
    ''' TableAdapterManager1.UpdateAll when this adapter is assigned to the manager.
    ''' </summary>
    Friend WithEvents Increase_budget_dep_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_dep_tblTableAdapter
    ''' <summary>
    ''' Both fields are plain TextBoxes with free-text entry, so nothing here limits what can be
    ''' typed into them. Any code that uses their Text as a key or count has to check for an empty
    ''' or badly formed value first.
    ''' </summary>
    Friend WithEvents family_no_text As System.Windows.Forms.TextBox
    Friend WithEvents fami_pat_no_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TableAdapterManager saves changes for all its assigned adapters in one UpdateAll call and
    ''' orders them by the dataset's table relations. An adapter not assigned to it is left out of
    ''' that save.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' This adapter is declared after TableAdapterManager1, but declaration order does not decide
    ''' which adapters the manager saves. Only assigning the manager's adapter properties does that.
    ''' </summary>
    Friend WithEvents Increase_budget_ain_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_ain_tblTableAdapter
    Friend WithEvents IncreasebudgetaintblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents oth_inc_up_per3 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' oth_inc_up_per2 sits in Panel7's run, while oth_inc_up_per1 and oth_inc_up_per3 are declared
    ''' elsewhere. Code that walks the series must list all three fields by name, because nothing
    ''' groups them into an array.
    ''' </summary>
    Friend WithEvents oth_inc_up_per2 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents leisure_up_per As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents durable_goods_up_per As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents disp_up_per As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents death_arrd_up_per As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' When a TextBox is bound through a BindingSource, a typed value goes into the current row
    ''' only when the control validates. The row edit itself stays pending until EndEdit runs on the
    ''' BindingSource. Calling the adapter's Update before EndEdit can therefore leave the last edit
    ''' unsaved.
    ''' </summary>
    Friend WithEvents IncreasebudgetintblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Increase_budget_in_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_in_tblTableAdapter
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    ''' <summary>
    ''' dis_deposi_up_per1 and eme_deposi_up_per1 have only the 1 member of what looks like a
    ''' numbered set. Adding a 2 or 3 field means declaring it here and placing it on a panel.
    ''' </summary>
    Friend WithEvents dis_deposi_up_per1 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents eme_deposi_up_per1 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label111 to Label113 follow Panel12's five labels with no Panel declared between them. Like
    ''' every control in this class, they must be read or changed only on the thread that created
    ''' the form, because Windows Forms controls are not thread-safe.
    ''' </summary>
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label

    ''' <summary>
    ''' Because this field is typed As Object, member calls through it are late bound. They are
    ''' checked only at run time and compile only with Option Strict Off.
    ''' </summary>
    Public obj As Object
End Class
