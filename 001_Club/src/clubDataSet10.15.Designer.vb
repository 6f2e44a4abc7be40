 Partial Public Class clubDataSet10
      Inherits Global.System.Data.DataSet
      
      Partial Public Class d3DataTable
          Inherits Global.System.Data.TypedTableBase(Of d3Row)
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Private Sub InitClass()
              Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
              Me.Columns.Add(Me.columnId)
              Me.columnAction = New Global.System.Data.DataColumn("Action", GetType(String), Nothing, Global.System.Data.MappingType.Element)
              Me.Columns.Add(Me.columnAction)
              Me.columntitle = New Global.System.Data.DataColumn("title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
              Me.Columns.Add(Me.columntitle)
              Me.columnA1 = New Global.System.Data.DataColumn("A1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
              Me.Columns.Add(Me.columnA1)
              Me.columndate = New Global.System.Data.DataColumn("date", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
              Me.Columns.Add(Me.columndate)
              Me.columnAction.MaxLength = 255
              Me.columntitle.MaxLength = 255
              Me.columnA1.MaxLength = 255
          End Sub
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Public Function Newd3Row() As d3Row
              Return CType(Me.NewRow,d3Row)
          End Function
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
              Return New d3Row(builder)
          End Function
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Protected Overrides Function GetRowType() As Global.System.Type
              Return GetType(d3Row)
          End Function
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
              MyBase.OnRowChanged(e)
              RaiseEvent d3RowChanged(Me, New d3RowChangeEvent(CType(e.Row,d3Row), e.Action))
          End Sub
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
              MyBase.OnRowChanging(e)
              RaiseEvent d3RowChanging(Me, New d3RowChangeEvent(CType(e.Row,d3Row), e.Action))
          End Sub
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
              MyBase.OnRowDeleted(e)
              RaiseEvent d3RowDeleted(Me, New d3RowChangeEvent(CType(e.Row,d3Row), e.Action))
          End Sub
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
              MyBase.OnRowDeleting(e)
              RaiseEvent d3RowDeleting(Me, New d3RowChangeEvent(CType(e.Row,d3Row), e.Action))
          End Sub
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Public Sub Removed3Row(ByVal row As d3Row)
              Me.Rows.Remove(row)
          End Sub
          
          <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
           Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
          Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
              Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
              Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
              Dim ds As clubDataSet10 = New clubDataSet10()
              Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
              any1.Namespace = "http://www.w3.org/2001/XMLSchema"
              any1.MinOccurs = New Decimal(0)
              any1.MaxOccurs = Decimal.MaxValue
              any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
              sequence.Items.Add(any1)
              Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
              any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
              any2.MinOccurs = New Decimal(1)
              any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
              sequence.Items.Add(any2)
              Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
              attribute1.Name = "namespace"
              attribute1.FixedValue = ds.Namespace
              type.Attributes.Add(attribute1)
              Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
              attribute2.Name = "tableTypeName"
              attribute2.FixedValue = "d3DataTable"
              type.Attributes.Add(attribute2)
              type.Particle = sequence
              Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
              If xs.Contains(dsSchema.TargetNamespace) Then
                  Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                  Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                  Try 
                      Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                      dsSchema.Write(s1)
                      Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                      Do While schemas.MoveNext
                          schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                          s2.SetLength(0)
                          schema.Write(s2)
                          If (s1.Length = s2.Length) Then
                              s1.Position = 0
                              s2.Position = 0
                              
                              Do While ((s1.Position <> s1.Length)  _
                                          AndAlso (s1.ReadByte = s2.ReadByte))
                                  
                                  
                              Loop
                              If (s1.Position = s1.Length) Then
                                  Return type
                              End If
                          End If
                          
                      Loop
                  Finally
                      If (Not (s1) Is Nothing) Then
                          s1.Close
                      End If
                      If (Not (s2) Is Nothing) Then
                          s2.Close
                      End If
                  End Try
              End If
              xs.Add(dsSchema)
              Return type
          End Function
      End Class
      
  End Class
