''' <summary>
''' What the TableAdapters of the typed datasets share: each fill opens the nutrient database that
''' My.Settings.sr20ConnectionString names and runs one SELECT with its parameters.
''' </summary>
Public MustInherit Class SqliteTableAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' When True, a fill first removes the rows that the table holds.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean

    Protected Function FillTable(ByVal dataTable As DataTable, ByVal commandText As String, ByVal ParamArray parameters() As Mono.Data.Sqlite.SqliteParameter) As Integer
        Using connection As New Mono.Data.Sqlite.SqliteConnection(My.Settings.sr20ConnectionString)
            Dim command As New Mono.Data.Sqlite.SqliteCommand(commandText, connection)
            command.Parameters.AddRange(parameters)
            If ClearBeforeFill Then dataTable.Clear()
            Return New Mono.Data.Sqlite.SqliteDataAdapter(command).Fill(dataTable)
        End Using
    End Function
End Class
