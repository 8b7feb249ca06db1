Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class ds_food_desc
    Inherits Global.System.Data.DataSet
    
    Private tableFOOD_DES As FOOD_DESDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "ds_food_desc"
        Me.tableFOOD_DES = New FOOD_DESDataTable()
        MyBase.Tables.Add(Me.tableFOOD_DES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FOOD_DES() As FOOD_DESDataTable
        Get
            Return Me.tableFOOD_DES
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class FOOD_DESDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("FOOD_DES")
            MyBase.Columns.Add("NDB_No", GetType(String))
            MyBase.Columns.Add("Desc", GetType(String))
        End Sub
    End Class
End Class

Namespace ds_food_descTableAdapters
    
    '''<summary>
    '''Fills FOOD_DES with the foods of one food group (Fill) or with the foods whose description
    '''holds a text (FillBy).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class FOOD_DESTableAdapter
        Inherits Global.ZenraRen.SqliteTableAdapter
        
        Public Overridable Function Fill(ByVal dataTable As ds_food_desc.FOOD_DESDataTable, ByVal FdGrp_Cd As String) As Integer
            Return Me.FillTable(dataTable, "SELECT NDB_No, Long_Desc AS ""Desc"" FROM FOOD_DES WHERE FdGrp_Cd = @FdGrp_Cd ORDER BY Long_Desc",  _
                New Global.Mono.Data.Sqlite.SqliteParameter("@FdGrp_Cd", FdGrp_Cd))
        End Function
        
        Public Overridable Function FillBy(ByVal dataTable As ds_food_desc.FOOD_DESDataTable, ByVal Long_Desc As String) As Integer
            Return Me.FillTable(dataTable, "SELECT NDB_No, Long_Desc AS ""Desc"" FROM FOOD_DES WHERE Long_Desc LIKE '%' || @Long_Desc || '%' ORDER BY Long_Desc",  _
                New Global.Mono.Data.Sqlite.SqliteParameter("@Long_Desc", Long_Desc))
        End Function
    End Class
End Namespace
