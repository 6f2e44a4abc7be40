' Shared helpers that each take Object arguments, DirectCast them to the expected control, dialog,
' ADO.NET or string type, and perform exactly one framework call: wiring events, setting up and
' showing file dialogs, running OleDb commands, binding and reading grids, and walking DataTable
' rows and columns. NoInlining keeps every helper as its own call frame. The helpers keep no
' state, so ordering comes from the framework: set the connection string before opening, give a
' command its text and connection before executing, call ReadReader before GetReaderItem, and call
' MoveEnumeratorNext before GetEnumeratorCurrent. A wrong runtime type throws
' InvalidCastException, while Nothing passes through DirectCast and fails at the member access.
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Runtime.CompilerServices
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class Form8
    Inherits Form

    ''' <summary>
    ''' Removing a delegate that was never attached does nothing. Calling RemoveClickHandler before
    ''' AddClickHandler therefore keeps a handler attached at most once.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RemoveClickHandler(a As Object, b As Object)
        RemoveHandler DirectCast(a, Control).Click, DirectCast(b, EventHandler)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddClickHandler(a As Object, b As Object)
        AddHandler DirectCast(a, Control).Click, DirectCast(b, EventHandler)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires whenever Checked actually changes, including through SetRadioChecked.
    ''' Detaching the handler around a programmatic change keeps that handler from running.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RemoveCheckedChangedHandler(a As Object, b As Object)
        RemoveHandler DirectCast(a, RadioButton).CheckedChanged, DirectCast(b, EventHandler)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddCheckedChangedHandler(a As Object, b As Object)
        AddHandler DirectCast(a, RadioButton).CheckedChanged, DirectCast(b, EventHandler)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRadioChecked(a As Object, b As Boolean)
        DirectCast(a, RadioButton).Checked = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogTitle(a As Object, b As Object)
        DirectCast(a, FileDialog).Title = DirectCast(b, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogInitialDirectory(a As Object, b As Object)
        DirectCast(a, FileDialog).InitialDirectory = DirectCast(b, String)
    End Sub

    ''' <summary>
    ''' The filter is made of "Description|pattern" pairs separated by "|". SetDialogFilterIndex
    ''' then picks a pair starting from 1, not 0.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogFilter(a As Object, b As Object)
        DirectCast(a, FileDialog).Filter = DirectCast(b, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogFilterIndex(a As Object, b As Integer)
        DirectCast(a, FileDialog).FilterIndex = b
    End Sub

    ''' <summary>
    ''' The result is DialogResult.OK only when the user accepts. Read GetDialogFileName only after
    ''' that, or it returns an empty or stale name.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowCommonDialog(a As Object) As DialogResult
        Return DirectCast(a, CommonDialog).ShowDialog()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDialogFileName(a As Object) As Object
        Return DirectCast(a, FileDialog).FileName
    End Function

    ''' <summary>
    ''' Unlike ObjectToString, this throws NullReferenceException when given Nothing.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function StringToString(a As Object) As Object
        Return DirectCast(a, String).ToString()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextBoxText(a As Object, b As Object)
        DirectCast(a, TextBox).Text = DirectCast(b, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTextBoxText(a As Object) As Object
        Return DirectCast(a, TextBox).Text
    End Function

    ''' <summary>
    ''' String.Concat treats Nothing as empty, so ("a", Nothing, "c") gives "ac".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatThree(a As Object, b As Object, e As Object) As Object
        Return String.Concat(DirectCast(a, String), DirectCast(b, String), DirectCast(e, String))
    End Function

    ''' <summary>
    ''' The connection string must already be set. Opening a connection that is already open throws
    ''' InvalidOperationException, so check GetConnectionState first.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub OpenConnection(a As Object)
        DirectCast(a, OleDbConnection).Open()
    End Sub

    ''' <summary>
    ''' Fill creates the table named by e in the DataSet if it is missing, and returns the number of
    ''' rows added. Pass that same name to SetGridDataMember so the grid binds to that table.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FillDataSet(a As Object, b As Object, e As Object) As Integer
        Return DirectCast(a, DbDataAdapter).Fill(DirectCast(b, DataSet), DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGridDataSource(a As Object, b As Object)
        DirectCast(a, DataGridView).DataSource = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGridDataMember(a As Object, b As Object)
        DirectCast(a, DataGridView).DataMember = DirectCast(b, String)
    End Sub

    ''' <summary>
    ''' Close can be called on a connection that is already closed without error.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub CloseConnection(a As Object)
        DirectCast(a, OleDbConnection).Close()
    End Sub

    ''' <summary>
    ''' Loads the exception into the VB Err object, so Err.Number and Err.Description reflect it
    ''' until ClearError runs.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetError(a As Object)
        ProjectData.SetProjectError(DirectCast(a, Exception))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetExceptionMessage(a As Object) As Object
        Return DirectCast(a, Exception).Message
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowMessage(a As Object, b As MsgBoxStyle, e As Object) As MsgBoxResult
        Return MsgBox(a, b, e)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ClearError()
        Err.Clear()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSettings() As Object
        Return My.Settings
    End Function

    ''' <summary>
    ''' Reads the typed application setting. Pair it with SetConnectionString before calling
    ''' OpenConnection.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetConnectionString(a As Object) As Object
        Return DirectCast(a, My.MySettings).clubConnectionString
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetConnectionString(a As Object, b As Object)
        DirectCast(a, OleDbConnection).ConnectionString = DirectCast(b, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCommandType(a As Object, b As CommandType)
        DirectCast(a, OleDbCommand).CommandType = b
    End Sub

    ''' <summary>
    ''' When the grid lets users add rows, the count includes the blank new row, whose cell values
    ''' are Nothing.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGridRowCount(a As Object) As Integer
        Return DirectCast(a, DataGridView).RowCount
    End Function

    ''' <summary>
    ''' Matches the column Name property, not its header text.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ColumnsContain(a As Object, b As Object) As Boolean
        Return DirectCast(a, DataGridViewColumnCollection).Contains(DirectCast(b, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGridRows(a As Object) As Object
        Return DirectCast(a, DataGridView).Rows
    End Function

    ''' <summary>
    ''' Row indexes start at 0. An index of RowCount or more throws ArgumentOutOfRangeException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGridRow(a As Object, b As Integer) As Object
        Return DirectCast(a, DataGridViewRowCollection)(b)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowCells(a As Object) As Object
        Return DirectCast(a, DataGridViewRow).Cells
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCell(a As Object, b As Integer) As Object
        Return DirectCast(a, DataGridViewCellCollection)(b)
    End Function

    ''' <summary>
    ''' A database null shows up here as DBNull.Value rather than Nothing.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCellValue(a As Object) As Object
        Return DirectCast(a, DataGridViewCell).Value
    End Function

    ''' <summary>
    ''' VB's late-bound &amp; turns both operands into text and treats Nothing as empty, so 5 &amp;
    ''' "x" gives "5x".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatObjects(a As Object, b As Object) As Object
        Return a & b
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ObjectToString(a As Object) As Object
        Return CStr(a)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCommandText(a As Object, b As Object)
        DirectCast(a, OleDbCommand).CommandText = DirectCast(b, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCommandConnection(a As Object, b As Object)
        DirectCast(a, OleDbCommand).Connection = DirectCast(b, OleDbConnection)
    End Sub

    ''' <summary>
    ''' Needs an open connection. Until the reader is closed, that connection cannot run another
    ''' reader.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ExecuteCommandReader(a As Object) As Object
        Return DirectCast(a, OleDbCommand).ExecuteReader()
    End Function

    ''' <summary>
    ''' Handles pending window messages so the UI repaints during long loops. Clicks queued
    ''' meanwhile can run their handlers before this returns.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ProcessEvents()
        Application.DoEvents()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IntegerToString(a As Integer) As Object
        Return CStr(a)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatTwo(a As Object, b As Object) As Object
        Return String.Concat(DirectCast(a, String), DirectCast(b, String))
    End Function

    ''' <summary>
    ''' Returns the number of rows affected, which is -1 for statements that are not INSERT, UPDATE
    ''' or DELETE.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ExecuteCommandNonQuery(a As Object) As Integer
        Return DirectCast(a, OleDbCommand).ExecuteNonQuery()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsRadioChecked(a As Object) As Boolean
        Return DirectCast(a, RadioButton).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetValue(a As Object) As Object
        Return a
    End Function

    ''' <summary>
    ''' Opens the chosen file as a read-only stream, which the caller must dispose.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function OpenDialogFile(a As Object) As Object
        Return DirectCast(a, OpenFileDialog).OpenFile()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ClearGridRows(a As Object)
        DirectCast(a, DataGridViewRowCollection).Clear()
    End Sub

    ''' <summary>
    ''' Uses a 0-based column ordinal and is only valid after ReadReader has returned True.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetReaderItem(a As Object, b As Integer) As Object
        Return DirectCast(a, OleDbDataReader)(b)
    End Function

    ''' <summary>
    ''' Returns a negative number, 0 or a positive number. With e True, case is ignored, so ("abc",
    ''' "ABC", True) gives 0. Nothing compares equal to "".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareText(a As Object, b As Object, e As Boolean) As Integer
        Return Operators.CompareString(DirectCast(a, String), DirectCast(b, String), e)
    End Function

    ''' <summary>
    ''' CInt rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4. Numeric text such as "12"
    ''' becomes 12, and Nothing becomes 0.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ObjectToInteger(a As Object) As Integer
        Return CInt(a)
    End Function

    ''' <summary>
    ''' Nothing elements count as empty strings.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatArray(a As Object) As Object
        Return String.Concat(DirectCast(a, String()))
    End Function

    ''' <summary>
    ''' The late-bound + concatenates when both operands are strings. When a string meets a number,
    ''' the string is parsed as a number, so "1" + 2 gives 3, and non-numeric text throws
    ''' InvalidCastException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddObjects(a As Object, b As Object) As Object
        Return a + b
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadReader(a As Object) As Boolean
        Return DirectCast(a, OleDbDataReader).Read()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetConnectionState(a As Object) As ConnectionState
        Return DirectCast(a, OleDbConnection).State
    End Function

    ''' <summary>
    ''' Returns a DataTable describing the named schema collection. Walk its rows with GetTableRows
    ''' and GetRowsEnumerator.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetConnectionSchema(a As Object, b As Object) As Object
        Return DirectCast(a, OleDbConnection).GetSchema(DirectCast(b, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableRows(a As Object) As Object
        Return DirectCast(a, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowsEnumerator(a As Object) As Object
        Return DirectCast(a, DataRowCollection).GetEnumerator()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetEnumeratorCurrent(a As Object) As Object
        Return DirectCast(a, IEnumerator).Current
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableColumns(a As Object) As Object
        Return DirectCast(a, DataTable).Columns
    End Function

    ''' <summary>
    ''' Works for any ADO.NET collection deriving from InternalDataCollectionBase, such as the
    ''' columns from GetTableColumns.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCollectionEnumerator(a As Object) As Object
        Return DirectCast(a, InternalDataCollectionBase).GetEnumerator()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetColumnName(a As Object) As Object
        Return DirectCast(a, DataColumn).ColumnName
    End Function

    ''' <summary>
    ''' Returns DBNull.Value, not Nothing, for null fields.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowColumnValue(a As Object, b As Object) As Object
        Return DirectCast(a, DataRow)(DirectCast(b, DataColumn))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataSetTables(a As Object) As Object
        Return DirectCast(a, DataSet).Tables
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableAt(a As Object, b As Integer) As Object
        Return DirectCast(a, DataTableCollection)(b)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowItem(a As Object, b As Integer) As Object
        Return DirectCast(a, DataRow)(b)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStringLength(a As Object) As Integer
        Return DirectCast(a, String).Length
    End Function

    ''' <summary>
    ''' b is the start index and e is the length, so ("Members", 0, 3) gives "Mem". If b + e exceeds
    ''' GetStringLength, it throws ArgumentOutOfRangeException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSubstring(a As Object, b As Integer, e As Integer) As Object
        Return DirectCast(a, String).Substring(b, e)
    End Function

    ''' <summary>
    ''' Returns False once past the last item. GetEnumeratorCurrent is valid only after a True
    ''' result.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function MoveEnumeratorNext(a As Object) As Boolean
        Return DirectCast(a, IEnumerator).MoveNext()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRowAt(a As Object, b As Integer) As Object
        Return DirectCast(a, DataRowCollection)(b)
    End Function

    ''' <summary>
    ''' b is bound as a single argument, so only {0} is available: ("{0} rows", 3) gives "3 rows",
    ''' and a {1} placeholder throws FormatException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FormatString(a As Object, b As Object) As Object
        Return String.Format(DirectCast(a, String), b)
    End Function

    ''' <summary>
    ''' The VB = operator is evaluated late-bound. A string against a number compares numerically,
    ''' so "5" and 5 are equal. e True compares strings without regard to case.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareObjectsEqual(a As Object, b As Object, e As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(a, b, e)
    End Function

End Class
