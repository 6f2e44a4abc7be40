Partial Public Class clubDataSet10
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ST_DATADataTable
        Inherits Global.System.Data.TypedTableBase(Of ST_DATARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddST_DATARow(ByVal ST_NUM As Integer, ByVal ST_NAME As String, ByVal school As String, ByVal tel As String, ByVal email As String, ByVal natio As String, ByVal alsaf As String, ByVal alhai As String, ByVal mobail As String, ByVal barcode As String, ByVal dateofregester As Date, ByVal timeenter As Date) As ST_DATARow
            Dim rowST_DATARow As ST_DATARow = CType(Me.NewRow,ST_DATARow)
            Dim columnValuesArray() As Object = New Object() {ST_NUM, ST_NAME, school, tel, email, natio, alsaf, alhai, mobail, barcode, dateofregester, timeenter}
            rowST_DATARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowST_DATARow)
            Return rowST_DATARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByST_NUM(ByVal ST_NUM As Integer) As ST_DATARow
            Return CType(Me.Rows.Find(New Object() {ST_NUM}),ST_DATARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ST_DATADataTable = CType(MyBase.Clone,ST_DATADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ST_DATADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columndateofregester = MyBase.Columns("dateofregester")
            Me.columntimeenter = MyBase.Columns("timeenter")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnST_NUM = New Global.System.Data.DataColumn("ST_NUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NUM)
            Me.columnST_NAME = New Global.System.Data.DataColumn("ST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NAME)
            Me.columnschool = New Global.System.Data.DataColumn("school", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnnatio = New Global.System.Data.DataColumn("natio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatio)
            Me.columnalsaf = New Global.System.Data.DataColumn("alsaf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalsaf)
            Me.columnalhai = New Global.System.Data.DataColumn("alhai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalhai)
            Me.columnmobail = New Global.System.Data.DataColumn("mobail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobail)
            Me.columnbarcode = New Global.System.Data.DataColumn("barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarcode)
            Me.columndateofregester = New Global.System.Data.DataColumn("dateofregester", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateofregester)
            Me.columntimeenter = New Global.System.Data.DataColumn("timeenter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimeenter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnST_NUM}, true))
            Me.columnST_NUM.AllowDBNull = false
            Me.columnST_NUM.Unique = true
            Me.columnST_NAME.MaxLength = 255
            Me.columnschool.MaxLength = 255
            Me.columntel.MaxLength = 255
            Me.columnemail.MaxLength = 255
            Me.columnnatio.MaxLength = 255
            Me.columnalsaf.MaxLength = 255
            Me.columnalhai.MaxLength = 255
            Me.columnmobail.MaxLength = 255
            Me.columnbarcode.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewST_DATARow() As ST_DATARow
            Return CType(Me.NewRow,ST_DATARow)
        End Function
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ST_DATARowChangedEvent) Is Nothing) Then
                RaiseEvent ST_DATARowChanged(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ST_DATARowChangingEvent) Is Nothing) Then
                RaiseEvent ST_DATARowChanging(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ST_DATARowDeletedEvent) Is Nothing) Then
                RaiseEvent ST_DATARowDeleted(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ST_DATARowDeletingEvent) Is Nothing) Then
                RaiseEvent ST_DATARowDeleting(Me, New ST_DATARowChangeEvent(CType(e.Row,ST_DATARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveST_DATARow(ByVal row As ST_DATARow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
