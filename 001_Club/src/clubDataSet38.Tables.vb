Option Strict Off
Option Explicit On

Partial Public Class clubDataSet38
    
    ''' <summary>
    ''' Typed reference to the data set's sa111 table, kept so code inside clubDataSet38 can reach
    ''' the table without a name lookup in Tables followed by a cast.
    ''' </summary>
    Private tableessa111 As sa111DataTable
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class sa111DataTable
        Inherits Global.System.Data.TypedTableBase(Of sa111Row)
        
        ''' <summary>
        ''' Names the table "sa111" and then runs InitClass between BeginInit and EndInit, so setup
        ''' is applied as one batch. InitClass adds nothing, so a table built this way starts with
        ''' no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sa111"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable, but no columns or rows.
        ''' CaseSensitive, Locale and Namespace are taken only when they differ from the source's
        ''' data set, so values that match keep following the data set. The source must belong to a
        ''' DataSet, or table.DataSet is Nothing and the first comparison throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names. For example, "fr-FR" on both the table and its
            ' data set leaves Locale untouched here.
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
        ''' Rebinds column fields to the entries in Columns. This table declares no column fields,
        ''' so there is nothing to rebind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' The base table calls this whenever it builds a row, so every row it creates is a
        ''' sa111Row. GetRowType below must name the same class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sa111Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sa111Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sa111Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, fixed once in the constructor.
        ''' </summary>
        Private tablesa111 As sa111DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table. The cast holds for rows made
            ' by sa111DataTable.NewRowFromBuilder and throws InvalidCastException for any other
            ' table type.
            Me.tablesa111 = CType(Me.Table,sa111DataTable)
        End Sub
    End Class
End Class
