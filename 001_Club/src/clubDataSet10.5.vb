' Typed row classes built on DataRow give strongly typed access to the columns of the ST_DATA
' table and to one integer column of the all table. Each property getter reads its column through
' the row indexer, using the column object from the row's table field, and converts the result
' with CType. A failed conversion of a stored null becomes a StrongTypingException. Each IsXNull
' and SetXNull pair lets callers test for DBNull or store it without going through the typed
' getter, so callers should check IsXNull before reading a nullable column. GetRegistrRows follows
' the ST_DATA_Registr relation from this row to its child rows.
Option Strict Off
Option Explicit On

Partial Public Class clubDataSet10
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ST_DATARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' natio holds a string column; reading it while the column holds DBNull fails because
        ''' CType cannot turn DBNull into a String, so callers should check IsnatioNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property natio() As String
            Get
                Try 
                    ' The row indexer returns Object, so CType is needed here; a stored DBNull
                    ' raises InvalidCastException, which the Catch below translates.
                    Return CType(Me(Me.tableST_DATA.natioColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught and rewrapped, with the original kept as
                    ' the inner exception; other errors, such as reading the current value of a
                    ' deleted row, pass through unchanged.
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                ' The assignment goes through the DataRow indexer, so the column's own type and
                ' constraint checks apply, and a row already in a table moves from Unchanged to
                ' Modified; no Try is needed because nothing is converted on the way in.
                Me(Me.tableST_DATA.natioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' alsaf follows the same read-convert-rewrap pattern as natio; IsalsafNull and
        ''' SetalsafNull are its null helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alsaf() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.alsafColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.alsafColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' alhai is another string column; a null here is reported by the getter as an exception,
        ''' never as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alhai() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.alhaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.alhaiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' mobail is kept as text, so leading zeros and any formatting characters survive a round
        ''' trip unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mobail() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.mobailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.mobailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' barcode is also plain text; no numeric parsing or validation happens in either accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.barcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.barcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so unlike the string properties there is no Nothing to fall back
        ''' on; a DBNull column can only surface as the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateofregester() As Date
            Get
                Try 
                    ' The stored value is converted as it is; any time-of-day part kept in the
                    ' column is returned along with the date.
                    Return CType(Me(Me.tableST_DATA.dateofregesterColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.dateofregesterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' timeenter is also a Date column, so a value meant as a time of day still carries a date
        ''' part when it is stored or read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property timeenter() As Date
            Get
                Try 
                    Return CType(Me(Me.tableST_DATA.timeenterColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableST_DATA.timeenterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsST_NAMENull() As Boolean
            ' IsNull is True only when the column holds DBNull, so a True result here predicts an
            ' exception from any typed read of the same column.
            Return Me.IsNull(Me.tableST_DATA.ST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetST_NAMENull()
            ' Convert.DBNull is the same value as DBNull.Value; assigning it is how the column is
            ' cleared through this class.
            Me(Me.tableST_DATA.ST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsschoolNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.schoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetschoolNull()
            Me(Me.tableST_DATA.schoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstelNull() As Boolean
            ' The tel check works like the other IsXNull helpers: it reads the raw column and
            ' never converts it, so it cannot throw for a null.
            Return Me.IsNull(Me.tableST_DATA.telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettelNull()
            Me(Me.tableST_DATA.telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsemailNull() As Boolean
            ' IsemailNull reads the column object from the same table field the typed accessors
            ' use, so it always checks the column those accessors would read.
            Return Me.IsNull(Me.tableST_DATA.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetemailNull()
            Me(Me.tableST_DATA.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnatioNull() As Boolean
            ' When this returns True, reading natio throws instead of returning an empty string.
            Return Me.IsNull(Me.tableST_DATA.natioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnatioNull()
            Me(Me.tableST_DATA.natioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsalsafNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.alsafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetalsafNull()
            ' After SetalsafNull, IsalsafNull returns True until a new string is assigned through
            ' alsaf.
            Me(Me.tableST_DATA.alsafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsalhaiNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.alhaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetalhaiNull()
            Me(Me.tableST_DATA.alhaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmobailNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.mobailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmobailNull()
            ' Clearing mobail to DBNull differs from assigning an empty string: only the former
            ' makes IsmobailNull return True.
            Me(Me.tableST_DATA.mobailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbarcodeNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.barcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbarcodeNull()
            Me(Me.tableST_DATA.barcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdateofregesterNull() As Boolean
            ' For the Date columns this check is the only way to detect a missing date, because
            ' the getter never substitutes a default Date for a null.
            Return Me.IsNull(Me.tableST_DATA.dateofregesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdateofregesterNull()
            Me(Me.tableST_DATA.dateofregesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstimeenterNull() As Boolean
            Return Me.IsNull(Me.tableST_DATA.timeenterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettimeenterNull()
            ' After SettimeenterNull, the timeenter getter throws until a new Date is assigned.
            Me(Me.tableST_DATA.timeenterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the Registr rows linked to this row through the ST_DATA_Registr relation, or an
        ''' empty array when the row's table has no such relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRegistrRows() As RegistrRow()
            ' A relation lookup by name returns Nothing when the table has no relation of that
            ' name, so this branch avoids calling GetChildRows without a relation.
            If (Me.Table.ChildRelations("ST_DATA_Registr") Is Nothing) Then
                ' An upper bound of -1 gives a zero-length array, so callers can loop over the
                ' result without checking for Nothing.
                Return New RegistrRow(-1) {}
            Else
                ' The relation is looked up a second time here; GetChildRows returns DataRow(),
                ' and the CType to RegistrRow() succeeds only when that array was created with the
                ' typed child row element type.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ST_DATA_Registr")),RegistrRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class allRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' ST_NUM is an Integer column of the all table; like the Date properties it has no Nothing
        ''' value, so a null column surfaces as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST_NUM() As Integer
            Get
                Try 
                    ' The column object comes from this row's tableall field, so the value is read
                    ' from the all table's ST_NUM column rather than by name.
                    Return CType(Me(Me.tableall.ST_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' This uses the same localized message and inner-exception wrapping as the
                    ' ST_DATA accessors, so callers can handle nulls in both tables the same way.
                    Throw New Global.System.Data.StrongTypingException("لا يمكن استخراج القيمة لأن هذا العمود يحتوي على القيمة Null.", e)
                End Try
            End Get
            Set
                ' The Integer is stored through the DataRow indexer, which applies the column's
                ' type and constraint checks; clearing the column is not possible through this
                ' setter.
                Me(Me.tableall.ST_NUMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
