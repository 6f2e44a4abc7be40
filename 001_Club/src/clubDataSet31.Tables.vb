Option Strict Off
Option Explicit On

Partial Public Class clubDataSet31
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class smsDataTable
        Inherits Global.System.Data.TypedTableBase(Of smsRow)
        
        ''' <summary>
        ''' Each column field is set in one of two ways: InitClass creates the column when a new
        ''' table is built, and InitVars looks it up by name when the columns already exist.
        ''' </summary>
        Private columnusername As Global.System.Data.DataColumn
        
        Private columnpassword As Global.System.Data.DataColumn
        
        Private columnsendername As Global.System.Data.DataColumn
        
        Private columnmessegeq As Global.System.Data.DataColumn
        
        Private columnmesseget As Global.System.Data.DataColumn
        
        Private columntimeta As Global.System.Data.DataColumn
        
        Private columnmesseg2 As Global.System.Data.DataColumn
        
        Private columnmesseg3 As Global.System.Data.DataColumn
        
        Private columnusername1 As Global.System.Data.DataColumn
        
        Private columnpassword1 As Global.System.Data.DataColumn
        
        Private columnsendername1 As Global.System.Data.DataColumn
        
        Private columnselect As Global.System.Data.DataColumn
        
        Private columnusername2 As Global.System.Data.DataColumn
        
        Private columnpassword2 As Global.System.Data.DataColumn
        
        Private columnsendername2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' "sms" matches the DataSetTable name in the adapter's table mapping, which is how
            ' Fill's result is routed to this table.
            Me.TableName = "sms"
            ' BeginInit and EndInit wrap InitClass, so the table stays in initialization mode
            ' while columns and the constraint are added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an existing table but creates no columns, so
            ' InitVars has to bind the column fields afterwards; table.DataSet must not be
            ' Nothing, because each comparison below reads it.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet; otherwise the new table keeps inheriting them from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two CultureInfo objects for the same
            ' culture count as equal.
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
            ' The lookups are by name; a name missing from the collection leaves that field
            ' Nothing, because the DataColumnCollection string indexer returns Nothing for an
            ' unknown column.
            Me.columnusername = MyBase.Columns("username")
            Me.columnpassword = MyBase.Columns("password")
            Me.columnsendername = MyBase.Columns("sendername")
            Me.columnmessegeq = MyBase.Columns("messegeq")
            Me.columnmesseget = MyBase.Columns("messeget")
            Me.columntimeta = MyBase.Columns("timeta")
            Me.columnmesseg2 = MyBase.Columns("messeg2")
            Me.columnmesseg3 = MyBase.Columns("messeg3")
            Me.columnusername1 = MyBase.Columns("username1")
            Me.columnpassword1 = MyBase.Columns("password1")
            Me.columnsendername1 = MyBase.Columns("sendername1")
            Me.columnselect = MyBase.Columns("select")
            Me.columnusername2 = MyBase.Columns("username2")
            Me.columnpassword2 = MyBase.Columns("password2")
            Me.columnsendername2 = MyBase.Columns("sendername2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Adds the fifteen columns in the same order as the adapter's SELECT list; all of them
            ' are String except "select".
            Me.columnusername = New Global.System.Data.DataColumn("username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columnsendername = New Global.System.Data.DataColumn("sendername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendername)
            Me.columnmessegeq = New Global.System.Data.DataColumn("messegeq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmessegeq)
            Me.columnmesseget = New Global.System.Data.DataColumn("messeget", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesseget)
            Me.columntimeta = New Global.System.Data.DataColumn("timeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeta)
            Me.columnmesseg2 = New Global.System.Data.DataColumn("messeg2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesseg2)
            Me.columnmesseg3 = New Global.System.Data.DataColumn("messeg3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesseg3)
            Me.columnusername1 = New Global.System.Data.DataColumn("username1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername1)
            Me.columnpassword1 = New Global.System.Data.DataColumn("password1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword1)
            Me.columnsendername1 = New Global.System.Data.DataColumn("sendername1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendername1)
            ' "select" is the only Integer column, which is why it gets no MaxLength below.
            Me.columnselect = New Global.System.Data.DataColumn("select", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselect)
            Me.columnusername2 = New Global.System.Data.DataColumn("username2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername2)
            Me.columnpassword2 = New Global.System.Data.DataColumn("password2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword2)
            Me.columnsendername2 = New Global.System.Data.DataColumn("sendername2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsendername2)
            ' Constraint1 is created with isPrimaryKey True, so username becomes the primary key;
            ' adding a second row with the same username throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnusername}, true))
            ' A row with a null username is rejected when it is added to the table.
            Me.columnusername.AllowDBNull = false
            Me.columnusername.Unique = true
            ' Each String column is capped at 255 characters; a longer value is rejected with an
            ' exception when it is assigned to the row.
            Me.columnusername.MaxLength = 255
            Me.columnpassword.MaxLength = 255
            Me.columnsendername.MaxLength = 255
            Me.columnmessegeq.MaxLength = 255
            Me.columnmesseget.MaxLength = 255
            Me.columntimeta.MaxLength = 255
            Me.columnmesseg2.MaxLength = 255
            Me.columnmesseg3.MaxLength = 255
            Me.columnusername1.MaxLength = 255
            Me.columnpassword1.MaxLength = 255
            Me.columnsendername1.MaxLength = 255
            Me.columnusername2.MaxLength = 255
            Me.columnpassword2.MaxLength = 255
            Me.columnsendername2.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this whenever it creates a row, so every row in this table is
            ' an smsRow.
            Return New smsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type the table holds; it must agree with the type
            ' that NewRowFromBuilder creates.
            Return GetType(smsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class smsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Friend access together with the builder argument means rows are obtained through the
            ' table (NewRowFromBuilder) rather than built directly.
            MyBase.New(rb)
        End Sub
    End Class
End Class
