Option Strict Off
Option Explicit On

Namespace pneumaticDataSetTableAdapters

    ''' <summary>
    ''' The head of the TempStorage table adapter: its SQLite data adapter, connection, commands and
    ''' InitAdapter, which the Fill, Insert and Update slices use.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class TempStorageTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created only on the first read of Adapter, not in the constructor, so no SQLite adapter
        ''' or commands exist until something asks for them.
        ''' </summary>
        Private WithEvents _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Every new adapter starts with this set to true; nothing else in this part changes
            ' it.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                ' InitAdapter builds the adapter with its table mapping and its INSERT and UPDATE
                ' commands, so the first read pays that cost and later reads return the same
                ' instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                ' When no connection has been set, InitConnection supplies one. InitAdapter also
                ' reads this property, so the commands it builds use whatever connection is
                ' returned here.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is read. If that read runs InitAdapter, the
                ' getter then returns this value instead of making another connection, so newly
                ' built commands also get the new connection.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Rebinds every query command in the collection as well, skipping empty slots, so
                ' all commands end up on the same connection. Reading CommandCollection here
                ' builds the array if it does not exist yet.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.Mono.Data.Sqlite.SqliteCommand()
            Get
                ' InitCommandCollection builds the array on first use. The Connection setter also
                ' reads it, so assigning a connection is enough to create the commands.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps every column of TempStorage to itself and builds the INSERT and UPDATE commands whose
        ''' parameters the Insert and Update slices fill by position (see SqliteTableCommands).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            ' The new TempStorage table serves only as a template: InitCommands reads its name and
            ' column order. For n columns, INSERT takes @p0 to @p(n-1), and UPDATE adds @pn for
            ' the original first column, then a null flag and an original value for each other
            ' column. For 2 columns that gives @p2 for the key and @p3 and @p4 for the second
            ' column.
            SqliteTableCommands.InitCommands(Me._adapter, Me.Connection, New pneumaticDataSet.TempStorageDataTable())
        End Sub
    End Class
    
End Namespace
