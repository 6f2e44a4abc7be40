Option Strict Off
Option Explicit On

Partial Public Class clubDataSet10
    
    Partial Public Class RegistrDataTable
        
        ''' <summary>
        ''' Cached columns of the Registr table: RAPORT_ID, dateenter, time, ST_NUM, enter and
        ''' serial. Each is kept in a field so typed access skips a lookup by name.
        ''' </summary>
        Private columnRAPORT_ID As Global.System.Data.DataColumn
        
        Private columndateenter As Global.System.Data.DataColumn
        
        Private columntime As Global.System.Data.DataColumn
        
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnenter As Global.System.Data.DataColumn
        
        Private columnserial As Global.System.Data.DataColumn
    End Class
    
    Partial Public Class ST_DATADataTable
        
        ''' <summary>
        ''' These are the same twelve column names as ST_DATA in clubDataSet1, declared here with
        ''' ST_NUM first and dateofregester and timeenter last. The order of the field declarations
        ''' does not set ordinals; ordinals follow the order in which columns are added to Columns.
        ''' </summary>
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
        
        Private columndateofregester As Global.System.Data.DataColumn
        
        Private columntimeenter As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name ST_DATA is assigned before InitClass runs. It is the key under which this table
        ''' is found in its DataSet's Tables collection, so renaming it changes every lookup by that
        ''' string.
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
        ''' Settings-only copy from a table that belongs to a DataSet. All three comparisons read
        ''' table.DataSet, so a detached table would fail here. Columns and rows are never carried
        ''' over.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared through its text form, so two CultureInfo objects for the same
            ' culture count as equal and no override is stored.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, unlike the three settings above, which
            ' are copied only when they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each Column property hands back its cached field unchanged. Before InitClass or InitVars
        ''' has run, it returns Nothing. Callers use these properties to index rows without
        ''' repeating the column name as a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ST_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property schoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property natioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alsafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalsaf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alhaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalhai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mobailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property barcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarcode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same DataColumn object on each call, so comparing it by reference with a
        ''' column taken from a row or a binding identifies dateofregester exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dateofregesterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateofregester
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other accessors, this one does no lookup and no check; if columntimeenter was
        ''' never bound, the caller receives Nothing and must handle it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property timeenterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntimeenter
            End Get
        End Property
        
        ''' <summary>
        ''' The four ST_DATA row events are declared with ST_DATARowChangeEventHandler. Handlers
        ''' attach through AddHandler, or through a WithEvents field with a Handles clause.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowChanging As ST_DATARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowChanged As ST_DATARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowDeleting As ST_DATARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ST_DATARowDeleted As ST_DATARowChangeEventHandler
    End Class
    
    Partial Public Class allDataTable
        
        ''' <summary>
        ''' Nine cached columns of the table named all. ST_NUM is the one name it shares with
        ''' ST_DATA, Registr, d2, full, q1, q2 and q3.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnhobby As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columnsex As Global.System.Data.DataColumn
        
        Private columnbirthDate As Global.System.Data.DataColumn
        
        Private columnmeetDate As Global.System.Data.DataColumn
        
        Private columnST_NUM As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is the literal all, and any lookup of this table in the DataSet's Tables
        ''' collection must use that exact string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "all"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same settings-only copy as the other tables. A source whose CaseSensitive equals its
        ''' DataSet's value, for instance both False, leaves this table's CaseSensitive unset, so it
        ''' keeps following the DataSet.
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
        ''' Exposes this table's own ST_NUM column. It is a different DataColumn object from
        ''' ST_DATADataTable.ST_NUMColumn even though both carry the same name, because each table
        ''' instance holds its own fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ST_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_NUM
            End Get
        End Property
        
        ''' <summary>
        ''' Row events of the all table, typed by allRowChangeEventHandler; this is the same
        ''' four-event set that ST_DATA and d1 declare.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event allRowChanging As allRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event allRowChanged As allRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event allRowDeleting As allRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event allRowDeleted As allRowChangeEventHandler
    End Class
    
    Partial Public Class comeDataTable
        
        ''' <summary>
        ''' Four cached columns of the come table. The first field's name mixes Latin and Arabic
        ''' letters, so any code that refers to it must spell it exactly as declared.
        ''' </summary>
        Private columnCountمنserial As Global.System.Data.DataColumn
        
        Private columndateenter As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the come table. The name set here becomes its key in the DataSet's Tables
        ''' collection, and InitClass runs inside BeginInit and EndInit like the other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "come"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name, prefix and capacity. Namespace is taken from the source only when it
        ''' differs from the source DataSet's Namespace, and that setting shapes the XML this table
        ''' reads and writes.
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
    End Class
    
    Partial Public Class d1DataTable
        
        ''' <summary>
        ''' Ten cached columns of the d1 table, which InitVars below binds by name.
        ''' </summary>
        Private columnid1 As Global.System.Data.DataColumn
        
        Private columnsubject As Global.System.Data.DataColumn
        
        Private columnchapter As Global.System.Data.DataColumn
        
        Private columnh1_id1 As Global.System.Data.DataColumn
        
        Private columnname1 As Global.System.Data.DataColumn
        
        Private columnadr1 As Global.System.Data.DataColumn
        
        Private columntel1 As Global.System.Data.DataColumn
        
        Private columnhead_tel1 As Global.System.Data.DataColumn
        
        Private columnhead_name1 As Global.System.Data.DataColumn
        
        Private columnle_id1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name to d1 before InitClass, so the name is already in place while the
        ''' columns are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "d1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy. When the source's Locale matches its DataSet's Locale, this table's
        ''' Locale stays inherited rather than pinned.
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
        ''' d1 row events, declared with d1RowChangeEventHandler so that handlers work with this
        ''' table's rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event d1RowChanging As d1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event d1RowChanged As d1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event d1RowDeleting As d1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event d1RowDeleted As d1RowChangeEventHandler
        
        ''' <summary>
        ''' Binds all ten fields by name and assumes the columns already exist in Columns. Any name
        ''' absent there leaves its field Nothing, and later code that reads that field would then
        ''' get Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookups are independent of one another, so one missing column does not stop the
            ' remaining fields from being bound.
            Me.columnid1 = MyBase.Columns("id1")
            Me.columnsubject = MyBase.Columns("subject")
            Me.columnchapter = MyBase.Columns("chapter")
            Me.columnh1_id1 = MyBase.Columns("h1_id1")
            Me.columnname1 = MyBase.Columns("name1")
            Me.columnadr1 = MyBase.Columns("adr1")
            Me.columntel1 = MyBase.Columns("tel1")
            Me.columnhead_tel1 = MyBase.Columns("head_tel1")
            Me.columnhead_name1 = MyBase.Columns("head_name1")
            Me.columnle_id1 = MyBase.Columns("le_id1")
        End Sub
    End Class
    
    Partial Public Class d2DataTable
        
        ''' <summary>
        ''' Five cached columns of the d2 table, including dateenter, which Registr, come and q1
        ''' also declare.
        ''' </summary>
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnst_name As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnmobail As Global.System.Data.DataColumn
        
        Private columndateenter As Global.System.Data.DataColumn
    End Class
    
    Partial Public Class d3DataTable
        
        ''' <summary>
        ''' Five cached columns of the d3 table.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnAction As Global.System.Data.DataColumn
        
        Private columntitle As Global.System.Data.DataColumn
        
        Private columnA1 As Global.System.Data.DataColumn
        
        Private columndate As Global.System.Data.DataColumn
    End Class
    
    Partial Public Class fullDataTable
        
        ''' <summary>
        ''' Six cached columns of the full table, with enter1 and enter2 next to the ST_NUM,
        ''' ST_NAME, tel and mobail names also used by ST_DATA.
        ''' </summary>
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnST_NAME As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnmobail As Global.System.Data.DataColumn
        
        Private columnenter1 As Global.System.Data.DataColumn
        
        Private columnenter2 As Global.System.Data.DataColumn
    End Class
    
    Partial Public Class q1DataTable
        
        ''' <summary>
        ''' Sixteen cached columns, which makes q1 the widest table here. Its last five names,
        ''' serial through enter, all match columns declared for Registr.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnidm As Global.System.Data.DataColumn
        
        Private columnqty As Global.System.Data.DataColumn
        
        Private columnsell As Global.System.Data.DataColumn
        
        Private columnSellr As Global.System.Data.DataColumn
        
        Private columnsalltot As Global.System.Data.DataColumn
        
        Private columnsallbe As Global.System.Data.DataColumn
        
        Private columnyear As Global.System.Data.DataColumn
        
        Private columnidt As Global.System.Data.DataColumn
        
        Private columnSellforus As Global.System.Data.DataColumn
        
        Private columnselldis As Global.System.Data.DataColumn
        
        Private columnserial As Global.System.Data.DataColumn
        
        Private columndateenter As Global.System.Data.DataColumn
        
        Private columntime As Global.System.Data.DataColumn
        
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnenter As Global.System.Data.DataColumn
    End Class
    
    Partial Public Class q2DataTable
        
        ''' <summary>
        ''' q2 and q3 declare the same two columns, ST_NUM and datename.
        ''' </summary>
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columndatename As Global.System.Data.DataColumn
    End Class
    
    Partial Public Class q3DataTable
        
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columndatename As Global.System.Data.DataColumn
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RegistrRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A Registr row stores its table already cast to RegistrDataTable, so later code can use
        ''' it without casting again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws an InvalidCastException if the builder belongs to a table of another
            ' type, so this row can only exist inside a RegistrDataTable.
            Me.tableRegistr = CType(Me.Table,RegistrDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ST_DATARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The cast target is the ST_DATADataTable nested in clubDataSet10, not the class of the
        ''' same name in clubDataSet1, because nested classes of different outer classes are
        ''' distinct types and their rows cannot be exchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableST_DATA = CType(Me.Table,ST_DATADataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class allRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed back-reference to the owning all table, set once in the constructor and not
        ''' reassigned in the code here.
        ''' </summary>
        Private tableall As allDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableall = CType(Me.Table,allDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class datenameRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' datename rows cast their table to datenameDataTable, so a row built by any other table
        ''' fails this cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledatename = CType(Me.Table,datenameDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fullRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning full table, taken from the row's Table property right after the base
        ''' constructor has attached the row to it.
        ''' </summary>
        Private tablefull As fullDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefull = CType(Me.Table,fullDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class q1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning q1 table, the one with the sixteen columns.
        ''' </summary>
        Private tableq1 As q1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableq1 = CType(Me.Table,q1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class q2Row
        Inherits Global.System.Data.DataRow
        
        Private tableq2 As q2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableq2 = CType(Me.Table,q2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class comeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning come table. The cast in the constructor fails if the builder came from
        ''' any other table type.
        ''' </summary>
        Private tablecome As comeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecome = CType(Me.Table,comeDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class d1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning d1 table, set by the constructor.
        ''' </summary>
        Private tabled1 As d1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabled1 = CType(Me.Table,d1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class d2Row
        Inherits Global.System.Data.DataRow
        
        Private tabled2 As d2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabled2 = CType(Me.Table,d2DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class d3Row
        Inherits Global.System.Data.DataRow
        
        Private tabled3 As d3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabled3 = CType(Me.Table,d3DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class q3Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning q3 table. Both q2 and q3 rows keep their own typed table reference even
        ''' though the two tables declare the same columns.
        ''' </summary>
        Private tableq3 As q3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableq3 = CType(Me.Table,q3DataTable)
        End Sub
    End Class
End Class
