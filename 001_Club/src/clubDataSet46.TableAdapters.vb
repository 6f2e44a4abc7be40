Option Strict Off
Option Explicit On

Namespace clubDataSet46TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MokalfatTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property and kept for the life of this component, so
        ''' the table mapping is set up only once.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Created on first use by the Connection property; the command built in
        ''' InitCommandCollection is bound to this same instance.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Holds the query commands, built once by InitCommandCollection; Fill uses the command at
        ''' index 0 as the select command.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When true, Fill empties the target table before loading, so the table holds only rows
        ''' for the latest date range.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so repeated Fill calls replace rows rather than add to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The adapter and its table mapping are built on the first read of this property
                ' and reused afterwards.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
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
            ' DbDataAdapter names the first result set "Table", so this mapping routes it to
            ' Mokalfat; the DataSetTable value must match the TableName that MokalfatDataTable
            ' sets for itself.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Mokalfat"
            ' Source and table column names are identical; they must match both the columns
            ' selected by the query and the columns created in MokalfatDataTable.InitClass.
            tableMapping.ColumnMappings.Add("ID_M", "ID_M")
            tableMapping.ColumnMappings.Add("name1", "name1")
            tableMapping.ColumnMappings.Add("degree", "degree")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string is read from application settings only when the connection is
            ' first created, so a later change to the setting does not reach an adapter that
            ' already holds its connection.
            Me._connection.ConnectionString = Global.Club.My.MySettings.Default.clubConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array with upper bound 0, so it holds exactly one command.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            ' Reading Connection here also creates the connection if it does not exist yet.
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns each Mokalfat row that has at least one Reg_M row whose date1 falls in the
            ' range, both bounds included; DISTINCT collapses the repeats the join produces, so a
            ' Mokalfat row with three matching Reg_M rows appears once.
            Me._commandCollection(0).CommandText = "SELECT DISTINCT Mokalfat.ID_M, Mokalfat.name1, Mokalfat.degree FROM (Mokalfat IN"& _ 
                "NER JOIN Reg_M ON Mokalfat.ID_M = Reg_M.Id_M) WHERE (Reg_M.date1 BETWEEN ? AND ?"& _ 
                ")"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' OLE DB binds ? markers by position, not by name, so this parameter feeds the lower
            ' BETWEEN bound and must stay first in the collection.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("dateenter", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "dateenter", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' Second in the collection, so it feeds the upper BETWEEN bound.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("dateenter1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "dateenter1", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As clubDataSet46.MokalfatDataTable, ByVal dateenter As Date, ByVal dateenter1 As Date) As Integer
            ' Points the shared adapter at the single select command before every fill.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Values are set by index in the same order as the ? markers: with dateenter at
            ' midnight on 1 March and dateenter1 at midnight on 31 March, a date1 later in the day
            ' on 31 March falls outside the range.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(dateenter,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(dateenter1,Date)
            ' With ClearBeforeFill false, existing rows stay and the new result is added to or
            ' merged with them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards; the
            ' value returned is the number of rows added to or refreshed in the table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
