' Loads rows of the Registr1 table from an OLE DB database into a typed Registr1DataTable, keeping
' only rows whose date_enter lies between two dates, with both ends included. The adapter, the
' connection and the single select command are each built the first time they are read. The
' connection string comes from the application settings. Fill and GetData both point the adapter's
' SelectCommand at that one command, bind the two dates and call OleDbDataAdapter.Fill: Fill
' reuses the caller's table, and GetData returns a new one. The Connection and Transaction setters
' copy their value onto every command, so all commands share one connection and one transaction.
Namespace clubDataSet25TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Registr1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the data adapter, which the Adapter getter creates through InitAdapter. Its table
        ''' mapping sends the query result into the Registr1 dataset table.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read or set. Once created, every command in this
        ''' class uses it.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Stays Nothing unless a caller assigns Transaction, because the getter creates nothing.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        ''' <summary>
        ''' Holds a one-element array built by InitCommandCollection. Element 0 is the date-range
        ''' SELECT that Fill and GetData both use.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When true, Fill empties the target table before loading. This stops rows from earlier
        ''' calls from piling up alongside the new ones.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Starting at true means that calling Fill again on the same table replaces its rows
            ' instead of appending to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' Creates the adapter on first access, so code that never touches Adapter never
                ' builds one.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Reading Me.Adapter below creates the adapter if it does not exist yet, so
                ' setting a connection also builds the adapter.
                Dim i As Integer = 0
                ' Stores the field before the command loop runs. CommandCollection may call
                ' InitCommandCollection, which reads Me.Connection, so the new commands pick up
                ' this value instead of building a default connection.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                i = 0
                ' Copies the new connection onto every stored command, so the SELECT runs on
                ' whatever connection the caller supplied.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Dim i As Integer = 0
                ' OLE DB needs each command that runs on a connection with a pending transaction
                ' to carry that transaction. Every command therefore gets the same value, and
                ' Nothing clears it.
                Me._transaction = value
                i = 0
                ' Reading CommandCollection builds the commands if needed. InitCommandCollection
                ' fills every element, so no element is Nothing here.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' The name "Table" is the one DataAdapter.Fill gives the first result set, so this
            ' mapping routes the SELECT output into Registr1.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Registr1"
            ' Each column maps to a dataset column of the same name. A column that the query
            ' returns but that is not listed here would be handled by the adapter's
            ' missing-mapping rules instead.
            tableMapping.ColumnMappings.Add("grup", "grup")
            tableMapping.ColumnMappings.Add("date_enter", "date_enter")
            tableMapping.ColumnMappings.Add("fio1", "fio1")
            tableMapping.ColumnMappings.Add("gorod", "gorod")
            tableMapping.ColumnMappings.Add("telefon", "telefon")
            tableMapping.ColumnMappings.Add("imya_telefona", "imya_telefona")
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("date_in", "date_in")
            tableMapping.ColumnMappings.Add("table1_to_table12", "table1_to_table12")
            tableMapping.ColumnMappings.Add("k_txt", "k_txt")
            tableMapping.ColumnMappings.Add("mk", "mk")
            tableMapping.ColumnMappings.Add("constr", "constr")
            tableMapping.ColumnMappings.Add("ll_old", "ll_old")
            tableMapping.ColumnMappings.Add("id_1", "id_1")
            tableMapping.ColumnMappings.Add("column15", "column15")
            tableMapping.ColumnMappings.Add("column16", "column16")
            tableMapping.ColumnMappings.Add("column17", "column17")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' Reads the connection string from settings when the connection is created, without
            ' opening it. Adapter.Fill opens a closed connection for the query and closes it again
            ' afterwards.
            Me._connection.ConnectionString = Global.Club.My.MySettings.Default.clubConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 gives an array with exactly one slot.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' OLE DB binds the ? placeholders by position, not by name. The first parameter added
            ' is the lower bound and the second is the upper bound. If both bounds are given the
            ' same value, only rows whose date_enter equals that value exactly are returned.
            Me._commandCollection(0).CommandText = "SELECT * FROM Registr1 WHERE (date_enter >= ?) AND (date_enter <= ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Typed as OleDbType.Date with Input direction. The source column and row version only
            ' matter if the adapter writes rows back, not for this SELECT.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("date_enter", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,  _
                            Byte), CType(0,Byte), "date_enter", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The name p2 has no effect on the query. Only its position as the second parameter
            ' makes it the upper bound.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("p2", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,  _
                            Byte), CType(0,Byte), "date_enter", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As clubDataSet25.Registr1DataTable, ByVal dateenter As Global.System.Nullable(Of Date), ByVal dateenter1 As Global.System.Nullable(Of Date)) As Integer
            ' The SELECT command is assigned on every call, so later calls replace whatever
            ' SelectCommand a caller had set.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A bound given as Nothing becomes DBNull. Any SQL comparison with NULL is never true,
            ' so a missing bound makes the query return no rows.
            If (dateenter.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dateenter.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dateenter1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dateenter1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' When ClearBeforeFill is False, the new rows are added to the rows the table already
            ' holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows that the adapter added to or refreshed in dataTable.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData(ByVal dateenter As Global.System.Nullable(Of Date), ByVal dateenter1 As Global.System.Nullable(Of Date)) As clubDataSet25.Registr1DataTable
            ' Uses the same command object as Fill. The parameter values stay on it after this
            ' call until the next Fill or GetData overwrites them.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (dateenter.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(dateenter.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (dateenter1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dateenter1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' Builds a new, empty table, so ClearBeforeFill has no effect on this method.
            Dim dataTable As clubDataSet25.Registr1DataTable = New clubDataSet25.Registr1DataTable()
            ' The row count that Fill returns is discarded here. Callers can read it from the
            ' returned table's Rows.Count instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
