Option Strict Off
Option Explicit On

Partial Public Class clubDataSet44
    
    ''' <summary>
    ''' The date2 table instance that InitClass creates and the date2 property returns.
    ''' </summary>
    Private tabledate2 As date2DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass so the dataset can defer part of its initialization
        ' until the table has been added.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property date2() As date2DataTable
        Get
            ' After the constructor has run, this returns the instance InitClass created, and
            ' never Nothing.
            Return Me.tabledate2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema makes a round trip through memory: it is written as XML into the stream, then
        ' parsed back into an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound because the writer leaves its position at the end. Without
        ' this, the reader would see no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName and Namespace together form the dataset's XML identity, so both appear in
        ' the schema that GetSchemaSerializable writes.
        MyBase.DataSetName = "clubDataSet44"
        MyBase.Prefix = ""
        MyBase.Namespace = "http://tempuri.org/clubDataSet44.xsd"
        ' With constraints enforced, any constraint defined on the dataset's tables is checked as
        ' rows change.
        MyBase.EnforceConstraints = true
        Me.tabledate2 = New date2DataTable()
        ' The table belongs to this dataset only after it is added, and only then is it included
        ' in WriteXmlSchema output.
        MyBase.Tables.Add(Me.tabledate2)
    End Sub
    
    ''' <summary>
    ''' Signature for handlers of date2 row-change events. They receive the affected row and the
    ''' action applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub date2RowChangeEventHandler(ByVal sender As Object, ByVal e As date2RowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class date2RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed in the constructor and exposed only through read-only
        ''' properties, so the event arguments cannot be altered after they are raised.
        ''' </summary>
        Private eventRow As date2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As date2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As date2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
