Option Strict Off
Option Explicit On

Namespace clubDataSet52TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Reg_MTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The adapter is created on first use by the Adapter property. Its insert, update and
        ''' delete commands are built once in InitAdapter and reused by every Update call, while
        ''' Fill installs the select command on each call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' One connection instance, created lazily, is shared by the adapter's write commands and
        ''' by the select command in CommandCollection, so every command built here points at the
        ''' same OleDbConnection object.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the select commands used by Fill; only index 0 is ever created, and Fill reads
        ''' that slot by position.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading, so afterwards the table holds
        ''' only the rows for the requested ST_NUM.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' New adapters clear before filling by default; a caller that wants existing rows kept
        ''' alongside newly fetched ones must set ClearBeforeFill to False after construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Lazily builds the adapter. Because InitAdapter reads Connection while wiring its
        ''' commands, the first access here also creates the connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Lazily creates the connection. The connection string is read from settings only at that
        ''' moment, so a later change to the setting does not reach an instance that already has its
        ''' connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        ''' <summary>
        ''' Builds the command array on first access and then reuses it, so the same select command
        ''' and parameter objects serve every Fill call.
        ''' </summary>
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
        
        ''' <summary>
        ''' Builds the adapter and the write commands used by Update. OleDb binds parameters by
        ''' position, not by name, so the order of each Parameters.Add must match the order of the ?
        ''' markers in its CommandText. Renaming a parameter changes nothing, but reordering one
        ''' sends values to the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' The adapter names the first result set "Table". Mapping it to "Reg_M" lets Fill load
            ' into the typed table, and the column mappings keep each source column under the same
            ' name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Reg_M"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("ST_NUM", "ST_NUM")
            tableMapping.ColumnMappings.Add("Id_M", "Id_M")
            tableMapping.ColumnMappings.Add("value1", "value1")
            tableMapping.ColumnMappings.Add("date2", "date2")
            tableMapping.ColumnMappings.Add("name1", "name1")
            tableMapping.ColumnMappings.Add("date1", "date1")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes by key only. The parameter reads the Original version of id, so a row whose
            ' id was edited in memory still deletes the database row it was loaded with. If no
            ' database row matches, the adapter's Update reports a concurrency error for that row.
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Reg_M WHERE (id = ?)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_id", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "id", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The insert writes four columns. id is not supplied by this statement, and date2 and
            ' name1 are read by the select but never written here.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO Reg_M (ST_NUM, Id_M, value1, date1) VALUES (?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ST_NUM", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ST_NUM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Id_M", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id_M", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' value1 is sent as SmallInt, so values must fit the 16-bit range -32768 to 32767.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("value1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "value1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("date1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Five markers are filled in order: the four new column values from the Current row
            ' version, then the Original id in the WHERE clause. For example, a row loaded with id
            ' 12 and then edited still updates database row 12.
            Me._adapter.UpdateCommand.CommandText = "UPDATE Reg_M SET ST_NUM = ?, Id_M = ?, value1 = ?, date1 = ? WHERE (id = ?)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ST_NUM", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ST_NUM", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Id_M", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Id_M", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("value1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "value1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("date1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "date1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' This parameter must stay last because it fills the fifth marker, the one in the
            ' WHERE clause. It uses the Original version of id, matching the delete command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_id", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "id", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' The connection is created but not opened. OleDbDataAdapter opens a closed connection
        ''' itself for Fill and Update and closes it again afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Club.My.MySettings.Default.clubConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds a one-element array holding the parameterized select that Fill uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The inner join returns only Reg_M rows whose Id_M matches a Mokalfat row, and name1
            ' comes from Mokalfat. For example, a Reg_M row with Id_M 7 is not loaded when no
            ' Mokalfat row has ID_M 7. The single ? is the ST_NUM filter.
            Me._commandCollection(0).CommandText = "SELECT Reg_M.id, Reg_M.ST_NUM, Reg_M.Id_M, Reg_M.value1, Reg_M.date2, Mokalfat.n"& _ 
                "ame1, Reg_M.date1 FROM (Reg_M INNER JOIN Mokalfat ON Reg_M.Id_M = Mokalfat.ID_M)"& _ 
                " WHERE (Reg_M.ST_NUM = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' This is the only parameter and fills the WHERE marker; Fill overwrites its Value on
            ' every call.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ST_NUM", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ST_NUM", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Loads the Reg_M rows whose ST_NUM equals the argument and returns the row count the
        ''' adapter reports. Zero means no joined row matched. The select command is reassigned on
        ''' every call, so the adapter always runs it with the new ST_NUM value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As clubDataSet52.Reg_MDataTable, ByVal ST_NUM As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ST_NUM,String)
            ' Clearing happens before the query runs, so if the query fails, the table has already
            ' been emptied.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends each pending change to the database: Added rows through the insert, Modified rows
        ''' through the update, and Deleted rows through the delete command. Unchanged rows are
        ''' skipped, and the return value is the number of rows the adapter reports as saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As clubDataSet52.Reg_MDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Starts as InsertUpdateDelete, the member with value 0, until a caller assigns another
        ''' choice.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' The adapter that UpdateAll uses for Reg_M. While it is Nothing, UpdateAll saves nothing
        ''' and returns 0.
        ''' </summary>
        Private _reg_MTableAdapter As Reg_MTableAdapter
        
        ''' <summary>
        ''' Boolean flag exposed through BackupDataSetBeforeUpdate; it is False unless set.
        ''' </summary>
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reg_MTableAdapter() As Reg_MTableAdapter
            Get
                Return Me._reg_MTableAdapter
            End Get
            Set
                Me._reg_MTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As clubDataSet52) As Integer
            ' A missing dataset is rejected before any other check, so callers get
            ' ArgumentNullException rather than a silent zero.
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' When the dataset has no pending changes in any table, the method returns 0 without
            ' touching the connection.
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            ' The total is the Reg_M adapter's saved-row count; for example, two added rows and
            ' one deleted row that all save give 3. If the adapter was never assigned, the result
            ' stays 0 even though changes exist.
            If (Not (Me._reg_MTableAdapter) Is Nothing) Then
                result = (result + Me._reg_MTableAdapter.Update(dataSet.Reg_M))
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' Value 0, so this is the order a newly created manager holds.
            ''' </summary>
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
