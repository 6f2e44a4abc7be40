Option Strict Off
Option Explicit On

Partial Public Class clubDataSet81
    
    ''' <summary>
    ''' Held under the name tablenoor but typed as daltelinDataTable, the table whose TableName is
    ''' daltelin.
    ''' </summary>
    Private tablenoor As daltelinDataTable
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class daltelinDataTable
        Inherits Global.System.Data.TypedTableBase(Of daltelinRow)
        
        ''' <summary>
        ''' Column references for ser, noruser, norpass and save. InitClass creates them and
        ''' InitVars binds them by name, so both must use the same four name strings.
        ''' </summary>
        Private columnser As Global.System.Data.DataColumn
        
        Private columnnoruser As Global.System.Data.DataColumn
        
        Private columnnorpass As Global.System.Data.DataColumn
        
        Private columnsave As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Names the table daltelin, then builds its four columns inside BeginInit and EndInit
            ' so initialization work is deferred until all are added.
            MyBase.New
            Me.TableName = "daltelin"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' A name missing from the table's columns yields Nothing for that field instead of an
            ' error.
            Me.columnser = MyBase.Columns("ser")
            Me.columnnoruser = MyBase.Columns("noruser")
            Me.columnnorpass = MyBase.Columns("norpass")
            Me.columnsave = MyBase.Columns("save")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ser is Integer, noruser and norpass are String and save is Boolean. No key,
            ' uniqueness, null rule or length limit is set, so duplicate or empty rows are
            ' accepted and Rows.Find cannot be used on this table.
            Me.columnser = New Global.System.Data.DataColumn("ser", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnser)
            Me.columnnoruser = New Global.System.Data.DataColumn("noruser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoruser)
            Me.columnnorpass = New Global.System.Data.DataColumn("norpass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorpass)
            Me.columnsave = New Global.System.Data.DataColumn("save", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsave)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow and loading produce daltelinRow objects.
            Return New daltelinRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(daltelinRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class daltelinRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, set once in the constructor from the builder's table.
        ''' </summary>
        Private tabledaltelin As daltelinDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws if the row's table is not a daltelinDataTable; rows made through
            ' NewRowFromBuilder above always pass it.
            Me.tabledaltelin = CType(Me.Table,daltelinDataTable)
        End Sub
    End Class
End Class
