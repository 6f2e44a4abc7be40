' Gathers the single-step operations Form4 relies on into Friend Shared helpers that take Object
' arguments and cast them with DirectCast. An argument of the wrong runtime type raises
' InvalidCastException inside the helper rather than at the caller. The operations cover several
' areas: designer-style setup of the form and its child controls, event wiring, filling table
' adapters, a raw OleDb read sequence, the validate-and-save path, string conversions, folder and
' file handling, and drawing a picture box image into a JPEG file. The helpers keep no state of
' their own, so any required call order is set by the caller, for example opening a connection
' before running a reader.
Imports OTSMS.My.Resources
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Data
Imports System.Data.OleDb


Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the control as Object, so the caller must cast it back before using any Button
    ''' member.
    ''' </summary>
    Friend Shared Function GetButton10(target As Object) As Object
        Return DirectCast(target, Form4).Button10
    End Function

    Friend Shared Function GetSmsTableAdapter(target As Object) As Object
        Return DirectCast(target, Form4).SmsTableAdapter
    End Function

    ''' <summary>
    ''' With ClearBeforeFill True, each Fill empties the table before loading it. With False, the
    ''' fetched rows are appended to the rows already there.
    ''' </summary>
    Friend Shared Sub SetSmsClearBeforeFill(target As Object, value As Boolean)
        DirectCast(target, clubDataSet31TableAdapters.smsTableAdapter).ClearBeforeFill = value
    End Sub

    Friend Shared Function GetButton11(target As Object) As Object
        Return DirectCast(target, Form4).Button11
    End Function

    ''' <summary>
    ''' Controls whether the typed data set serializes its full schema or only the schema that
    ''' differs from the typed definition. It takes effect when the data set is serialized, not at
    ''' the time of this call.
    ''' </summary>
    Friend Shared Sub SetDataSet33SchemaMode(target As Object, value As System.Data.SchemaSerializationMode)
        DirectCast(target, clubDataSet33).SchemaSerializationMode = value
    End Sub

    Friend Shared Function GetDate2TableAdapter(target As Object) As Object
        Return DirectCast(target, Form4).Date2TableAdapter
    End Function

    Friend Shared Sub SetDate2ClearBeforeFill(target As Object, value As Boolean)
        DirectCast(target, clubDataSet33TableAdapters.date2TableAdapter).ClearBeforeFill = value
    End Sub

    Friend Shared Function GetButton12(target As Object) As Object
        Return DirectCast(target, Form4).Button12
    End Function

    Friend Shared Function GetButton13(target As Object) As Object
        Return DirectCast(target, Form4).Button13
    End Function

    Friend Shared Function GetEnterOutTableAdapter(target As Object) As Object
        Return DirectCast(target, Form4).Enter_OutTableAdapter
    End Function

    Friend Shared Sub SetEnterOutClearBeforeFill(target As Object, value As Boolean)
        DirectCast(target, clubDataSet50TableAdapters.Enter_OutTableAdapter).ClearBeforeFill = value
    End Sub

    Friend Shared Function GetButton14(target As Object) As Object
        Return DirectCast(target, Form4).Button14
    End Function

    Friend Shared Function GetReportViewer2(target As Object) As Object
        Return DirectCast(target, Form4).ReportViewer2
    End Function

    Friend Shared Function GetUuuuTableAdapter(target As Object) As Object
        Return DirectCast(target, Form4).UuuuTableAdapter
    End Function

    Friend Shared Sub SetUuuuClearBeforeFill(target As Object, value As Boolean)
        DirectCast(target, clubDataSet68TableAdapters.uuuuTableAdapter).ClearBeforeFill = value
    End Sub

    ''' <summary>
    ''' Together with SetAutoScaleMode, this gives the design-time baseline that WinForms compares
    ''' with the running display to scale the form's controls.
    ''' </summary>
    Friend Shared Sub SetAutoScaleDimensions(target As Object, value As System.Drawing.SizeF)
        DirectCast(target, System.Windows.Forms.ContainerControl).AutoScaleDimensions = value
    End Sub

    Friend Shared Sub SetAutoScaleMode(target As Object, value As System.Windows.Forms.AutoScaleMode)
        DirectCast(target, System.Windows.Forms.ContainerControl).AutoScaleMode = value
    End Sub

    Friend Shared Sub SetAutoScroll(target As Object, value As Boolean)
        DirectCast(target, System.Windows.Forms.Form).AutoScroll = value
    End Sub

    Friend Shared Function GetSteelBlue() As System.Drawing.Color
        Return System.Drawing.Color.SteelBlue
    End Function

    Friend Shared Sub SetBackColor(target As Object, value As System.Drawing.Color)
        DirectCast(target, System.Windows.Forms.Form).BackColor = value
    End Sub

    Friend Shared Sub SetClientSize(target As Object, value As System.Drawing.Size)
        DirectCast(target, System.Windows.Forms.Form).ClientSize = value
    End Sub

    ''' <summary>
    ''' Returns the live ControlCollection, so adding to the returned object changes the form's
    ''' children directly.
    ''' </summary>
    Friend Shared Function GetControls(target As Object) As Object
        Return DirectCast(target, System.Windows.Forms.Control).Controls
    End Function

    ''' <summary>
    ''' Adding a control that already belongs to another parent moves it here. Its Parent changes
    ''' and it leaves the old collection.
    ''' </summary>
    Friend Shared Sub AddControl(collection As Object, child As Object)
        DirectCast(collection, System.Windows.Forms.Control.ControlCollection).Add(DirectCast(child, System.Windows.Forms.Control))
    End Sub

    Friend Shared Sub SetMargin(target As Object, value As System.Windows.Forms.Padding)
        DirectCast(target, System.Windows.Forms.Form).Margin = value
    End Sub

    Friend Shared Sub SetName(target As Object, value As Object)
        DirectCast(target, System.Windows.Forms.Control).Name = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' Mirroring only takes effect while the form's RightToLeft property is Yes. Otherwise the
    ''' setting has no visible effect.
    ''' </summary>
    Friend Shared Sub SetRightToLeftLayout(target As Object, value As Boolean)
        DirectCast(target, System.Windows.Forms.Form).RightToLeftLayout = value
    End Sub

    Friend Shared Sub SetStartPosition(target As Object, value As System.Windows.Forms.FormStartPosition)
        DirectCast(target, System.Windows.Forms.Form).StartPosition = value
    End Sub

    Friend Shared Sub SetFormText(target As Object, value As Object)
        DirectCast(target, System.Windows.Forms.Form).Text = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetWindowState(target As Object, value As System.Windows.Forms.FormWindowState)
        DirectCast(target, System.Windows.Forms.Form).WindowState = value
    End Sub

    ''' <summary>
    ''' Ends a batch initialization opened with BeginInit. Components such as data sets and binding
    ''' sources finish deferred setup only once this runs.
    ''' </summary>
    Friend Shared Sub CallEndInit(target As Object)
        DirectCast(target, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Pairs with an earlier SuspendLayout. Passing False lets pending layout wait for the later
    ''' PerformChildLayout call, so the arrangement is worked out once after all properties are set.
    ''' </summary>
    Friend Shared Sub ResumeChildLayout(target As Object, performLayout As Boolean)
        DirectCast(target, System.Windows.Forms.Control).ResumeLayout(performLayout)
    End Sub

    Friend Shared Sub PerformChildLayout(target As Object)
        DirectCast(target, System.Windows.Forms.Control).PerformLayout()
    End Sub

    ''' <summary>
    ''' Same as ResumeChildLayout, but called for the form itself once its children have been laid
    ''' out.
    ''' </summary>
    Friend Shared Sub ResumeFormLayout(target As Object, performLayout As Boolean)
        DirectCast(target, System.Windows.Forms.Control).ResumeLayout(performLayout)
    End Sub

    Friend Shared Sub PerformFormLayout(target As Object)
        DirectCast(target, System.Windows.Forms.Control).PerformLayout()
    End Sub

    ''' <summary>
    ''' Removing a delegate that was never attached does nothing. Calling remove before add
    ''' therefore keeps a handler from being attached twice. The delegate must match the attached
    ''' one, with the same method and target, or nothing is removed.
    ''' </summary>
    Friend Shared Sub RemoveClickHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.Control).Click, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub RemoveKeyDownHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.Control).KeyDown, DirectCast(handler, System.Windows.Forms.KeyEventHandler)
    End Sub

    Friend Shared Sub AddClickHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.Control).Click, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub AddKeyDownHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.Control).KeyDown, DirectCast(handler, System.Windows.Forms.KeyEventHandler)
    End Sub

    ''' <summary>
    ''' A BindingSource raises CurrentChanged when its current item changes, for example when the
    ''' user moves to another row or the list is refilled.
    ''' </summary>
    Friend Shared Sub RemoveCurrentChangedHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.BindingSource).CurrentChanged, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub AddCurrentChangedHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.BindingSource).CurrentChanged, DirectCast(handler, System.EventHandler)
    End Sub

    ''' <summary>
    ''' The handler fires only while the Timer is enabled, at the timer's own Interval.
    ''' </summary>
    Friend Shared Sub RemoveTickHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.Timer).Tick, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub AddTickHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.Timer).Tick, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub RemoveEnterHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.Control).Enter, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub RemoveLeaveHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.Control).Leave, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub AddEnterHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.Control).Enter, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub AddLeaveHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.Control).Leave, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub RemoveDoubleClickHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.Control).DoubleClick, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub AddDoubleClickHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.Control).DoubleClick, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub RemoveTextChangedHandler(target As Object, handler As Object)
        RemoveHandler DirectCast(target, System.Windows.Forms.Control).TextChanged, DirectCast(handler, System.EventHandler)
    End Sub

    Friend Shared Sub AddTextChangedHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, System.Windows.Forms.Control).TextChanged, DirectCast(handler, System.EventHandler)
    End Sub

    ''' <summary>
    ''' Uses VB's CStr conversion rather than ToString, so numbers, dates and Booleans are converted
    ''' under VB rules.
    ''' </summary>
    Friend Shared Function ToText(value As Object) As Object
        Return CStr(value)
    End Function

    Friend Shared Function GetSettings() As Object
        Return My.Settings
    End Function

    Friend Shared Function GetLicenseSetting(settings As Object) As Object
        Return DirectCast(settings, My.MySettings).Licesin
    End Function

    ''' <summary>
    ''' Hands the text to License.GetFinalKey and returns its result unchanged. Any failure there
    ''' reaches the caller.
    ''' </summary>
    Friend Shared Function GetFinalLicenseKey(value As Object) As Object
        Return License.GetFinalKey(DirectCast(value, String))
    End Function

    Friend Shared Function GetPrimaryLicenseKey(value As Object) As Object
        Return License.PrimaryKey(DirectCast(value, String))
    End Function

    ''' <summary>
    ''' Uses VB's late-bound &lt;&gt; operator on the two objects, so the comparison follows the
    ''' runtime types of both values. For example, a string and a number are compared after
    ''' conversion.
    ''' </summary>
    Friend Shared Function ObjectsDiffer(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return left <> right
    End Function

    ''' <summary>
    ''' The End statement stops the entire process at once. The form's closing events and pending
    ''' disposals do not get a chance to run.
    ''' </summary>
    Friend Shared Sub EndApplication()
        End
    End Sub

    Friend Shared Function GetClassTable(dataSet As Object) As Object
        Return DirectCast(dataSet, clubDataSet14)._class
    End Function

    ''' <summary>
    ''' Fill returns how many rows it loaded. Whether existing rows are cleared first depends on the
    ''' adapter's ClearBeforeFill setting.
    ''' </summary>
    Friend Shared Function FillClassTable(adapter As Object, table As Object) As Integer
        Return DirectCast(adapter, clubDataSet14TableAdapters.classTableAdapter).Fill(DirectCast(table, clubDataSet14.classDataTable))
    End Function

    Friend Shared Function GetStDataTable(dataSet As Object) As Object
        Return DirectCast(dataSet, clubDataSet).ST_DATA
    End Function

    Friend Shared Function FillStDataTable(adapter As Object, table As Object) As Integer
        Return DirectCast(adapter, clubDataSetTableAdapters.ST_DATATableAdapter).Fill(DirectCast(table, clubDataSet.ST_DATADataTable))
    End Function

    ''' <summary>
    ''' Copies the exception into VB's Err object, so code that reads Err.Number or Err.Description
    ''' after a Catch still sees this failure. ClearError resets it.
    ''' </summary>
    Friend Shared Sub SetError(ex As Object)
        Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(DirectCast(ex, System.Exception))
    End Sub

    Friend Shared Sub ClearError()
        Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError()
    End Sub

    Friend Shared Function GetTextBoxText(target As Object) As Object
        Return DirectCast(target, System.Windows.Forms.TextBox).Text
    End Function

    ''' <summary>
    ''' StrComp returns -1, 0 or 1. For example, "abc" against "ABC" gives 0 with Text comparison.
    ''' With Binary comparison it gives 1, because lowercase a has a higher code than uppercase A.
    ''' </summary>
    Friend Shared Function CompareText(left As Object, right As Object, textCompare As Boolean) As Integer
        Return StrComp(DirectCast(left, String), DirectCast(right, String), If(textCompare, CompareMethod.Text, CompareMethod.Binary))
    End Function

    ''' <summary>
    ''' Returns the image the PictureBox shows when loading its image fails. A caller can assign it
    ''' with SetPictureImage to show a placeholder.
    ''' </summary>
    Friend Shared Function GetErrorImage(target As Object) As Object
        Return DirectCast(target, System.Windows.Forms.PictureBox).ErrorImage
    End Function

    Friend Shared Sub SetPictureImage(target As Object, value As Object)
        DirectCast(target, System.Windows.Forms.PictureBox).Image = DirectCast(value, System.Drawing.Image)
    End Sub

    ''' <summary>
    ''' Refresh invalidates the control and repaints it at once, instead of waiting for the next
    ''' paint message.
    ''' </summary>
    Friend Shared Sub RefreshControl(target As Object)
        DirectCast(target, System.Windows.Forms.Control).Refresh()
    End Sub

    ''' <summary>
    ''' Setting ImageLocation makes the PictureBox load from that path or URL, which replaces any
    ''' Image assigned before.
    ''' </summary>
    Friend Shared Sub SetImageLocation(target As Object, value As Object)
        DirectCast(target, System.Windows.Forms.PictureBox).ImageLocation = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' Re-runs the report processing, so data loaded after the last refresh appears in the viewer.
    ''' </summary>
    Friend Shared Sub RefreshReportViewer(target As Object)
        DirectCast(target, Microsoft.Reporting.WinForms.ReportViewer).RefreshReport()
    End Sub

    Friend Shared Function GetConnectionString(settings As Object) As Object
        Return DirectCast(settings, My.MySettings).clubConnectionString
    End Function

    ''' <summary>
    ''' Must be set while the connection is closed. OleDbConnection refuses a new string while it is
    ''' open.
    ''' </summary>
    Friend Shared Sub SetConnectionString(connection As Object, value As Object)
        DirectCast(connection, OleDbConnection).ConnectionString = DirectCast(value, String)
    End Sub

    ''' <summary>
    ''' The helpers from here through CloseConnection make one read sequence. The caller sets the
    ''' connection, type and text, opens the connection, executes the reader, loops on ReadNext,
    ''' then closes the reader before the connection.
    ''' </summary>
    Friend Shared Sub SetCommandConnection(command As Object, connection As Object)
        DirectCast(command, OleDbCommand).Connection = DirectCast(connection, OleDbConnection)
    End Sub

    Friend Shared Sub SetCommandType(command As Object, value As System.Data.CommandType)
        DirectCast(command, OleDbCommand).CommandType = value
    End Sub

    Friend Shared Function IntegerToText(value As Integer) As Object
        Return CStr(value)
    End Function

    ''' <summary>
    ''' The &amp; operator treats a Nothing string as empty. For example, "a", Nothing and "c" give
    ''' "ac".
    ''' </summary>
    Friend Shared Function Concat3(first As Object, second As Object, third As Object) As Object
        Return DirectCast(first, String) & DirectCast(second, String) & DirectCast(third, String)
    End Function

    Friend Shared Sub SetCommandText(command As Object, value As Object)
        DirectCast(command, OleDbCommand).CommandText = DirectCast(value, String)
    End Sub

    Friend Shared Sub OpenConnection(connection As Object)
        DirectCast(connection, OleDbConnection).Open()
    End Sub

    ''' <summary>
    ''' Throws if the connection is not open. The reader keeps the connection busy until CloseReader
    ''' is called.
    ''' </summary>
    Friend Shared Function ExecuteCommandReader(command As Object) As Object
        Return DirectCast(command, OleDbCommand).ExecuteReader()
    End Function

    ''' <summary>
    ''' Returns False once the rows are used up. The first call moves onto the first row, so fields
    ''' can be read only after a True result.
    ''' </summary>
    Friend Shared Function ReadNext(reader As Object) As Boolean
        Return DirectCast(reader, OleDbDataReader).Read()
    End Function

    Friend Shared Sub CloseReader(reader As Object)
        DirectCast(reader, OleDbDataReader).Close()
    End Sub

    Friend Shared Sub CloseConnection(connection As Object)
        DirectCast(connection, OleDbConnection).Close()
    End Sub

    Friend Shared Function GetExceptionMessage(ex As Object) As Object
        Return DirectCast(ex, System.Exception).Message
    End Function

    ''' <summary>
    ''' Returns which button the user pressed, which the caller compares against MsgBoxResult
    ''' values.
    ''' </summary>
    Friend Shared Function ShowMessage(prompt As Object, buttons As MsgBoxStyle, title As Object) As MsgBoxResult
        Return MsgBox(prompt, buttons, title)
    End Function

    ''' <summary>
    ''' These three helpers make the save path. Validate commits the control that has focus, EndEdit
    ''' pushes the pending row edit into the table, and UpdateAll writes the changed rows. Skipping
    ''' either of the first two can leave the last typed value unsaved.
    ''' </summary>
    Friend Shared Function ValidateContainer(target As Object) As Boolean
        Return DirectCast(target, System.Windows.Forms.ContainerControl).Validate()
    End Function

    Friend Shared Sub EndBindingEdit(target As Object)
        DirectCast(target, System.Windows.Forms.BindingSource).EndEdit()
    End Sub

    ''' <summary>
    ''' UpdateAll returns how many rows it wrote. If the database rejects a row, an exception
    ''' propagates.
    ''' </summary>
    Friend Shared Function UpdateAllTables(manager As Object, dataSet As Object) As Integer
        Return DirectCast(manager, clubDataSetTableAdapters.TableAdapterManager).UpdateAll(DirectCast(dataSet, clubDataSet))
    End Function

    Friend Shared Function IsNumber(value As Object) As Boolean
        Return IsNumeric(value)
    End Function

    ''' <summary>
    ''' CBool accepts "True" and "False" in any letter case, and also numeric text, where "0" gives
    ''' False and "1" gives True. Any other text throws InvalidCastException.
    ''' </summary>
    Friend Shared Function TextToBoolean(value As Object) As Boolean
        Return CBool(DirectCast(value, String))
    End Function

    ''' <summary>
    ''' Unlike TextLen, this throws NullReferenceException when the value is Nothing.
    ''' </summary>
    Friend Shared Function GetLength(value As Object) As Integer
        Return DirectCast(value, String).Length
    End Function

    ''' <summary>
    ''' Mid counts from 1. For example, Mid("ABCDE", 2, 3) gives "BCD". A start past the end returns
    ''' an empty string, and a start below 1 throws ArgumentException.
    ''' </summary>
    Friend Shared Function MidText(value As Object, start As Integer, length As Integer) As Object
        Return Mid(DirectCast(value, String), start, length)
    End Function

    ''' <summary>
    ''' CInt on text parses the number and then rounds half to even. For example, "2.5" gives 2 and
    ''' "3.5" gives 4. Non-numeric text throws InvalidCastException.
    ''' </summary>
    Friend Shared Function TextToInteger(value As Object) As Integer
        Return CInt(DirectCast(value, String))
    End Function

    ''' <summary>
    ''' Len returns 0 for Nothing, so this is the safer length check for a value that may be
    ''' missing.
    ''' </summary>
    Friend Shared Function TextLen(value As Object) As Integer
        Return Len(DirectCast(value, String))
    End Function

    Friend Shared Function Concat2(first As Object, second As Object) As Object
        Return DirectCast(first, String) & DirectCast(second, String)
    End Function

    ''' <summary>
    ''' Application.StartupPath is the folder of the running executable, without a trailing
    ''' separator. The caller must therefore add a separator when building paths under it.
    ''' </summary>
    Friend Shared Function GetStartupPath() As Object
        Return Application.StartupPath
    End Function

    Friend Shared Function FolderExists(path As Object) As Boolean
        Return Directory.Exists(DirectCast(path, String))
    End Function

    ''' <summary>
    ''' CreateDirectory also creates any missing parent folders. It succeeds without error when the
    ''' folder already exists.
    ''' </summary>
    Friend Shared Function CreateFolder(path As Object) As Object
        Return Directory.CreateDirectory(DirectCast(path, String))
    End Function

    Friend Shared Function Concat4(first As Object, second As Object, third As Object, fourth As Object) As Object
        Return DirectCast(first, String) & DirectCast(second, String) & DirectCast(third, String) & DirectCast(fourth, String)
    End Function

    Friend Shared Function FileExists(path As Object) As Boolean
        Return File.Exists(DirectCast(path, String))
    End Function

    ''' <summary>
    ''' File.Delete does not throw when the file is absent. It does throw when the file is open
    ''' elsewhere or its folder is missing.
    ''' </summary>
    Friend Shared Sub DeleteFile(path As Object)
        File.Delete(DirectCast(path, String))
    End Sub

    Friend Shared Function GetControlWidth(target As Object) As Integer
        Return DirectCast(target, System.Windows.Forms.Control).Width
    End Function

    Friend Shared Function GetControlHeight(target As Object) As Integer
        Return DirectCast(target, System.Windows.Forms.Control).Height
    End Function

    ''' <summary>
    ''' Graphics.FromImage throws for images with an indexed pixel format. The Graphics must be
    ''' released with DisposeGraphics once drawing ends.
    ''' </summary>
    Friend Shared Function GraphicsFromImage(image As Object) As Object
        Return System.Drawing.Graphics.FromImage(DirectCast(image, System.Drawing.Image))
    End Function

    Friend Shared Function GetPictureImage(target As Object) As Object
        Return DirectCast(target, System.Windows.Forms.PictureBox).Image
    End Function

    ''' <summary>
    ''' Scales the source image to fit the width by height rectangle at x, y. For example, an image
    ''' drawn at 0, 0 with a control's Width and Height fills a bitmap of that size.
    ''' </summary>
    Friend Shared Sub DrawImageAt(graphics As Object, image As Object, x As Integer, y As Integer, width As Integer, height As Integer)
        DirectCast(graphics, System.Drawing.Graphics).DrawImage(DirectCast(image, System.Drawing.Image), x, y, width, height)
    End Sub

    Friend Shared Sub DisposeGraphics(graphics As Object)
        DirectCast(graphics, System.Drawing.Graphics).Dispose()
    End Sub

    Friend Shared Function GetJpegFormat() As Object
        Return ImageFormat.Jpeg
    End Function

    ''' <summary>
    ''' The format argument must be an ImageFormat such as the one GetJpegFormat returns. GDI+
    ''' raises an error if the target path cannot be written.
    ''' </summary>
    Friend Shared Sub SaveImage(image As Object, path As Object, format As Object)
        DirectCast(image, System.Drawing.Image).Save(DirectCast(path, String), DirectCast(format, ImageFormat))
    End Sub

    Friend Shared Sub SetTextBoxText(target As Object, value As Object)
        DirectCast(target, System.Windows.Forms.TextBox).Text = DirectCast(value, String)
    End Sub

End Class
