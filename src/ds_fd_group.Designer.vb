Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class ds_fd_group
    Inherits Global.System.Data.DataSet
    
    Private tableFD_GROUP As FD_GROUPDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "ds_fd_group"
        Me.tableFD_GROUP = New FD_GROUPDataTable()
        MyBase.Tables.Add(Me.tableFD_GROUP)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property FD_GROUP() As FD_GROUPDataTable
        Get
            Return Me.tableFD_GROUP
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class FD_GROUPDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("FD_GROUP")
            MyBase.Columns.Add("FdGrp_Cd", GetType(String))
            MyBase.Columns.Add("FdGrp_Desc", GetType(String))
        End Sub
    End Class
End Class

Namespace ds_fd_groupTableAdapters
    
    '''<summary>
    '''Fills FD_GROUP with every food group of the nutrient database.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class FD_GROUPTableAdapter
        Inherits Global.ZenraRen.SqliteTableAdapter
        
        Public Overridable Function Fill(ByVal dataTable As ds_fd_group.FD_GROUPDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT FdGrp_Cd, FdGrp_Desc FROM FD_GROUP ORDER BY FdGrp_Desc")
        End Function
    End Class
End Namespace
