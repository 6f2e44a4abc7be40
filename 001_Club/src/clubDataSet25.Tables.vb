Option Strict Off
Option Explicit On

Partial Public Class clubDataSet25
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Registr1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Registr1Row)
        
        ''' <summary>
        ''' Cached references to the table's 17 columns. They are assigned in InitClass and rebound
        ''' by name in InitVars.
        ''' </summary>
        Private columngrup As Global.System.Data.DataColumn
        
        Private columndate_enter As Global.System.Data.DataColumn
        
        Private columnfio1 As Global.System.Data.DataColumn
        
        Private columngorod As Global.System.Data.DataColumn
        
        Private columntelefon As Global.System.Data.DataColumn
        
        Private columnimya_telefona As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' id and id_1 are the only Integer columns in this table.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columndate_in As Global.System.Data.DataColumn
        
        Private columntable1_to_table12 As Global.System.Data.DataColumn
        
        Private columnk_txt As Global.System.Data.DataColumn
        
        Private columnmk As Global.System.Data.DataColumn
        
        Private columnconstr As Global.System.Data.DataColumn
        
        Private columnll_old As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Neither id nor id_1 has a unique or non-null constraint in this class, so the table
        ''' accepts duplicate and null values in both.
        ''' </summary>
        Private columnid_1 As Global.System.Data.DataColumn
        
        Private columncolumn15 As Global.System.Data.DataColumn
        
        Private columncolumn16 As Global.System.Data.DataColumn
        
        Private columncolumn17 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table is named "Registr1" before any columns are added.
            Me.TableName = "Registr1"
            ' InitClass runs between BeginInit and EndInit, so the column setup is applied as one
            ' batch.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table differs from its data set.
            ' Otherwise it keeps following the containing data set. A source table with no data
            ' set causes an exception here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, and the locale is copied only when the names
            ' differ.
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
            ' Looks up each column by exact name in the current collection and stores it in its
            ' field. A renamed or missing column leaves that field as Nothing.
            Me.columngrup = MyBase.Columns("grup")
            Me.columndate_enter = MyBase.Columns("date_enter")
            Me.columnfio1 = MyBase.Columns("fio1")
            Me.columngorod = MyBase.Columns("gorod")
            Me.columntelefon = MyBase.Columns("telefon")
            Me.columnimya_telefona = MyBase.Columns("imya_telefona")
            Me.columnid = MyBase.Columns("id")
            Me.columndate_in = MyBase.Columns("date_in")
            Me.columntable1_to_table12 = MyBase.Columns("table1_to_table12")
            Me.columnk_txt = MyBase.Columns("k_txt")
            Me.columnmk = MyBase.Columns("mk")
            Me.columnconstr = MyBase.Columns("constr")
            Me.columnll_old = MyBase.Columns("ll_old")
            Me.columnid_1 = MyBase.Columns("id_1")
            Me.columncolumn15 = MyBase.Columns("column15")
            Me.columncolumn16 = MyBase.Columns("column16")
            Me.columncolumn17 = MyBase.Columns("column17")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this fixed order, which sets their ordinals: grup is 0 and
            ' column17 is 16.
            Me.columngrup = New Global.System.Data.DataColumn("grup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrup)
            ' date_enter and date_in are the two Date columns. Everything else except id and id_1
            ' is a string.
            Me.columndate_enter = New Global.System.Data.DataColumn("date_enter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_enter)
            Me.columnfio1 = New Global.System.Data.DataColumn("fio1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfio1)
            Me.columngorod = New Global.System.Data.DataColumn("gorod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngorod)
            Me.columntelefon = New Global.System.Data.DataColumn("telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefon)
            Me.columnimya_telefona = New Global.System.Data.DataColumn("imya_telefona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimya_telefona)
            ' id is stored as Integer. A value that cannot be converted to Integer is rejected
            ' when it is assigned.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            ' date_in is the second Date column.
            Me.columndate_in = New Global.System.Data.DataColumn("date_in", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_in)
            Me.columntable1_to_table12 = New Global.System.Data.DataColumn("table1_to_table12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntable1_to_table12)
            Me.columnk_txt = New Global.System.Data.DataColumn("k_txt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk_txt)
            Me.columnmk = New Global.System.Data.DataColumn("mk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmk)
            Me.columnconstr = New Global.System.Data.DataColumn("constr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconstr)
            Me.columnll_old = New Global.System.Data.DataColumn("ll_old", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnll_old)
            ' id_1 is the second Integer column.
            Me.columnid_1 = New Global.System.Data.DataColumn("id_1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_1)
            Me.columncolumn15 = New Global.System.Data.DataColumn("column15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolumn15)
            Me.columncolumn16 = New Global.System.Data.DataColumn("column16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolumn16)
            Me.columncolumn17 = New Global.System.Data.DataColumn("column17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolumn17)
            ' Every string column is limited to 255 characters. For example, a 300-character fio1
            ' value is refused on assignment. The Date and Integer columns are left without a
            ' length limit.
            Me.columngrup.MaxLength = 255
            Me.columnfio1.MaxLength = 255
            Me.columngorod.MaxLength = 255
            Me.columntelefon.MaxLength = 255
            Me.columnimya_telefona.MaxLength = 255
            Me.columntable1_to_table12.MaxLength = 255
            Me.columnk_txt.MaxLength = 255
            Me.columnmk.MaxLength = 255
            Me.columnconstr.MaxLength = 255
            Me.columnll_old.MaxLength = 255
            ' column15, column16 and column17 receive the same 255-character limit as the other
            ' string columns.
            Me.columncolumn15.MaxLength = 255
            Me.columncolumn16.MaxLength = 255
            Me.columncolumn17.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow and every row loaded into this table return a Registr1Row.
            Return New Registr1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Must return the same type that NewRowFromBuilder creates, because the base class
            ' uses it when creating row arrays.
            Return GetType(Registr1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Registr1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Friend access means Registr1Row instances come only from the table's row-building
            ' path.
            MyBase.New(rb)
        End Sub
    End Class
End Class
