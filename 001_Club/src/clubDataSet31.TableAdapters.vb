Option Strict Off
Option Explicit On

Namespace clubDataSet31TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class smsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built lazily by InitAdapter on the first read of Adapter and reused after that;
        ''' WithEvents lets handlers in this partial class subscribe to its events.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Built lazily by InitConnection on the first read of Connection, or replaced through the
        ''' Connection setter, which also pushes the new value into the commands.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the query commands; InitCommandCollection fills it with a single parameterized
        ''' select that Fill uses as slot 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' Read by Fill to decide whether the target table is emptied first; the constructor sets
        ''' it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Because this starts as True, each Fill replaces the table's rows unless a caller
            ' turns the flag off.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The first read creates the adapter and registers its table mapping; every later
                ' read returns that same instance.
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
                ' The first read creates a connection from the clubConnectionString setting
                ' without opening it; the data adapter's Fill opens a closed connection and closes
                ' it again afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before the loop on purpose: if the commands do not exist
                ' yet, reading CommandCollection builds them, and they then pick up this new
                ' connection through the getter.
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Skips empty slots, so assigning a connection never fails on a command that
                    ' was not created.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' Reading this can also create the connection, because InitCommandCollection reads
                ' Connection to attach it to the command.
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
            ' Maps the provider's default result name "Table" to the DataSet table "sms", with
            ' each of the fifteen columns mapped to the same name, so Fill places result columns
            ' into smsDataTable's columns by name.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "sms"
            tableMapping.ColumnMappings.Add("username", "username")
            tableMapping.ColumnMappings.Add("password", "password")
            tableMapping.ColumnMappings.Add("sendername", "sendername")
            tableMapping.ColumnMappings.Add("messegeq", "messegeq")
            tableMapping.ColumnMappings.Add("messeget", "messeget")
            tableMapping.ColumnMappings.Add("timeta", "timeta")
            tableMapping.ColumnMappings.Add("messeg2", "messeg2")
            tableMapping.ColumnMappings.Add("messeg3", "messeg3")
            tableMapping.ColumnMappings.Add("username1", "username1")
            tableMapping.ColumnMappings.Add("password1", "password1")
            tableMapping.ColumnMappings.Add("sendername1", "sendername1")
            tableMapping.ColumnMappings.Add("select", "select")
            tableMapping.ColumnMappings.Add("username2", "username2")
            tableMapping.ColumnMappings.Add("password2", "password2")
            tableMapping.ColumnMappings.Add("sendername2", "sendername2")
            ' Once added here, the mapping lives on the shared adapter and is consulted on every
            ' Fill.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The setting is read only when the connection is created; a later change to the
            ' setting does not reach a connection that already exists.
            Me._connection.ConnectionString = Global.Club.My.MySettings.Default.clubConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' Upper bound 0 gives a one-element array; slot 0 is the only command, and Fill
            ' depends on that index.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns all fifteen sms columns for rows whose username equals the one "?"
            ' placeholder; OLE DB binds "?" markers by position, so the parameter added next is
            ' the one that fills it.
            Me._commandCollection(0).CommandText = "SELECT [username], [password], [sendername], [messegeq], [messeget], [timeta], ["& _ 
                "messeg2], [messeg3], [username1], [password1], [sendername1], [select], [usernam"& _ 
                "e2], [password2], [sendername2] FROM [sms] WHERE ([username] = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Declared as an input WChar parameter of size 0 with no value; Fill sets Value on
            ' every call before running the query.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("username", Global.System.Data.OleDb.OleDbType.WChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "username", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As clubDataSet31.smsDataTable, ByVal username As String) As Integer
            ' Assigns the select command on every call, so this query runs even if the shared
            ' adapter was given another SelectCommand in the meantime.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing argument becomes DBNull.Value; a SQL comparison "username = NULL" is never
            ' true, so Fill(table, Nothing) loads no rows and returns 0.
            If (username Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(username,String)
            End If
            ' With the flag False, rows are not cleared; because username is the primary key of
            ' smsDataTable, a fetched row whose username is already present refreshes that row
            ' instead of adding a second one.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the count of rows added to or refreshed in the table, e.g. 1 when exactly
            ' one username matches and 0 when none does.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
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
        ''' An enum field starts at 0, so a new manager reports InsertUpdateDelete until UpdateOrder
        ''' is set.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' Starts as False and is only stored and returned by the property below.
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
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            ''' <summary>
            ''' Value 0, so this is the member a fresh manager's UpdateOrder returns.
            ''' </summary>
            InsertUpdateDelete = 0
            ''' <summary>
            ''' Value 1, the only other ordering this enum defines.
            ''' </summary>
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
