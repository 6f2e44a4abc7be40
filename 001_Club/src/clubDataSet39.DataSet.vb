Option Strict Off
Option Explicit On

Partial Public Class clubDataSet39
    
    ''' <summary>
    ''' The single table this data set creates. InitClass assigns it, so it is set by the time the
    ''' constructor returns.
    ''' </summary>
    Private tableclass As classDataTable
    
    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so the data set's name, namespace and table
    ''' are all in place before the object is handed back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the table built in InitClass instead of looking it up in Tables. Browsable(false)
    ''' hides it from property grids, and Content visibility makes design-time serialization write
    ''' the table's contents rather than a reference to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _class() As classDataTable
        Get
            Return Me.tableclass
        End Get
    End Property
    
    ''' <summary>
    ''' Produces the schema object by writing the data set's schema to an in-memory stream and
    ''' parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Rewinding to 0 lets the reader start
        ' at the first byte instead of seeing an empty stream.
        stream.Position = 0
        ' With no validation handler supplied, a malformed schema raises an exception here rather
        ' than being reported through a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the data set's name, an empty prefix and its XML namespace. EnforceConstraints set
        ' to true makes constraint violations throw as soon as rows change, not later.
        MyBase.DataSetName = "clubDataSet39"
        MyBase.Prefix = ""
        MyBase.Namespace = "http://tempuri.org/clubDataSet39.xsd"
        MyBase.EnforceConstraints = true
        Me.tableclass = New classDataTable()
        ' Adding the table to Tables is what puts it into WriteXmlSchema output, and so into the
        ' schema that GetSchemaSerializable returns.
        MyBase.Tables.Add(Me.tableclass)
    End Sub
    
    ''' <summary>
    ''' Signature for handlers that receive the sender together with a classRowChangeEvent carrying
    ''' the affected row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub classRowChangeEventHandler(ByVal sender As Object, ByVal e As classRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class classRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are set only by the constructor and exposed through read-only properties,
        ''' so the arguments cannot change after construction.
        ''' </summary>
        Private eventRow As classRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values exactly as given, with no check; a Nothing row is passed through to
        ''' Row unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As classRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As classRow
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
