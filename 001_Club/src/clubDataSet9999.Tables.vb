Option Strict Off
Option Explicit On

Partial Public Class clubDataSet9999
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class gggggggDataTable
        Inherits Global.System.Data.TypedTableBase(Of gggggggRow)
        
        ''' <summary>
        ''' Field for the Integer column, the first of the two.
        ''' </summary>
        Private columnالمعرف As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Field for the String column dddd, the value that the adapter's query filters on.
        ''' </summary>
        Private columndddd As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty ggggggg table, the name the adapter's mapping targets; InitClass adds
        ''' both columns between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ggggggg"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name and settings of an existing table that must belong to a DataSet.
        ''' CaseSensitive, Locale and Namespace are taken over only where they differ from that
        ''' DataSet, and no columns or rows come across.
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
        ''' Looks up both columns by the names InitClass gives them. If a column is absent, the name
        ''' indexer returns Nothing, and that field stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnالمعرف = MyBase.Columns("المعرف")
            Me.columndddd = MyBase.Columns("dddd")
        End Sub
        
        ''' <summary>
        ''' Two columns and nothing else: no key, no AllowDBNull or MaxLength rules, so nulls and
        ''' duplicate rows are both accepted. The names match the adapter's column mappings, so
        ''' filled values land in these columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnالمعرف = New Global.System.Data.DataColumn("المعرف", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمعرف)
            Me.columndddd = New Global.System.Data.DataColumn("dddd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndddd)
        End Sub
        
        ''' <summary>
        ''' Called by the base table for each new row, so every row here is a gggggggRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New gggggggRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder builds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(gggggggRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class gggggggRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed link to the owning table, set once in the constructor.
        ''' </summary>
        Private tableggggggg As gggggggDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only because the builder comes from gggggggDataTable; a builder
            ' from another table type would throw InvalidCastException.
            Me.tableggggggg = CType(Me.Table,gggggggDataTable)
        End Sub
    End Class
End Class
