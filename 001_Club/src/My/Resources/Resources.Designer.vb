Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EBrWqbsdmTeSjYX5FX.zfBVdt0iXP28S4Oqk5", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property bgd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bgd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("close", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property key() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("key", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property layer2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("layer2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Logo1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Logo1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property logo11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property miniMizeFormPic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miniMizeFormPic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property otsms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("otsms", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property thm1lok7j() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("thm1lok7j", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property user1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property view() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("view", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property vipos1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("vipos1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ok() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property print() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SearchImage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SearchImage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property wrong() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("wrong", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _1414937485_search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1414937485_search", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
    
    '''<summary>
    '''  The strings of clubDataSet45's Reg_MTableAdapter.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend NotInheritable Class clubDataSet45
        
        Friend Shared ReadOnly Property SourceTable0() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_SourceTable0", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataSetTable0() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_DataSetTable0", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CommandText0() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_CommandText0", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping0() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping0", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping1() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping1", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping2() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping2", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping3() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping3", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping4() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping4", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping5() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping5", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping6() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping6", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping7() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping7", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping8() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping8", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping9() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping9", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping10() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping10", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping11() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping11", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping12() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping12", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping13() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping13", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping14() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping14", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping15() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping15", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping16() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping16", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping17() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping17", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping18() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping18", Resources.Culture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ColumnMapping19() As String
            Get
                Return Resources.ResourceManager.GetString("clubDataSet45_ColumnMapping19", Resources.Culture)
            End Get
        End Property
    End Class
End Namespace
