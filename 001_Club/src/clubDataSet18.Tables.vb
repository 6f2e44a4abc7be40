Option Strict Off
Option Explicit On

Partial Public Class clubDataSet18
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class classDataTable
        Inherits Global.System.Data.TypedTableBase(Of classRow)
        
        ''' <summary>
        ''' Each column field refers to this table's column once InitClass or InitVars has run.
        ''' Before that it is Nothing.
        ''' </summary>
        Private columnnum As Global.System.Data.DataColumn
        
        Private columnname1 As Global.System.Data.DataColumn
        
        Private columnqesm As Global.System.Data.DataColumn
        
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnST_NAME As Global.System.Data.DataColumn
        
        Private columnmobail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name "class" is the same name the adapter's table mapping gives as its
            ' DataSetTable.
            Me.TableName = "class"
            ' BeginInit and EndInit bracket the column setup so that the table treats it as one
            ' initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing here. Each setting is copied only when it differs
            ' from the DataSet's own, so values the DataSet already supplies are left to it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' This constructor adds no columns. The column fields stay Nothing until InitVars
            ' finds columns that already exist on the table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name; a name missing from Columns leaves its field Nothing
            ' rather than raising an error.
            Me.columnnum = MyBase.Columns("num")
            Me.columnname1 = MyBase.Columns("name1")
            Me.columnqesm = MyBase.Columns("qesm")
            Me.columnST_NUM = MyBase.Columns("ST_NUM")
            Me.columnST_NAME = MyBase.Columns("ST_NAME")
            Me.columnmobail = MyBase.Columns("mobail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' num is the only Integer column; the other five columns hold strings.
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
            Me.columnqesm = New Global.System.Data.DataColumn("qesm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqesm)
            Me.columnST_NUM = New Global.System.Data.DataColumn("ST_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NUM)
            Me.columnST_NAME = New Global.System.Data.DataColumn("ST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NAME)
            Me.columnmobail = New Global.System.Data.DataColumn("mobail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobail)
            ' Storing a string longer than 255 characters in any of these five columns raises an
            ' ArgumentException. Values loaded by Fill must therefore fit this limit.
            Me.columnname1.MaxLength = 255
            Me.columnqesm.MaxLength = 255
            Me.columnST_NUM.MaxLength = 255
            Me.columnST_NAME.MaxLength = 255
            Me.columnmobail.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Rows made by NewRow or by the adapter's Fill are created here, so every row in this
            ' table is a classRow.
            Return New classRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table that its rows are classRow, which the typed enumeration of
            ' TypedTableBase relies on.
            Return GetType(classRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class classRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The constructor is Friend, so code outside the assembly obtains rows only through
            ' the table, which passes in the builder tied to it.
            MyBase.New(rb)
        End Sub
    End Class
End Class
