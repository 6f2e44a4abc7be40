Option Strict Off
Option Explicit On

Partial Public Class clubDataSet43
    
    ''' <summary>
    ''' Strongly typed reference to this dataset's datename table instance.
    ''' </summary>
    Private tabledatename As datenameDataTable
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class datenameDataTable
        Inherits Global.System.Data.TypedTableBase(Of datenameRow)
        
        ''' <summary>
        ''' Each column field caches a DataColumn so that typed code avoids name lookups. InitClass
        ''' sets the fields when it creates fresh columns, and InitVars sets them again by looking
        ''' up columns that already exist in Columns.
        ''' </summary>
        Private columnST_NUM As Global.System.Data.DataColumn
        
        Private columnST_NAME As Global.System.Data.DataColumn
        
        Private columnschool As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnmobail As Global.System.Data.DataColumn
        
        Private columnschool_name As Global.System.Data.DataColumn
        
        Private columnedara As Global.System.Data.DataColumn
        
        Private columnname1 As Global.System.Data.DataColumn
        
        Private columnqesm As Global.System.Data.DataColumn
        
        Private columnnum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Expr1 is a plain String column like the other text fields and carries the same 255
        ''' length limit.
        ''' </summary>
        Private columnExpr1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The columns from h through moadaba1 are all typed Double. They have no MaxLength, and
        ''' each can hold DBNull like any DataColumn.
        ''' </summary>
        Private columnh As Global.System.Data.DataColumn
        
        Private columng As Global.System.Data.DataColumn
        
        Private columnga As Global.System.Data.DataColumn
        
        Private columnt As Global.System.Data.DataColumn
        
        Private columnta As Global.System.Data.DataColumn
        
        Private columnmoadaba As Global.System.Data.DataColumn
        
        Private columnmoadaba1 As Global.System.Data.DataColumn
        
        Private columndateenter As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass, so the columns are added to a table that is
            ' already named "datename".
            Me.TableName = "datename"
            ' BeginInit and EndInit bracket the column setup, letting the DataTable defer part of
            ' its initialization work until every column is in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor copies only table-level settings. It copies no columns or rows.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' own DataSet; otherwise they are left at their defaults. For example, with a dataset
            ' locale of en-US and a table locale of ar-EG, the table's locale is copied. The
            ' source table must belong to a DataSet, because table.DataSet is dereferenced
            ' unconditionally.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookups are by name and must match the names used in InitClass exactly. A name
            ' that is not found makes the DataColumnCollection indexer return Nothing, so that
            ' field would stay empty.
            Me.columnST_NUM = MyBase.Columns("ST_NUM")
            Me.columnST_NAME = MyBase.Columns("ST_NAME")
            Me.columnschool = MyBase.Columns("school")
            Me.columntel = MyBase.Columns("tel")
            Me.columnmobail = MyBase.Columns("mobail")
            Me.columnschool_name = MyBase.Columns("school_name")
            Me.columnedara = MyBase.Columns("edara")
            Me.columnname1 = MyBase.Columns("name1")
            Me.columnqesm = MyBase.Columns("qesm")
            Me.columnnum = MyBase.Columns("num")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnh = MyBase.Columns("h")
            Me.columng = MyBase.Columns("g")
            Me.columnga = MyBase.Columns("ga")
            Me.columnt = MyBase.Columns("t")
            Me.columnta = MyBase.Columns("ta")
            Me.columnmoadaba = MyBase.Columns("moadaba")
            Me.columnmoadaba1 = MyBase.Columns("moadaba1")
            Me.columndateenter = MyBase.Columns("dateenter")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes the column ordinals, from 0 for ST_NUM to 18 for
            ' dateenter. Positional access depends on this sequence.
            Me.columnST_NUM = New Global.System.Data.DataColumn("ST_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NUM)
            Me.columnST_NAME = New Global.System.Data.DataColumn("ST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NAME)
            ' school is the first of two Integer columns; num is the other.
            Me.columnschool = New Global.System.Data.DataColumn("school", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnmobail = New Global.System.Data.DataColumn("mobail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobail)
            Me.columnschool_name = New Global.System.Data.DataColumn("school_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_name)
            Me.columnedara = New Global.System.Data.DataColumn("edara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedara)
            Me.columnname1 = New Global.System.Data.DataColumn("name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname1)
            Me.columnqesm = New Global.System.Data.DataColumn("qesm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqesm)
            Me.columnnum = New Global.System.Data.DataColumn("num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnh = New Global.System.Data.DataColumn("h", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh)
            Me.columng = New Global.System.Data.DataColumn("g", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng)
            Me.columnga = New Global.System.Data.DataColumn("ga", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnga)
            Me.columnt = New Global.System.Data.DataColumn("t", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt)
            Me.columnta = New Global.System.Data.DataColumn("ta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnta)
            Me.columnmoadaba = New Global.System.Data.DataColumn("moadaba", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoadaba)
            Me.columnmoadaba1 = New Global.System.Data.DataColumn("moadaba1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoadaba1)
            ' dateenter is the only Date column in the table.
            Me.columndateenter = New Global.System.Data.DataColumn("dateenter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateenter)
            ' MaxLength is set on all nine String columns and on no others. Assigning a longer
            ' value, such as a 256-character ST_NAME, raises an ArgumentException from the column.
            Me.columnST_NUM.MaxLength = 255
            Me.columnST_NAME.MaxLength = 255
            Me.columntel.MaxLength = 255
            Me.columnmobail.MaxLength = 255
            Me.columnschool_name.MaxLength = 255
            Me.columnedara.MaxLength = 255
            Me.columnname1.MaxLength = 255
            Me.columnqesm.MaxLength = 255
            Me.columnExpr1.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this whenever it creates a row, so NewRow and loading
            ' operations produce datenameRow objects instead of plain DataRow objects.
            Return New datenameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports datenameRow as the row type, which the base class uses when it needs typed
            ' row arrays.
            Return GetType(datenameRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class datenameRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The Friend constructor means rows are only created through a DataRowBuilder, which
            ' the table supplies in NewRowFromBuilder.
            MyBase.New(rb)
        End Sub
    End Class
End Class
