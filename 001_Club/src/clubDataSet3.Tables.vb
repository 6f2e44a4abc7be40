Option Strict Off
Option Explicit On

Partial Public Class clubDataSet3
    
    ''' <summary>
    ''' Typed as ST_DATADataTable, so the dataset holds this table with its named columns rather
    ''' than as a plain DataTable.
    ''' </summary>
    Private tableST_DATA As ST_DATADataTable
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ST_DATADataTable
        Inherits Global.System.Data.TypedTableBase(Of ST_DATARow)
        
        ''' <summary>
        ''' One of nine column references. InitClass fills them for a new table, and InitVars fills
        ''' them when the columns already exist.
        ''' </summary>
        Private columnlesson_id As Global.System.Data.DataColumn
        
        Private columnlesson_name As Global.System.Data.DataColumn
        
        Private columnstudents As Global.System.Data.DataColumn
        
        Private columnclasses As Global.System.Data.DataColumn
        
        Private columnalsaf As Global.System.Data.DataColumn
        
        Private columnschool As Global.System.Data.DataColumn
        
        Private columnst_id As Global.System.Data.DataColumn
        
        Private columnclass_name As Global.System.Data.DataColumn
        
        Private columnclass_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table is named "ST_DATA". Any mapping that loads rows into it must target this
            ' exact name.
            Me.TableName = "ST_DATA"
            ' BeginInit and EndInit bracket InitClass, so all nine columns and their length limits
            ' are set as one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from table, not its columns or rows. table.DataSet must
            ' be non-Nothing, or the comparisons below throw.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact name. A column absent from Columns leaves its field Nothing,
            ' and typed access through that field then fails.
            Me.columnlesson_id = MyBase.Columns("lesson_id")
            Me.columnlesson_name = MyBase.Columns("lesson_name")
            Me.columnstudents = MyBase.Columns("students")
            Me.columnclasses = MyBase.Columns("classes")
            Me.columnalsaf = MyBase.Columns("alsaf")
            Me.columnschool = MyBase.Columns("school")
            Me.columnst_id = MyBase.Columns("st_id")
            Me.columnclass_name = MyBase.Columns("class_name")
            Me.columnclass_id = MyBase.Columns("class_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Creates six Integer columns (lesson_id, students, alsaf, school, st_id, class_id)
            ' and three String columns (lesson_name, classes, class_name).
            Me.columnlesson_id = New Global.System.Data.DataColumn("lesson_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlesson_id)
            Me.columnlesson_name = New Global.System.Data.DataColumn("lesson_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlesson_name)
            Me.columnstudents = New Global.System.Data.DataColumn("students", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstudents)
            Me.columnclasses = New Global.System.Data.DataColumn("classes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclasses)
            Me.columnalsaf = New Global.System.Data.DataColumn("alsaf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalsaf)
            Me.columnschool = New Global.System.Data.DataColumn("school", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool)
            Me.columnst_id = New Global.System.Data.DataColumn("st_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst_id)
            Me.columnclass_name = New Global.System.Data.DataColumn("class_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclass_name)
            Me.columnclass_id = New Global.System.Data.DataColumn("class_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclass_id)
            ' The 255-character limit applies only to the three String columns, and a longer value
            ' raises an ArgumentException on assignment. No key, unique constraint or AllowDBNull
            ' rule is set, so duplicate rows and null values are accepted in every column. With no
            ' primary key, a Fill that does not clear the table adds rows rather than refreshing
            ' matching ones.
            Me.columnlesson_name.MaxLength = 255
            Me.columnclasses.MaxLength = 255
            Me.columnclass_name.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called whenever the table creates a row, so NewRow and fills produce ST_DATARow
            ' objects instead of plain DataRow objects.
            Return New ST_DATARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports ST_DATARow as the row type. This must agree with what NewRowFromBuilder
            ' returns.
            Return GetType(ST_DATARow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ST_DATARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Friend, so rows are created only through the table's row builder and are always
            ' attached to an ST_DATADataTable schema.
            MyBase.New(rb)
        End Sub
    End Class
End Class
