Option Strict Off
Option Explicit On

Partial Public Class clubDataSet47
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class classDataTable
        Inherits Global.System.Data.TypedTableBase(Of classRow)
        
        ''' <summary>
        ''' Cached reference to the num column, set by InitClass when the table is built and by
        ''' InitVars when it is rebound by name.
        ''' </summary>
        Private columnnum As Global.System.Data.DataColumn
        
        Private columnname1 As Global.System.Data.DataColumn
        
        Private columnqesm As Global.System.Data.DataColumn
        
        Private columnno1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name must match the DataSetTable value in classTableAdapter's table mapping.
            Me.TableName = "class"
            ' BeginInit and EndInit bracket the column setup in InitClass as a single
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table; case sensitivity, locale and namespace
        ''' are taken only where they differ from the owning DataSet's. The source table must belong
        ''' to a DataSet, because its DataSet properties are read.
        ''' </summary>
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
        
        ''' <summary>
        ''' Rebinds the four column fields by name to columns already in the collection; a name that
        ''' is not found leaves Nothing in its field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnum = MyBase.Columns("num")
            Me.columnname1 = MyBase.Columns("name1")
            Me.columnqesm = MyBase.Columns("qesm")
            Me.columnno1 = MyBase.Columns("no1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Ordinals follow the order of addition: num 0, name1 1, qesm 2, no1 3. Only num holds
            ' Integer values.
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
            Me.columnqesm = New Global.System.Data.DataColumn("qesm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqesm)
            ' no1 is typed String, so its values compare and sort as text: "10" sorts before "9".
            Me.columnno1 = New Global.System.Data.DataColumn("no1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno1)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Row factory used by the base table, so every row it creates for this table is a
            ' classRow.
            Return New classRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports classRow to the typed base as the row type of this table.
            Return GetType(classRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class classRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor.
        ''' </summary>
        Private tableclass As classDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row's table to be a classDataTable; rows built through
            ' NewRowFromBuilder meet this requirement.
            Me.tableclass = CType(Me.Table,classDataTable)
        End Sub
    End Class
End Class
