' Groups small shared helpers for Form4. Most of them take their operands as Object, cast them
' with DirectCast to the type they expect, and then do one member access, call or conversion. The
' areas covered are file and image handling, data binding and typed table adapters, dialogs and
' the My.Forms default instances, report setup, and printing. The class has no fields, so no
' helper keeps state. The only ordering that matters is between calls: a PrintPage handler has to
' be attached before Print runs, and image streams have to be rewound before they are drawn.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.CompilerServices

Partial Public Class Form4
    Inherits Form

    ''' <summary>
    ''' NoInlining stops the JIT from folding this wrapper into its caller, so each helper stays a
    ''' separate call frame. DirectCast throws InvalidCastException for a wrong type; a Nothing
    ''' argument passes the cast and then fails with NullReferenceException on the member access,
    ''' and the same holds for every cast helper below.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub DisposeImage(ByVal a As Object)
        DirectCast(a, Image).Dispose()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimerEnabled(ByVal a As Object, ByVal b As Boolean)
        DirectCast(a, Timer).Enabled = b
    End Sub

    ''' <summary>
    ''' The pattern is matched only against the names directly inside the directory. For example,
    ''' "*.jpg" returns the matching FileInfo array, or an empty array when nothing matches.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFilesOf(ByVal a As Object, ByVal b As Object) As Object
        Return DirectCast(a, DirectoryInfo).GetFiles(DirectCast(b, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFileName(ByVal a As Object) As Object
        Return DirectCast(a, FileInfo).Name
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function StringContains(ByVal a As Object, ByVal b As Object) As Boolean
        Return DirectCast(a, String).Contains(DirectCast(b, String))
    End Function

    ''' <summary>
    ''' Extension includes the leading dot, for example ".png", and is empty for a name without one.
    ''' Callers comparing it against a filter must include the dot.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFileExtension(ByVal a As Object) As Object
        Return DirectCast(a, FileSystemInfo).Extension
    End Function

    ''' <summary>
    ''' IIf is an ordinary function, so both b and e are evaluated before the choice is made. The
    ''' result is typed Object and needs a cast or conversion afterwards.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ChooseValue(ByVal a As Boolean, ByVal b As Object, ByVal e As Object) As Object
        Return IIf(a, b, e)
    End Function

    ''' <summary>
    ''' CInt rounds half to even rather than truncating: 2.5 gives 2 and 3.5 gives 4. Strings are
    ''' parsed, and a value outside the Integer range throws OverflowException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToInteger(ByVal a As Object) As Integer
        Return CInt(a)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsControlVisible(ByVal a As Object) As Boolean
        Return DirectCast(a, Control).Visible
    End Function

    ''' <summary>
    ''' Returns the button the user pressed, such as DialogResult.Yes, so a caller can branch on the
    ''' reply. Message and caption are cast from Object, so they must already be String.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowMessage(ByVal a As Object, ByVal b As Object, ByVal e As MessageBoxButtons, ByVal g As MessageBoxIcon, ByVal h As MessageBoxDefaultButton) As DialogResult
        Return MessageBox.Show(DirectCast(a, String), DirectCast(b, String), e, g, h)
    End Function

    ''' <summary>
    ''' RemoveCurrent deletes the item at the BindingSource's Position. It throws
    ''' InvalidOperationException when removal is not allowed or there is no current item, for
    ''' example on an empty list.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RemoveCurrentItem(ByVal a As Object)
        DirectCast(a, BindingSource).RemoveCurrent()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrencyManager(ByVal a As Object) As Object
        Return DirectCast(a, BindingSource).CurrencyManager
    End Function

    ''' <summary>
    ''' Refresh makes the bound controls re-read their values from the list, which is needed after
    ''' the underlying table changes outside the binding.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub RefreshCurrencyManager(ByVal a As Object)
        DirectCast(a, CurrencyManager).Refresh()
    End Sub

    ''' <summary>
    ''' AddNew appends a new item, moves Position to it and returns it. Until the edit is ended or
    ''' the item is removed, the new row is pending.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function AddNewItem(ByVal a As Object) As Object
        Return DirectCast(a, BindingSource).AddNew()
    End Function

    ''' <summary>
    ''' Returns False when the control cannot take focus, for example when it is hidden or disabled.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FocusControl(ByVal a As Object) As Boolean
        Return DirectCast(a, Control).Focus()
    End Function

    ''' <summary>
    ''' CBool maps any nonzero number to True and parses strings such as "True" or "False". Other
    ''' text throws InvalidCastException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToBoolean(ByVal a As Object) As Boolean
        Return CBool(a)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemEnabled(ByVal a As Object, ByVal b As Boolean)
        DirectCast(a, ToolStripItem).Enabled = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDroppedDown(ByVal a As Object, ByVal b As Boolean)
        DirectCast(a, ComboBox).DroppedDown = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetKeyCode(ByVal a As Object) As Keys
        Return DirectCast(a, KeyEventArgs).KeyCode
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub DisposeComponent(ByVal a As Object)
        DirectCast(a, System.ComponentModel.Component).Dispose()
    End Sub

    ''' <summary>
    ''' Returns its argument unchanged and performs no cast.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetValue(ByVal a As Object) As Object
        Return a
    End Function

    ''' <summary>
    ''' The enumerator starts before the first control. MoveNextItem has to return True before
    ''' GetCurrentItem is called, and the loop ends when MoveNextItem returns False.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControlsEnumerator(ByVal a As Object) As Object
        Return DirectCast(a, Control.ControlCollection).GetEnumerator()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrentItem(ByVal a As Object) As Object
        Return DirectCast(a, IEnumerator).Current
    End Function

    ''' <summary>
    ''' CanUndoText, UndoText and ClearUndoText act on the same TextBoxBase undo buffer. After
    ''' ClearUndoText, CanUndoText returns False until the next edit.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CanUndoText(ByVal a As Object) As Boolean
        Return DirectCast(a, TextBoxBase).CanUndo
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub UndoText(ByVal a As Object)
        DirectCast(a, TextBoxBase).Undo()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ClearUndoText(ByVal a As Object)
        DirectCast(a, TextBoxBase).ClearUndo()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function MoveNextItem(ByVal a As Object) As Boolean
        Return DirectCast(a, IEnumerator).MoveNext()
    End Function

    ''' <summary>
    ''' My.Forms hands out default form instances. Reading a form property such as Form5 creates a
    ''' new instance if the previous one was disposed, so a closed form reopens fresh.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetForms() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetForm5(ByVal a As Object) As Object
        Return DirectCast(a, My.MyProject.MyForms).Form5
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ShowControl(ByVal a As Object)
        DirectCast(a, Control).Show()
    End Sub

    ''' <summary>
    ''' Reset discards the viewer's report definition and state, so the report has to be set up
    ''' again before it is rendered.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ResetReportViewer(ByVal a As Object)
        DirectCast(a, Microsoft.Reporting.WinForms.ReportViewer).Reset()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMaindataTable(ByVal a As Object) As Object
        Return DirectCast(a, clubDataSet20).maindata
    End Function

    ''' <summary>
    ''' InputBox returns an empty string when the user cancels, which cannot be told apart from an
    ''' empty entry. g and h give the dialog's screen position.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowInputBox(ByVal a As Object, ByVal b As Object, ByVal e As Object, ByVal g As Integer, ByVal h As Integer) As Object
        Return InputBox(DirectCast(a, String), DirectCast(b, String), DirectCast(e, String), g, h)
    End Function

    ''' <summary>
    ''' Fill loads the rows selected by the three String arguments into the given table and returns
    ''' how many rows it loaded. The other Fill helpers below follow the same pattern with one
    ''' String argument.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FillMaindata(ByVal a As Object, ByVal b As Object, ByVal e As Object, ByVal g As Object, ByVal h As Object) As Integer
        Return DirectCast(a, clubDataSet20TableAdapters.maindataTableAdapter).Fill(DirectCast(b, clubDataSet20.maindataDataTable), DirectCast(e, String), DirectCast(g, String), DirectCast(h, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetForm55(ByVal a As Object) As Object
        Return DirectCast(a, My.MyProject.MyForms).Form55
    End Function

    ''' <summary>
    ''' Allows the local report to load images referenced by external paths or URLs. It has to be
    ''' set before rendering for such images to appear.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetEnableExternalImages(ByVal a As Object, ByVal b As Boolean)
        DirectCast(a, Microsoft.Reporting.WinForms.LocalReport).EnableExternalImages = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGgggggggTable(ByVal a As Object) As Object
        Return DirectCast(a, clubDataSet9999).ggggggg
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FillGgggggggTable(ByVal a As Object, ByVal b As Object, ByVal e As Object) As Integer
        Return DirectCast(a, clubDataSet9999TableAdapters.gggggggTableAdapter).Fill(DirectCast(b, clubDataSet9999.gggggggDataTable), DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckFileExists(ByVal a As Object, ByVal b As Boolean)
        DirectCast(a, OpenFileDialog).CheckFileExists = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetShowReadOnly(ByVal a As Object, ByVal b As Boolean)
        DirectCast(a, OpenFileDialog).ShowReadOnly = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogFilter(ByVal a As Object, ByVal b As Object)
        DirectCast(a, FileDialog).Filter = DirectCast(b, String)
    End Sub

    ''' <summary>
    ''' FilterIndex is one-based: with the filter "Images|*.jpg|All|*.*", the value 2 preselects
    ''' "All".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDialogFilterIndex(ByVal a As Object, ByVal b As Integer)
        DirectCast(a, FileDialog).FilterIndex = b
    End Sub

    ''' <summary>
    ''' Shows the dialog modally. FileName should only be read when the result is DialogResult.OK.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowCommonDialog(ByVal a As Object) As DialogResult
        Return DirectCast(a, CommonDialog).ShowDialog()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDialogFileName(ByVal a As Object) As Object
        Return DirectCast(a, FileDialog).FileName
    End Function

    ''' <summary>
    ''' Image.FromFile keeps the file locked until the returned Image is disposed, for instance with
    ''' DisposeImage. Until then the file cannot be overwritten or deleted.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function LoadImageFromFile(ByVal a As Object) As Object
        Return Image.FromFile(DirectCast(a, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPathExtension(ByVal a As Object) As Object
        ' Returns the extension with its dot, for example ".bmp" for "a\b.bmp", or an empty string
        ' when the path has none.
        Return Path.GetExtension(DirectCast(a, String))
    End Function

    ''' <summary>
    ''' When b is a rooted path, Path.Combine returns b and ignores a. For example, combining "C:\x"
    ''' with "D:\y" gives "D:\y".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CombinePath(ByVal a As Object, ByVal b As Object) As Object
        Return Path.Combine(DirectCast(a, String), DirectCast(b, String))
    End Function

    ''' <summary>
    ''' Update repaints any invalidated area right away instead of waiting for the next paint
    ''' message, so a change becomes visible during a long operation.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub UpdateControl(ByVal a As Object)
        DirectCast(a, Control).Update()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSmsTable(ByVal a As Object) As Object
        Return DirectCast(a, clubDataSet31).sms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FillSmsTable(ByVal a As Object, ByVal b As Object, ByVal e As Object) As Integer
        Return DirectCast(a, clubDataSet31TableAdapters.smsTableAdapter).Fill(DirectCast(b, clubDataSet31.smsDataTable), DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetForm10(ByVal a As Object) As Object
        Return DirectCast(a, My.MyProject.MyForms).Form10
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDate2Table(ByVal a As Object) As Object
        Return DirectCast(a, clubDataSet33).date2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FillDate2Table(ByVal a As Object, ByVal b As Object, ByVal e As Object) As Integer
        Return DirectCast(a, clubDataSet33TableAdapters.date2TableAdapter).Fill(DirectCast(b, clubDataSet33.date2DataTable), DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetEnterOutTable(ByVal a As Object) As Object
        Return DirectCast(a, clubDataSet50).Enter_Out
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FillEnterOutTable(ByVal a As Object, ByVal b As Object, ByVal e As Object) As Integer
        Return DirectCast(a, clubDataSet50TableAdapters.Enter_OutTableAdapter).Fill(DirectCast(b, clubDataSet50.Enter_OutDataTable), DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetForm55_55(ByVal a As Object) As Object
        Return DirectCast(a, My.MyProject.MyForms).Form55_55
    End Function

    ''' <summary>
    ''' Blocks until the form closes and returns its DialogResult.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ShowFormDialog(ByVal a As Object) As DialogResult
        Return DirectCast(a, Form).ShowDialog()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUuuuTable(ByVal a As Object) As Object
        Return DirectCast(a, clubDataSet68).uuuu
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function FillUuuuTable(ByVal a As Object, ByVal b As Object, ByVal e As Object) As Integer
        Return DirectCast(a, clubDataSet68TableAdapters.uuuuTableAdapter).Fill(DirectCast(b, clubDataSet68.uuuuDataTable), DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDefaultPageSettings(ByVal a As Object) As Object
        Return DirectCast(a, PrintDocument).DefaultPageSettings
    End Function

    ''' <summary>
    ''' PaperSize keeps its portrait Width and Height even when Landscape is True. A caller building
    ''' a landscape page size has to swap them: for example, 850 by 1100 becomes 1100 by 850, in
    ''' hundredths of an inch.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsLandscape(ByVal a As Object) As Boolean
        Return DirectCast(a, PageSettings).Landscape
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPaperSize(ByVal a As Object) As Object
        Return DirectCast(a, PageSettings).PaperSize
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPaperHeight(ByVal a As Object) As Integer
        Return DirectCast(a, PaperSize).Height
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPaperWidth(ByVal a As Object) As Integer
        Return DirectCast(a, PaperSize).Width
    End Function

    ''' <summary>
    ''' CStr formats with the current culture, so the decimal separator can be "." or ",". For
    ''' example, 8.5 may become "8,5" when this text is passed to a report.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function NumberToString(ByVal a As Double) As Object
        Return CStr(a)
    End Function

    ''' <summary>
    ''' String.Concat treats Nothing elements as empty strings. For example, {"8.5in", Nothing,
    ''' "11in"} gives "8.5in11in".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConcatStrings(ByVal a As Object) As Object
        Return String.Concat(DirectCast(a, String()))
    End Function

    ''' <summary>
    ''' Setting Position back to 0 rewinds a stream that was already read, so an image can be loaded
    ''' from it again from the start.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetStreamPosition(ByVal a As Object, ByVal b As Long)
        DirectCast(a, Stream).Position = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPageBounds(ByVal a As Object) As Rectangle
        Return DirectCast(a, PrintPageEventArgs).PageBounds
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPageSettings(ByVal a As Object) As Object
        Return DirectCast(a, PrintPageEventArgs).PageSettings
    End Function

    ''' <summary>
    ''' HardMarginX and HardMarginY are the printer's unprintable offsets, in hundredths of an inch.
    ''' Subtracting them from PageBounds moves drawing from the paper edge to the printable origin:
    ''' for example, a bounds X of 0 with a margin of 25 gives -25.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHardMarginX(ByVal a As Object) As Single
        Return DirectCast(a, PageSettings).HardMarginX
    End Function

    ''' <summary>
    ''' Math.Round with no mode rounds half to even: 24.5 gives 24 and 25.5 gives 26.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function RoundNumber(ByVal a As Double) As Double
        Return Math.Round(a)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetHardMarginY(ByVal a As Object) As Single
        Return DirectCast(a, PageSettings).HardMarginY
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPageGraphics(ByVal a As Object) As Object
        Return DirectCast(a, PrintPageEventArgs).Graphics
    End Function

    ''' <summary>
    ''' Brushes.White is a shared system brush that must not be disposed. It is used to paint the
    ''' page white before the image is drawn.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetWhiteBrush() As Object
        Return Brushes.White
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub FillArea(ByVal a As Object, ByVal b As Object, ByVal e As Rectangle)
        DirectCast(a, Graphics).FillRectangle(DirectCast(b, Brush), e)
    End Sub

    ''' <summary>
    ''' DrawImage stretches the image to fill the rectangle, so the image's own aspect ratio is not
    ''' kept.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub DrawImageInArea(ByVal a As Object, ByVal b As Object, ByVal e As Rectangle)
        DirectCast(a, Graphics).DrawImage(DirectCast(b, Image), e)
    End Sub

    ''' <summary>
    ''' Compared with the index of the page just printed, this count decides whether SetHasMorePages
    ''' gets True, which raises PrintPage again for the next stream.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStreamCount(ByVal a As Object) As Integer
        Return DirectCast(a, ICollection(Of Stream)).Count
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHasMorePages(ByVal a As Object, ByVal b As Boolean)
        DirectCast(a, PrintPageEventArgs).HasMorePages = b
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPrinterSettings(ByVal a As Object) As Object
        Return DirectCast(a, PrintDocument).PrinterSettings
    End Function

    ''' <summary>
    ''' IsValid is False when PrinterName names no installed printer. Printing should be skipped in
    ''' that case.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsPrinterValid(ByVal a As Object) As Boolean
        Return DirectCast(a, PrinterSettings).IsValid
    End Function

    ''' <summary>
    ''' Each call attaches another subscription. Calling it twice on the same PrintDocument runs the
    ''' handler twice per page.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddPrintPageHandler(ByVal a As Object, ByVal b As Object)
        AddHandler DirectCast(a, PrintDocument).PrintPage, DirectCast(b, PrintPageEventHandler)
    End Sub

    ''' <summary>
    ''' Print raises PrintPage, and keeps raising it while the handler sets HasMorePages to True.
    ''' The handler must already be attached.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub PrintTheDocument(ByVal a As Object)
        DirectCast(a, PrintDocument).Print()
    End Sub
End Class
