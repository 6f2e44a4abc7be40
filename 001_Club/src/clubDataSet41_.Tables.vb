Option Strict Off
Option Explicit On

Partial Public Class clubDataSet41_
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ST_DATADataTable
        Inherits Global.System.Data.TypedTableBase(Of ST_DATARow)
        
        ''' <summary>
        ''' The only Integer column in the table; every other column holds String.
        ''' </summary>
        Private columnPID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This field and the sixteen after it, FEES_KIND through NA_BEDING, are all String columns
        ''' that InitClass caps at 255 characters.
        ''' </summary>
        Private columnFEES_KIND As Global.System.Data.DataColumn
        
        Private columnCODE_STUD_DETAIL As Global.System.Data.DataColumn
        
        Private columnCODE_STUD As Global.System.Data.DataColumn
        
        Private columnCODE_SERV_STUD As Global.System.Data.DataColumn
        
        Private columnNA_STUD As Global.System.Data.DataColumn
        
        Private columnNA_PARENTS_STUD As Global.System.Data.DataColumn
        
        Private columnNA_FAMILY_STUD As Global.System.Data.DataColumn
        
        Private columnNA_STUD_KIND As Global.System.Data.DataColumn
        
        Private columnNA_SERV_PARENTS As Global.System.Data.DataColumn
        
        Private columnNA_SERV_KIND_TOUR As Global.System.Data.DataColumn
        
        Private columnNA_SERV_TOUR As Global.System.Data.DataColumn
        
        Private columnNA_CLUB As Global.System.Data.DataColumn
        
        Private columnSMS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Held as a String column, so the table itself does no date parsing or date validation on
        ''' this value.
        ''' </summary>
        Private columnDATES_COURSE As Global.System.Data.DataColumn
        
        Private columnNA_LEIS_DETAIL As Global.System.Data.DataColumn
        
        Private columnNA_LEIS As Global.System.Data.DataColumn
        
        Private columnNA_BEDING As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table "ST_DATA" and builds all 18 columns in InitClass, inside BeginInit and
        ''' EndInit so the column set is applied as one batch.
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
        ''' Takes TableName, Prefix and MinimumCapacity from the source table, and CaseSensitive,
        ''' Locale and Namespace only where they differ from the source's data set. No columns are
        ''' copied and no column field is assigned here, so InitVars must run before the fields are
        ''' usable. The source must sit inside a DataSet, or table.DataSet is Nothing and the
        ''' comparison throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name. For example, "en-US" on both sides leaves this table
            ' following its data set's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Points each column field at the column of the same name already present in Columns. This
        ''' is needed whenever the columns were built without InitClass, as in the Friend
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by name, not by position. A missing name, for example no "SMS" column,
            ' leaves that field as Nothing without raising an error.
            Me.columnPID = MyBase.Columns("PID")
            Me.columnFEES_KIND = MyBase.Columns("FEES_KIND")
            Me.columnCODE_STUD_DETAIL = MyBase.Columns("CODE_STUD_DETAIL")
            Me.columnCODE_STUD = MyBase.Columns("CODE_STUD")
            Me.columnCODE_SERV_STUD = MyBase.Columns("CODE_SERV_STUD")
            Me.columnNA_STUD = MyBase.Columns("NA_STUD")
            Me.columnNA_PARENTS_STUD = MyBase.Columns("NA_PARENTS_STUD")
            Me.columnNA_FAMILY_STUD = MyBase.Columns("NA_FAMILY_STUD")
            Me.columnNA_STUD_KIND = MyBase.Columns("NA_STUD_KIND")
            Me.columnNA_SERV_PARENTS = MyBase.Columns("NA_SERV_PARENTS")
            Me.columnNA_SERV_KIND_TOUR = MyBase.Columns("NA_SERV_KIND_TOUR")
            Me.columnNA_SERV_TOUR = MyBase.Columns("NA_SERV_TOUR")
            Me.columnNA_CLUB = MyBase.Columns("NA_CLUB")
            Me.columnSMS = MyBase.Columns("SMS")
            Me.columnDATES_COURSE = MyBase.Columns("DATES_COURSE")
            Me.columnNA_LEIS_DETAIL = MyBase.Columns("NA_LEIS_DETAIL")
            Me.columnNA_LEIS = MyBase.Columns("NA_LEIS")
            Me.columnNA_BEDING = MyBase.Columns("NA_BEDING")
        End Sub
        
        ''' <summary>
        ''' Columns are added in this order, which fixes their ordinals: PID is 0, FEES_KIND is 1
        ''' and NA_BEDING is 17. No key, unique rule or non-null rule is set, so duplicate PID
        ''' values and nulls in any column are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes PID a stored column rather than a computed
            ' one. Element mapping writes it as a child element when the table is serialized to
            ' XML.
            Me.columnPID = New Global.System.Data.DataColumn("PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Each column is added right after it is created, so the field and the collection
            ' entry are the same DataColumn object.
            MyBase.Columns.Add(Me.columnPID)
            Me.columnFEES_KIND = New Global.System.Data.DataColumn("FEES_KIND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEES_KIND)
            Me.columnCODE_STUD_DETAIL = New Global.System.Data.DataColumn("CODE_STUD_DETAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_STUD_DETAIL)
            Me.columnCODE_STUD = New Global.System.Data.DataColumn("CODE_STUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_STUD)
            Me.columnCODE_SERV_STUD = New Global.System.Data.DataColumn("CODE_SERV_STUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_SERV_STUD)
            Me.columnNA_STUD = New Global.System.Data.DataColumn("NA_STUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_STUD)
            Me.columnNA_PARENTS_STUD = New Global.System.Data.DataColumn("NA_PARENTS_STUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_PARENTS_STUD)
            Me.columnNA_FAMILY_STUD = New Global.System.Data.DataColumn("NA_FAMILY_STUD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_FAMILY_STUD)
            Me.columnNA_STUD_KIND = New Global.System.Data.DataColumn("NA_STUD_KIND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_STUD_KIND)
            Me.columnNA_SERV_PARENTS = New Global.System.Data.DataColumn("NA_SERV_PARENTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_SERV_PARENTS)
            Me.columnNA_SERV_KIND_TOUR = New Global.System.Data.DataColumn("NA_SERV_KIND_TOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_SERV_KIND_TOUR)
            Me.columnNA_SERV_TOUR = New Global.System.Data.DataColumn("NA_SERV_TOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_SERV_TOUR)
            Me.columnNA_CLUB = New Global.System.Data.DataColumn("NA_CLUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_CLUB)
            Me.columnSMS = New Global.System.Data.DataColumn("SMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS)
            Me.columnDATES_COURSE = New Global.System.Data.DataColumn("DATES_COURSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATES_COURSE)
            Me.columnNA_LEIS_DETAIL = New Global.System.Data.DataColumn("NA_LEIS_DETAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_LEIS_DETAIL)
            Me.columnNA_LEIS = New Global.System.Data.DataColumn("NA_LEIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_LEIS)
            Me.columnNA_BEDING = New Global.System.Data.DataColumn("NA_BEDING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNA_BEDING)
            ' The 255-character limit covers every String column but not PID. A value of 255
            ' characters is stored, while one of 256 is rejected when written to the row.
            Me.columnFEES_KIND.MaxLength = 255
            Me.columnCODE_STUD_DETAIL.MaxLength = 255
            Me.columnCODE_STUD.MaxLength = 255
            Me.columnCODE_SERV_STUD.MaxLength = 255
            Me.columnNA_STUD.MaxLength = 255
            Me.columnNA_PARENTS_STUD.MaxLength = 255
            Me.columnNA_FAMILY_STUD.MaxLength = 255
            Me.columnNA_STUD_KIND.MaxLength = 255
            Me.columnNA_SERV_PARENTS.MaxLength = 255
            Me.columnNA_SERV_KIND_TOUR.MaxLength = 255
            Me.columnNA_SERV_TOUR.MaxLength = 255
            Me.columnNA_CLUB.MaxLength = 255
            ' SMS gets the same cap as the other text columns. A 300-character value must be
            ' shortened to 255 before it can be stored.
            Me.columnSMS.MaxLength = 255
            Me.columnDATES_COURSE.MaxLength = 255
            Me.columnNA_LEIS_DETAIL.MaxLength = 255
            Me.columnNA_LEIS.MaxLength = 255
            Me.columnNA_BEDING.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' The base table calls this for every new row, so rows of this table are ST_DATARow
        ''' instances. GetRowType must return the same class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ST_DATARow(builder)
        End Function
        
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
        ''' Keeps no reference to its table; the base row's Table property is the only route back to
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
