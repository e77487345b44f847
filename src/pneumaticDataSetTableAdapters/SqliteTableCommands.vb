Option Strict Off
Option Explicit On

Namespace pneumaticDataSetTableAdapters

    ''' <summary>
    ''' Builds a table adapter's table mapping and its INSERT and UPDATE commands on the SQLite
    ''' catalogue from the typed table's columns, in the layout the Insert and Update slices fill by
    ''' position: INSERT takes one parameter per column in table order; UPDATE takes the new values,
    ''' then the original key (the first column), then for every other column an is-null flag
    ''' (1 when the original is null) and the original value, matched as the generated adapters do.
    ''' </summary>
    Friend Module SqliteTableCommands

        Friend Sub InitCommands(ByVal adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter, ByVal connection As Global.Mono.Data.Sqlite.SqliteConnection, ByVal table As Global.System.Data.DataTable)
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = table.TableName
            Dim insertCommand As New Global.Mono.Data.Sqlite.SqliteCommand()
            Dim updateCommand As New Global.Mono.Data.Sqlite.SqliteCommand()
            Dim names As New Global.System.Collections.Generic.List(Of String)
            Dim values As New Global.System.Collections.Generic.List(Of String)
            Dim sets As New Global.System.Collections.Generic.List(Of String)
            Dim originals As New Global.System.Collections.Generic.List(Of String)
            Dim column As Global.System.Data.DataColumn
            Dim same As String
            Dim i As Integer
            Dim n As Integer = table.Columns.Count
            For i = 0 To n - 1
                column = table.Columns(i)
                tableMapping.ColumnMappings.Add(column.ColumnName, column.ColumnName)
                names.Add("[" & column.ColumnName & "]")
                values.Add("@p" & i)
                sets.Add("[" & column.ColumnName & "] = @p" & i)
                insertCommand.Parameters.Add(NewParameter("@p" & i, column.ColumnName, Global.System.Data.DataRowVersion.Current, False))
                updateCommand.Parameters.Add(NewParameter("@p" & i, column.ColumnName, Global.System.Data.DataRowVersion.Current, False))
            Next
            originals.Add("([" & table.Columns(0).ColumnName & "] = @p" & n & ")")
            updateCommand.Parameters.Add(NewParameter("@p" & n, table.Columns(0).ColumnName, Global.System.Data.DataRowVersion.Original, False))
            For i = 1 To n - 1
                column = table.Columns(i)
                ' SQLite keeps REAL as a double, so a Single read back matches only to its own precision.
                If column.DataType Is GetType(Single) Then
                    same = "ABS([" & column.ColumnName & "] - @p" & (n + 2 * i) & ") <= 1E-6 * ABS([" & column.ColumnName & "])"
                Else
                    same = "[" & column.ColumnName & "] = @p" & (n + 2 * i)
                End If
                originals.Add("((@p" & (n + 2 * i - 1) & " = 1 AND [" & column.ColumnName & "] IS NULL) OR (" & same & "))")
                updateCommand.Parameters.Add(NewParameter("@p" & (n + 2 * i - 1), column.ColumnName, Global.System.Data.DataRowVersion.Original, True))
                updateCommand.Parameters.Add(NewParameter("@p" & (n + 2 * i), column.ColumnName, Global.System.Data.DataRowVersion.Original, False))
            Next
            adapter.TableMappings.Add(tableMapping)
            insertCommand.Connection = connection
            insertCommand.CommandText = "INSERT INTO [" & table.TableName & "] (" & String.Join(", ", names.ToArray()) & ") VALUES (" & String.Join(", ", values.ToArray()) & ")"
            insertCommand.CommandType = Global.System.Data.CommandType.Text
            adapter.InsertCommand = insertCommand
            updateCommand.Connection = connection
            updateCommand.CommandText = "UPDATE [" & table.TableName & "] SET " & String.Join(", ", sets.ToArray()) & " WHERE (" & String.Join(" AND ", originals.ToArray()) & ")"
            updateCommand.CommandType = Global.System.Data.CommandType.Text
            adapter.UpdateCommand = updateCommand
        End Sub

        Private Function NewParameter(ByVal name As String, ByVal sourceColumn As String, ByVal version As Global.System.Data.DataRowVersion, ByVal nullFlag As Boolean) As Global.Mono.Data.Sqlite.SqliteParameter
            Dim parameter As New Global.Mono.Data.Sqlite.SqliteParameter(name)
            parameter.SourceColumn = sourceColumn
            parameter.SourceVersion = version
            parameter.SourceColumnNullMapping = nullFlag
            Return parameter
        End Function

    End Module

End Namespace
