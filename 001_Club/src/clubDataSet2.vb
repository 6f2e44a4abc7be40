' Holds the ST_DATA records of clubDataSet2 in memory as a table of fifteen typed columns keyed by
' the text in ST_NUM, together with a row class whose properties read and write those columns by
' type. The table's public constructor builds the columns and constraints in InitClass. Rows are
' then made through NewRow, which the base class routes to NewRowFromBuilder, so each row of this
' table is an ST_DATARow holding a reference to its table. Row properties reach their columns
' through the table's column properties, so the private column fields must point at the columns
' the table really holds; InitVars rebinds them by name after cloning or deserialization. Row
' change and delete notifications pass through the table's overrides, which raise them again as
' typed events carrying the row.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class clubDataSet2
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute makes XML serialization call GetTypedTableSchema for this
    ''' type's schema instead of inferring one from the class's members.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ST_DATADataTable
        Inherits Global.System.Data.TypedTableBase(Of ST_DATARow)
        
        ''' <summary>
        ''' The column fields are written first by InitClass, which creates the columns, and again
        ''' by InitVars, which looks them up by name. A field left Nothing makes every row property
        ''' that uses it fail.
        ''' </summary>
        Private _dateofregesterColumn As Global.System.Data.DataColumn
        
        Private _ST_NUMColumn As Global.System.Data.DataColumn
        
        Private _ST_NAMEColumn As Global.System.Data.DataColumn
        
        Private _schoolColumn As Global.System.Data.DataColumn
        
        Private _telColumn As Global.System.Data.DataColumn
        
        Private _emailColumn As Global.System.Data.DataColumn
        
        Private _natioColumn As Global.System.Data.DataColumn
        
        Private _alsafColumn As Global.System.Data.DataColumn
        
        Private _alhaiColumn As Global.System.Data.DataColumn
        
        Private _mobailColumn As Global.System.Data.DataColumn
        
        Private _barcodeColumn As Global.System.Data.DataColumn
        
        Private _timeenterColumn As Global.System.Data.DataColumn
        
        Private _name1Column As Global.System.Data.DataColumn
        
        Private _qesmColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unlike dateofregester, this column holds an Integer that the table fills in itself,
        ''' counting down from -1 as set up in InitClass.
        ''' </summary>
        Private _dateofregester1Column As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before any column exists. InitClass then adds all fifteen columns
            ' and the key, bracketed by BeginInit and EndInit so the schema is built while the
            ' table is in its initialization state.
            Me.TableName = "ST_DATA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Makes an empty typed table that takes its name, prefix and capacity from another table.
        ''' That table must belong to a DataSet, because its CaseSensitive, Locale and Namespace are
        ''' compared with that DataSet's values. No columns are added and InitVars is not called
        ''' here, so the column fields stay Nothing unless InitVars runs later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each of these three settings is copied only when it differs from the DataSet's
            ' value. A value equal to the DataSet's is left unset here rather than stored as the
            ' table's own.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString text, which is the culture name, so two
            ' separate CultureInfo objects for the same culture count as equal and nothing is
            ' copied.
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
        ''' Rebuilds the table when it is deserialized: the base constructor restores columns, rows
        ''' and settings from info. InitClass does not run on this path, so InitVars must point the
        ''' column fields at the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, and the row properties index values
        ''' through these. The fields are only as current as the last run of InitClass or InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dateofregesterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dateofregesterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ST_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ST_NUMColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ST_NAMEColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property schoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me._schoolColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me._telColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._emailColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property natioColumn() As Global.System.Data.DataColumn
            Get
                Return Me._natioColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alsafColumn() As Global.System.Data.DataColumn
            Get
                Return Me._alsafColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alhaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me._alhaiColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mobailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mobailColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property barcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._barcodeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeenterColumn() As Global.System.Data.DataColumn
            Get
                Return Me._timeenterColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property name1Column() As Global.System.Data.DataColumn
            Get
                Return Me._name1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qesmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._qesmColumn
            End Get
        End Property
        
        ''' <summary>
        ''' This returns the auto-numbered Integer column, not a second Date column, even though its
        ''' caption reads dateofregester.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dateofregester1Column() As Global.System.Data.DataColumn
            Get
                Return Me._dateofregester1Column
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at that position in Rows, cast to the typed row. The cast holds because
        ''' NewRowFromBuilder makes each row of this table an ST_DATARow, and an index outside 0 to
        ''' Count - 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ST_DATARow
            Get
                Return CType(Me.Rows(index),ST_DATARow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the base
        ''' handler has run. Each one carries the affected row and its DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowChanging As ST_DATARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowChanged As ST_DATARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowDeleting As ST_DATARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowDeleted As ST_DATARowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made earlier by NewST_DATARow. The row must belong to this table and not
        ''' already be in it. Adding checks the ST_NUM key, so a missing or duplicate ST_NUM throws
        ''' and the row stays out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddST_DATARow(ByVal row As ST_DATARow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds one row in a single call, then returns it. Values are set by
        ''' position through ItemArray, so the array order must match the order in which InitClass
        ''' adds the columns; otherwise values land in the wrong columns or fail type conversion.
        ''' For example, school and alsaf must sit at positions four and eight, where the Integer
        ''' columns are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddST_DATARow( _
                    ByVal dateofregester As Date,  _
                    ByVal ST_NUM As String,  _
                    ByVal ST_NAME As String,  _
                    ByVal school As Integer,  _
                    ByVal tel As String,  _
                    ByVal email As String,  _
                    ByVal natio As String,  _
                    ByVal alsaf As Integer,  _
                    ByVal alhai As String,  _
                    ByVal mobail As String,  _
                    ByVal barcode As String,  _
                    ByVal timeenter As Date,  _
                    ByVal name1 As String,  _
                    ByVal qesm As String) As ST_DATARow
            ' NewRow goes through NewRowFromBuilder, so the result is an ST_DATARow. It already
            ' carries the next dateofregester1 number, and every other column holds DBNull.
            Dim rowST_DATARow As ST_DATARow = CType(Me.NewRow,ST_DATARow)
            ' The fifteenth entry is Nothing for dateofregester1. A Nothing in ItemArray leaves
            ' that column's value as NewRow set it, so the row keeps its automatic number, such as
            ' -1 for the first row of a new table.
            Dim columnValuesArray() As Object = New Object() {dateofregester, ST_NUM, ST_NAME, school, tel, email, natio, alsaf, alhai, mobail, barcode, timeenter, name1, qesm, Nothing}
            rowST_DATARow.ItemArray = columnValuesArray
            ' Adding enforces the key. If ST_NUM is passed as Nothing, it stays DBNull and the add
            ' throws; if another row already has that ST_NUM, the add also throws. In both cases
            ' the row is not added.
            Me.Rows.Add(rowST_DATARow)
            Return rowST_DATARow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its ST_NUM and returns Nothing when no row has that value. Rows.Find
        ''' works only because InitClass made ST_NUM the primary key, and the match follows the
        ''' table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByST_NUM(ByVal ST_NUM As String) As ST_DATARow
            Return CType(Me.Rows.Find(New Object() {ST_NUM}),ST_DATARow)
        End Function
        
        ''' <summary>
        ''' Copies the schema without the rows. The base Clone builds the copy through
        ''' CreateInstance and then gives it this table's column definitions. InitVars is therefore
        ''' needed to rebind the copy's fields, by name, to the columns the copy actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ST_DATADataTable = CType(MyBase.Clone,ST_DATADataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new table of this type, as in Clone. The
        ''' new table arrives with its columns already built by the public constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ST_DATADataTable()
        End Function
        
        ''' <summary>
        ''' Points each column field at the column of the same name in this table and creates
        ''' nothing. It serves the clone and deserialization paths, where the columns already exist.
        ''' The names must match those used in InitClass exactly; a missing name leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._dateofregesterColumn = MyBase.Columns("dateofregester")
            Me._ST_NUMColumn = MyBase.Columns("ST_NUM")
            Me._ST_NAMEColumn = MyBase.Columns("ST_NAME")
            Me._schoolColumn = MyBase.Columns("school")
            Me._telColumn = MyBase.Columns("tel")
            Me._emailColumn = MyBase.Columns("email")
            Me._natioColumn = MyBase.Columns("natio")
            Me._alsafColumn = MyBase.Columns("alsaf")
            Me._alhaiColumn = MyBase.Columns("alhai")
            Me._mobailColumn = MyBase.Columns("mobail")
            Me._barcodeColumn = MyBase.Columns("barcode")
            Me._timeenterColumn = MyBase.Columns("timeenter")
            Me._name1Column = MyBase.Columns("name1")
            Me._qesmColumn = MyBase.Columns("qesm")
            Me._dateofregester1Column = MyBase.Columns("dateofregester1")
        End Sub
        
        ''' <summary>
        ''' Creates all fifteen columns, in the order AddST_DATARow relies on, and then sets the key
        ''' and the limits. It runs only from the public constructor; on a table that already holds
        ''' these columns, adding the same names again would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Element mapping writes each column as a child element in XML. The dateofregester and
            ' timeenter columns take Date values; school, alsaf and dateofregester1 take Integer
            ' values; the rest take String values.
            Me._dateofregesterColumn = New Global.System.Data.DataColumn("dateofregester", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateofregesterColumn)
            Me._ST_NUMColumn = New Global.System.Data.DataColumn("ST_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ST_NUMColumn)
            Me._ST_NAMEColumn = New Global.System.Data.DataColumn("ST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ST_NAMEColumn)
            Me._schoolColumn = New Global.System.Data.DataColumn("school", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._schoolColumn)
            Me._telColumn = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._telColumn)
            Me._emailColumn = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._emailColumn)
            Me._natioColumn = New Global.System.Data.DataColumn("natio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._natioColumn)
            Me._alsafColumn = New Global.System.Data.DataColumn("alsaf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._alsafColumn)
            Me._alhaiColumn = New Global.System.Data.DataColumn("alhai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._alhaiColumn)
            Me._mobailColumn = New Global.System.Data.DataColumn("mobail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mobailColumn)
            Me._barcodeColumn = New Global.System.Data.DataColumn("barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._barcodeColumn)
            Me._timeenterColumn = New Global.System.Data.DataColumn("timeenter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._timeenterColumn)
            Me._name1Column = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._name1Column)
            Me._qesmColumn = New Global.System.Data.DataColumn("qesm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._qesmColumn)
            ' Although its name follows dateofregester, this column is an Integer; its numbering
            ' settings come below.
            Me._dateofregester1Column = New Global.System.Data.DataColumn("dateofregester1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateofregester1Column)
            ' The true argument makes this unique constraint the table's primary key. FindByST_NUM
            ' and Rows.Find depend on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._ST_NUMColumn}, true))
            ' ST_NUM must be present in every row and different from every other row's ST_NUM.
            ' Adding a row without it, or with a value another row already has, throws.
            Me._ST_NUMColumn.AllowDBNull = false
            Me._ST_NUMColumn.Unique = true
            ' Text columns accept at most 255 characters. For example, setting tel to a
            ' 256-character string throws an ArgumentException and the old value stays.
            Me._ST_NUMColumn.MaxLength = 255
            Me._ST_NAMEColumn.MaxLength = 255
            Me._telColumn.MaxLength = 255
            Me._emailColumn.MaxLength = 255
            Me._natioColumn.MaxLength = 255
            Me._alhaiColumn.MaxLength = 255
            Me._mobailColumn.MaxLength = 255
            Me._barcodeColumn.MaxLength = 255
            Me._name1Column.MaxLength = 255
            Me._qesmColumn.MaxLength = 255
            ' The table numbers this column itself, starting at the seed and adding the step each
            ' time. The first new row gets -1, the next -2, then -3, so every number made here is
            ' negative.
            Me._dateofregester1Column.AutoIncrement = true
            Me._dateofregester1Column.AutoIncrementSeed = -1
            Me._dateofregester1Column.AutoIncrementStep = -1
            ' The caption only changes how the column is displayed. The column's name stays
            ' dateofregester1, and that name is what InitVars and the row properties use.
            Me._dateofregester1Column.Caption = "dateofregester"
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema, already holding its next
        ''' dateofregester1 number. It becomes part of the table only after it is passed to
        ''' AddST_DATARow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewST_DATARow() As ST_DATARow
            Return CType(Me.NewRow,ST_DATARow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this for each new row. That is why each row in this table is an
        ''' ST_DATARow, and why the casts in Item, NewST_DATARow, AddST_DATARow and the event
        ''' overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ST_DATARow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row class this table uses, matching the type
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ST_DATARow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed
        ''' ST_DATARowChanged event for the same change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ST_DATARowChanged(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied. An exception thrown by a handler of either event
        ''' passes back through this override and stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ST_DATARowChanging(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted, following the untyped RowDeleted event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ST_DATARowDeleted(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a deletion takes effect, after the untyped RowDeleting event. An exception
        ''' here stops the deletion in the same way as for changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ST_DATARowDeleting(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the table at once. Unlike DataRow.Delete, it leaves no Deleted row
        ''' behind for change tracking. The row must belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveST_DATARow(ByVal row As ST_DATARow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Gives XML serialization the schema for this table type and makes sure xs holds the
        ''' schema of clubDataSet2 with no duplicate copy. The returned complex type describes the
        ''' content as a schema section followed by a diffgram section. Fixed attributes name the
        ''' table type and the DataSet namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh clubDataSet2 is built only to read its Namespace and its serializable
            ' schema.
            Dim ds As clubDataSet2 = New clubDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard takes any number of elements from the XML Schema namespace,
            ' including none, which is where an inline schema goes. A MaxOccurs of
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded count.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace. Its
            ' MaxOccurs is left at the default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to whatever namespace a new clubDataSet2 has.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ST_DATADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is added to xs unless a byte-identical copy is already
            ' there. A schema with the same target namespace but different content does not count,
            ' and dsSchema is then added beside it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1. Each schema in xs with the same
                    ' target namespace is then written to s2 and compared with it.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace returns every schema in the set with that target
                    ' namespace, so more than one candidate may be checked.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so that no bytes from the previous candidate
                        ' remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of the same length are compared byte by byte. A different
                        ' length counts as a mismatch without reading anything.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a byte differs.
                            ' For example, two 100-byte schemas that first differ at the byte with
                            ' index 39 stop the loop with s1.Position at 40, not 100, so that
                            ' candidate is rejected. Two empty streams match at once.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and type is returned without adding a second copy.
                            ' The Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit: a match, running through all
                    ' candidates, or an exception while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, including when xs holds no schema with
            ' that target namespace at all.
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub ST_DATADataTable_ST_DATARowChanging(ByVal sender As Object, ByVal e As ST_DATARowChangeEvent) Handles Me.ST_DATARowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ST_DATARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once at construction as a typed reference to Me.Table. Every
        ''' property uses it to find its column.
        ''' </summary>
        Private tableST_DATA As ST_DATADataTable
        
        ''' <summary>
        ''' The cast of Me.Table succeeds only when the building table is an ST_DATADataTable, as it
        ''' is when NewRowFromBuilder creates the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableST_DATA = CType(Me.Table,ST_DATADataTable)
        End Sub
        
        ''' <summary>
        ''' Nullable columns are read through a cast that fails with InvalidCastException when the
        ''' stored value is DBNull. The getter turns that failure into a StrongTypingException, so
        ''' callers should test IsdateofregesterNull first. Setting the property stores the value
        ''' and raises the table's changing and changed events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateofregester() As Date
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.dateofregesterColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.dateofregesterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no DBNull guard because the column refuses DBNull once the row is in the
        ''' table. A detached row whose ST_NUM was never set throws InvalidCastException here
        ''' instead. The setter is checked against the key, so a value another row already holds is
        ''' refused, and so is one longer than 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST_NUM() As String
            Get
                Return CType(Me(Me.tableST_DATA.ST_NUMColumn),String)
            End Get
            Set
                Me(Me.tableST_DATA.ST_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.ST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.ST_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For this Integer column, a DBNull value throws StrongTypingException rather than reading
        ''' as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.schoolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.schoolColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For string columns, a DBNull value throws rather than reading as Nothing or as empty
        ''' text. Setting a value longer than 255 characters is refused.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property natio() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.natioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.natioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alsaf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.alsafColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.alsafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alhai() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.alhaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.alhaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mobail() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.mobailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.mobailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.barcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.barcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date column read the same way as dateofregester; the two Date columns are stored and
        ''' checked independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property timeenter() As Date
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.timeenterColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.timeenterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qesm() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.qesmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.qesmColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the automatic number. Setting it by hand replaces that number, and after
        ''' Setdateofregester1Null the getter throws StrongTypingException until a value is set
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateofregester1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.dateofregester1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.dateofregester1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsxNull and SetxNull pair covers one nullable column. IsxNull is the test to make
        ''' before reading that property. SetxNull stores DBNull, after which that property's getter
        ''' throws until a value is set again. ST_NUM has no such pair, since its column refuses
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdateofregesterNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.dateofregesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdateofregesterNull()
            Me(Me.tableST_DATA.dateofregesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.ST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetST_NAMENull()
            Me(Me.tableST_DATA.ST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsschoolNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.schoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetschoolNull()
            Me(Me.tableST_DATA.schoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettelNull()
            Me(Me.tableST_DATA.telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetemailNull()
            Me(Me.tableST_DATA.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnatioNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.natioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnatioNull()
            Me(Me.tableST_DATA.natioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsalsafNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.alsafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetalsafNull()
            Me(Me.tableST_DATA.alsafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsalhaiNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.alhaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetalhaiNull()
            Me(Me.tableST_DATA.alhaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmobailNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.mobailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmobailNull()
            Me(Me.tableST_DATA.mobailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbarcodeNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.barcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbarcodeNull()
            Me(Me.tableST_DATA.barcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstimeenterNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.timeenterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettimeenterNull()
            Me(Me.tableST_DATA.timeenterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isname1Null() As Boolean
            Return Me.IsNull(Me.tableST_DATA.name1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setname1Null()
            Me(Me.tableST_DATA.name1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqesmNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.qesmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqesmNull()
            Me(Me.tableST_DATA.qesmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdateofregester1Null() As Boolean
            Return Me.IsNull(Me.tableST_DATA.dateofregester1Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in dateofregester1, replacing the number the table gave the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdateofregester1Null()
            Me(Me.tableST_DATA.dateofregester1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
