Option Strict Off
Option Explicit On

Partial Public Class clubDataSet85
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ST_DATADataTable
        Inherits Global.System.Data.TypedTableBase(Of ST_DATARow)
        
        ''' <summary>
        ''' One field per column. InitClass fills them when the table builds its own columns, and
        ''' InitVars fills them when the columns already exist, so a column is reached without a
        ''' name lookup.
        ''' </summary>
        Private columndateofregester As Global.System.Data.DataColumn
        
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnST_NAME As Global.System.Data.DataColumn
        
        Private columnschool As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnnatio As Global.System.Data.DataColumn
        
        Private columnalsaf As Global.System.Data.DataColumn
        
        Private columnalhai As Global.System.Data.DataColumn
        
        Private columnmobail As Global.System.Data.DataColumn
        
        Private columnbarcode As Global.System.Data.DataColumn
        
        Private columntimeenter As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty ST_DATA table; BeginInit and EndInit bracket InitClass so the columns
        ''' and the key constraint are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ST_DATA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes the name and settings of an existing table that belongs to a DataSet, and copies
        ''' CaseSensitive, Locale and Namespace only where they differ from that DataSet; the
        ''' source's columns and rows are not copied.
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
        ''' Re-points the twelve column fields at columns already in Columns, matching by name. The
        ''' name indexer returns Nothing for a name it lacks, so a missing or renamed column leaves
        ''' its field Nothing rather than failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columndateofregester = MyBase.Columns("dateofregester")
            Me.columnST_NUM = MyBase.Columns("ST_NUM")
            Me.columnST_NAME = MyBase.Columns("ST_NAME")
            Me.columnschool = MyBase.Columns("school")
            Me.columntel = MyBase.Columns("tel")
            Me.columnemail = MyBase.Columns("email")
            Me.columnnatio = MyBase.Columns("natio")
            Me.columnalsaf = MyBase.Columns("alsaf")
            Me.columnalhai = MyBase.Columns("alhai")
            Me.columnmobail = MyBase.Columns("mobail")
            Me.columnbarcode = MyBase.Columns("barcode")
            Me.columntimeenter = MyBase.Columns("timeenter")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Twelve columns in a fixed order: dateofregester and timeenter are Date, school and
            ' alsaf are Integer, and the other eight are String. Only the String columns get a
            ' MaxLength below.
            Me.columndateofregester = New Global.System.Data.DataColumn("dateofregester", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateofregester)
            Me.columnST_NUM = New Global.System.Data.DataColumn("ST_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NUM)
            Me.columnST_NAME = New Global.System.Data.DataColumn("ST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NAME)
            Me.columnschool = New Global.System.Data.DataColumn("school", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnnatio = New Global.System.Data.DataColumn("natio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatio)
            Me.columnalsaf = New Global.System.Data.DataColumn("alsaf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalsaf)
            Me.columnalhai = New Global.System.Data.DataColumn("alhai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalhai)
            Me.columnmobail = New Global.System.Data.DataColumn("mobail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobail)
            Me.columnbarcode = New Global.System.Data.DataColumn("barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcode)
            Me.columntimeenter = New Global.System.Data.DataColumn("timeenter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeenter)
            ' The third argument True makes Constraint1 the primary key, so ST_NUM identifies a
            ' row. Adding a second row with the same ST_NUM raises ConstraintException, and a fill
            ' with this key updates the matching row instead of adding a copy.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnST_NUM}, true))
            ' A primary-key column cannot hold null, so ST_NUM must be set before a row is added
            ' to the table.
            Me.columnST_NUM.AllowDBNull = false
            Me.columnST_NUM.Unique = true
            ' Each String column is capped at 255 characters; setting a longer value on a row
            ' raises ArgumentException. For example, a 256-character ST_NAME is refused and a
            ' 255-character one is accepted.
            Me.columnST_NUM.MaxLength = 255
            Me.columnST_NAME.MaxLength = 255
            Me.columntel.MaxLength = 255
            Me.columnemail.MaxLength = 255
            Me.columnnatio.MaxLength = 255
            Me.columnalhai.MaxLength = 255
            Me.columnmobail.MaxLength = 255
            Me.columnbarcode.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' The base table calls this for every new row, so rows added or filled here are ST_DATARow
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ST_DATARow(builder)
        End Function
        
        ''' <summary>
        ''' Reports ST_DATARow as the row type; it has to agree with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ST_DATARow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ST_DATARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Keeps no typed field for its table, so code that needs the ST_DATADataTable must cast
        ''' Table itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
