Option Strict Off
Option Explicit On

Partial Public Class clubDataSet48
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class maindataDataTable
        Inherits Global.System.Data.TypedTableBase(Of maindataRow)
        
        ''' <summary>
        ''' Cached reference to the school_number column; each of the thirteen column fields is set
        ''' by InitClass when the table is built and rebound by name in InitVars.
        ''' </summary>
        Private columnschool_number As Global.System.Data.DataColumn
        
        Private columnschool_name As Global.System.Data.DataColumn
        
        Private columnedara As Global.System.Data.DataColumn
        
        Private columntimeend As Global.System.Data.DataColumn
        
        Private columnaam As Global.System.Data.DataColumn
        
        Private columnmoder As Global.System.Data.DataColumn
        
        Private columnlatetime1 As Global.System.Data.DataColumn
        
        Private columnlatetime As Global.System.Data.DataColumn
        
        Private columnlatetime11 As Global.System.Data.DataColumn
        
        Private columnlatetime2 As Global.System.Data.DataColumn
        
        Private columnlatetime111 As Global.System.Data.DataColumn
        
        Private columnlatetime21 As Global.System.Data.DataColumn
        
        Private columnhadr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name under which this table is found in its DataSet and matched by adapter table
            ' mappings.
            Me.TableName = "maindata"
            ' BeginInit and EndInit bracket the thirteen column additions in InitClass as a single
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table; case sensitivity, locale and namespace
        ''' are taken only where they differ from the owning DataSet's, otherwise they follow that
        ''' DataSet. The source table must belong to a DataSet, because its DataSet properties are
        ''' read.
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
        ''' Rebinds every column field by name to the columns already in the collection; any of the
        ''' thirteen names that is not found leaves Nothing in its field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnschool_number = MyBase.Columns("school_number")
            Me.columnschool_name = MyBase.Columns("school_name")
            Me.columnedara = MyBase.Columns("edara")
            Me.columntimeend = MyBase.Columns("timeend")
            Me.columnaam = MyBase.Columns("aam")
            Me.columnmoder = MyBase.Columns("moder")
            Me.columnlatetime1 = MyBase.Columns("latetime1")
            Me.columnlatetime = MyBase.Columns("latetime")
            Me.columnlatetime11 = MyBase.Columns("latetime11")
            Me.columnlatetime2 = MyBase.Columns("latetime2")
            Me.columnlatetime111 = MyBase.Columns("latetime111")
            Me.columnlatetime21 = MyBase.Columns("latetime21")
            Me.columnhadr = MyBase.Columns("hadr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Ordinals follow the order of addition, from school_number at 0 to hadr at 12. Code
            ' that reads these columns by index depends on this order, while InitVars looks them
            ' up by name and does not.
            Me.columnschool_number = New Global.System.Data.DataColumn("school_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_number)
            Me.columnschool_name = New Global.System.Data.DataColumn("school_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_name)
            Me.columnedara = New Global.System.Data.DataColumn("edara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedara)
            ' timeend holds Date values, so it compares and sorts chronologically.
            Me.columntimeend = New Global.System.Data.DataColumn("timeend", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeend)
            Me.columnaam = New Global.System.Data.DataColumn("aam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaam)
            Me.columnmoder = New Global.System.Data.DataColumn("moder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoder)
            ' latetime1 is typed String while latetime, added next, is typed Date; the same split
            ' holds for latetime111 and latetime21 (String) against latetime11 and latetime2
            ' (Date). String values compare as text, so "9:30" sorts after "10:00".
            Me.columnlatetime1 = New Global.System.Data.DataColumn("latetime1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatetime1)
            Me.columnlatetime = New Global.System.Data.DataColumn("latetime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatetime)
            Me.columnlatetime11 = New Global.System.Data.DataColumn("latetime11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatetime11)
            Me.columnlatetime2 = New Global.System.Data.DataColumn("latetime2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatetime2)
            Me.columnlatetime111 = New Global.System.Data.DataColumn("latetime111", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatetime111)
            Me.columnlatetime21 = New Global.System.Data.DataColumn("latetime21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatetime21)
            ' hadr holds Integer values, like school_number; the last column added, at ordinal 12.
            Me.columnhadr = New Global.System.Data.DataColumn("hadr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhadr)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Row factory used by the base table, so every row it creates for this table is a
            ' maindataRow.
            Return New maindataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports maindataRow to the typed base as the row type of this table.
            Return GetType(maindataRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class maindataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor.
        ''' </summary>
        Private tablemaindata As maindataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row's table to be a maindataDataTable; rows built through
            ' NewRowFromBuilder meet this requirement.
            Me.tablemaindata = CType(Me.Table,maindataDataTable)
        End Sub
    End Class
End Class
