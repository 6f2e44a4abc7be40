Option Strict Off
Option Explicit On

Partial Public Class clubDataSet82
    
    ''' <summary>
    ''' Typed USERINFO table held by this dataset.
    ''' </summary>
    Private tableUSERINFO As USERINFODataTable
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class USERINFODataTable
        Inherits Global.System.Data.TypedTableBase(Of USERINFORow)
        
        ''' <summary>
        ''' Column references for the ten USERINFO columns. InitClass creates them and InitVars
        ''' binds them by name, so any column change must be made in both with the same name string.
        ''' </summary>
        Private columnUSERID As Global.System.Data.DataColumn
        
        Private columnBadgenumber As Global.System.Data.DataColumn
        
        Private columnSSN As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnTITLE As Global.System.Data.DataColumn
        
        Private columnPAGER As Global.System.Data.DataColumn
        
        Private columnBIRTHDAY As Global.System.Data.DataColumn
        
        Private columnHIREDDAY As Global.System.Data.DataColumn
        
        Private columnCardNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Sets the table name to USERINFO, then adds the ten columns between BeginInit and
            ' EndInit so initialization is deferred until all are present.
            MyBase.New
            Me.TableName = "USERINFO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Wraps an existing untyped table that must belong to a DataSet, since table.DataSet
            ' is read without a check. Besides Prefix and MinimumCapacity, only settings that
            ' differ from the dataset are copied. The column fields stay Nothing until InitVars
            ' runs.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds fields by name. The column collection returns Nothing for an absent name, so a
            ' schema without, say, CardNo leaves columnCardNo Nothing without raising an error
            ' here.
            Me.columnUSERID = MyBase.Columns("USERID")
            Me.columnBadgenumber = MyBase.Columns("Badgenumber")
            Me.columnSSN = MyBase.Columns("SSN")
            Me.columnName = MyBase.Columns("Name")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnPAGER = MyBase.Columns("PAGER")
            Me.columnBIRTHDAY = MyBase.Columns("BIRTHDAY")
            Me.columnHIREDDAY = MyBase.Columns("HIREDDAY")
            Me.columnCardNo = MyBase.Columns("CardNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' USERID is Integer, BIRTHDAY and HIREDDAY are Date, and the other seven are String.
            ' Unlike ST_DATA, this table sets no key, no null rule and no MaxLength, so duplicate
            ' USERID values, empty rows and strings of any length are all accepted in memory.
            Me.columnUSERID = New Global.System.Data.DataColumn("USERID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERID)
            Me.columnBadgenumber = New Global.System.Data.DataColumn("Badgenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBadgenumber)
            Me.columnSSN = New Global.System.Data.DataColumn("SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSN)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnTITLE = New Global.System.Data.DataColumn("TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnPAGER = New Global.System.Data.DataColumn("PAGER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGER)
            Me.columnBIRTHDAY = New Global.System.Data.DataColumn("BIRTHDAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRTHDAY)
            Me.columnHIREDDAY = New Global.System.Data.DataColumn("HIREDDAY", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIREDDAY)
            Me.columnCardNo = New Global.System.Data.DataColumn("CardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row created through NewRow or by loading becomes a USERINFORow.
            Return New USERINFORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Row type reported to the base class for building typed row arrays.
            Return GetType(USERINFORow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class USERINFORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once when the row is built.
        ''' </summary>
        Private tableUSERINFO As USERINFODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws an InvalidCastException if the builder's table is not a
            ' USERINFODataTable; rows from NewRowFromBuilder always belong to one, so the cast
            ' holds for them.
            Me.tableUSERINFO = CType(Me.Table,USERINFODataTable)
        End Sub
    End Class
End Class
