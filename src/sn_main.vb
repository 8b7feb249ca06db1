' Declares the controls and data components of a Windows form. Two table adapters, one for food
' descriptions and one for nutrient details, sit beside a food-item list box and a quick-search
' text box. A nutrient/value list view sits inside a per-100g group box. The form also fixes a
' 30-day trial length and the registry folder and value names for an initial date, registration
' email and registration code.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class sn_main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ta_food_des As ZenraRen.ds_food_descTableAdapters.FOOD_DESTableAdapter
    Friend WithEvents gb_per_100g As System.Windows.Forms.GroupBox
    Friend WithEvents lv_nutri_details As System.Windows.Forms.ListView
    Friend WithEvents Nutrient As System.Windows.Forms.ColumnHeader
    Friend WithEvents Value As System.Windows.Forms.ColumnHeader
    Friend WithEvents gb_search As System.Windows.Forms.GroupBox
    Friend WithEvents txt_quick_search As System.Windows.Forms.TextBox
    Friend WithEvents gb_item_list As System.Windows.Forms.GroupBox
    Friend WithEvents Ds_nutri_details As ZenraRen.ds_nutri_details
    Friend WithEvents ta_nutri_details As ZenraRen.ds_nutri_detailsTableAdapters.DataTable_FoodNutriDetailsTableAdapter
    Friend WithEvents lb_food_item As System.Windows.Forms.ListBox
    Friend WithEvents gb_source As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tmr_sn As System.Windows.Forms.Timer

#Region "Declarations"
    Dim animatedImage As Image
    ''' <summary>
    ''' Trial length in days, kept as a constant so it cannot change at run time.
    ''' </summary>
    Private Const c_trial_days As Integer = 30
    ''' <summary>
    ''' Registry subkey path under which the three value names below are read or written.
    ''' </summary>
    Private Const c_reg_folder As String = "SOFTWARE\ExampleVendor"
    Private Const c_reg_key_initdate As String = "InitDateSNM"
    Private Const c_reg_key_regemail As String = "RegEmailSNM"
    Private Const c_reg_key_regcode As String = "RegCodeSNM"

#End Region

End Class
