Option Strict Off
Option Explicit On

Partial Public Class clubDataSet5
    
    ''' <summary>
    ''' The outer dataset's field for its Registr table, typed as the RegistrDataTable declared
    ''' below.
    ''' </summary>
    Private tableRegistr As RegistrDataTable
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RegistrDataTable
        Inherits Global.System.Data.TypedTableBase(Of RegistrRow)
        
        ''' <summary>
        ''' The column fields are filled in one of two ways. InitClass creates the columns, and
        ''' InitVars looks them up by name in a Columns collection that is already populated.
        ''' </summary>
        Private columndateenter As Global.System.Data.DataColumn
        
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnenter As Global.System.Data.DataColumn
        
        Private columnST_NAME As Global.System.Data.DataColumn
        
        Private columnschool As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The table name is set before the schema is built, and "Registr" is the name that
            ' adapters and mappings use to find this table.
            MyBase.New
            Me.TableName = "Registr"
            ' BeginInit and EndInit enclose the schema setup. The columns, the constraint and the
            ' column rules in InitClass are therefore added while the table is marked as
            ' initializing.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the settings of an existing untyped table. It copies table-level properties only:
        ''' no columns and no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet, so values inherited from the DataSet stay inherited. The source table must
            ' belong to a DataSet, because table.DataSet is read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without a check, because they are not
            ' inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A name that is absent returns Nothing and leaves that
            ' field Nothing, so an error appears only when the field is used.
            Me.columndateenter = MyBase.Columns("dateenter")
            Me.columnST_NUM = MyBase.Columns("ST_NUM")
            Me.columnenter = MyBase.Columns("enter")
            Me.columnST_NAME = MyBase.Columns("ST_NAME")
            Me.columnschool = MyBase.Columns("school")
            Me.columntel = MyBase.Columns("tel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column types: dateenter is a Date, ST_NUM and enter are Integers, and ST_NAME,
            ' school and tel are Strings. MappingType.Element makes each one an XML element when
            ' the table is serialized.
            Me.columndateenter = New Global.System.Data.DataColumn("dateenter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateenter)
            Me.columnST_NUM = New Global.System.Data.DataColumn("ST_NUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NUM)
            Me.columnenter = New Global.System.Data.DataColumn("enter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenter)
            Me.columnST_NAME = New Global.System.Data.DataColumn("ST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NAME)
            Me.columnschool = New Global.System.Data.DataColumn("school", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            ' A composite primary key (the final true) over dateenter, ST_NUM and enter. The same
            ' student on the same date is allowed only with a different enter value. Adding a row
            ' that repeats all three values raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columndateenter, Me.columnST_NUM, Me.columnenter}, true))
            ' The three key columns reject DBNull. A new row must set all three before it can be
            ' added to the table.
            Me.columndateenter.AllowDBNull = false
            Me.columnST_NUM.AllowDBNull = false
            Me.columnenter.AllowDBNull = false
            ' The text columns accept at most 255 characters. Assigning a longer string raises an
            ' exception.
            Me.columnST_NAME.MaxLength = 255
            Me.columnschool.MaxLength = 255
            Me.columntel.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The DataTable calls this whenever it makes a row, so NewRow and Fill produce
            ' RegistrRow objects and not plain DataRow objects.
            Return New RegistrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table the row type to use. It must match the type built in
            ' NewRowFromBuilder.
            Return GetType(RegistrRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RegistrRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend access means callers get rows through the table's row builder and cannot
        ''' construct them directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
