' Jobs A7-A12: the data screens frmClub1-6, opened from frmClubMain's data menu, on records typed into them.
Imports System.Globalization
Imports System.Reflection
Imports Club

Public Class ScreensTests
    Implements IDisposable

    Private ReadOnly culture As CultureInfo = CultureInfo.CurrentCulture

    ' Each test starts on an empty CLUBDB, logged in as the first user (every permission).
    Public Sub New()
        FreshDatabase()
        SignIn("admin", "admin")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
        CultureInfo.CurrentCulture = culture
    End Sub

    ' Answers the topmost modal window from a timer, as a user would: a message box with Yes, else OK, keeping its
    ' caption; a file dialog with the file Pick, or with Pick's folder first when the dialog refused Pick (Mono's dialog
    ' does when the folder it opened in is gone). The click runs after the tick, so the timer answers what it raises.
    Private Class Dialogs
        Implements IDisposable
        Public ReadOnly Captions As New List(Of String)
        Public Pick As String
        Private WithEvents Clock As New Timer With {.Interval = 50}
        Public Sub New()
            Clock.Start()
        End Sub
        Private Shared Function All(ByVal c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(All(x)))
        End Function
        Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).Reverse().Take(1)
                Dim buttons = All(f).OfType(Of Button)().ToList()
                Dim b = buttons.FirstOrDefault(Function(x) {"Yes", "Open"}.Contains(x.Text.Replace("&", "")))
                If f.GetType().Name.Contains("MessageBox") Then
                    Captions.Add(f.Text)
                    If b Is Nothing Then b = buttons.First()
                Else
                    Dim name = All(f).OfType(Of ComboBox)().First(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown)
                    name.Text = If(name.Text = Pick, IO.Path.GetDirectoryName(Pick), Pick)
                End If
                f.BeginInvoke(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty}))
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Clock.Dispose()
        End Sub
    End Class

    ' Opens a screen by its item of frmClubMain's data menu, as the user does.
    Private Shared Function Open(Of T As Form)(ByVal menu As String) As T
        CultureInfo.CurrentCulture = New CultureInfo("ar-EG")   ' the culture frmClubMain's clock sets
        MenuItem(MainWindow(), menu).PerformClick()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Private Shared Function C(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(Box(f, name), T)
    End Function

    Private Shared Sub Press(ByVal f As Form, ByVal name As String)
        C(Of Button)(f, name).PerformClick()
        Application.DoEvents()
    End Sub

    ' Selects a row of a list and clicks the list, as the user does.
    Private Shared Sub ClickRow(ByVal row As ListViewItem)
        row.Selected = True
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(row.ListView, {EventArgs.Empty})
    End Sub

    ' Adds two records (the second one typed as given), then checks save, the tree, the list, cancel, the four moves,
    ' the duplicate check (a warning, or a refusal where blocks), edit, delete, and that BUTTON1-3 gate save, edit and
    ' delete.
    Private Shared Sub Exercise(Of T As Form)(ByVal menu As String, ByVal typed As String(), ByVal nameBox As String, ByVal editBox As String,
                                              Optional ByVal keep As Boolean = False, Optional ByVal blocks As Boolean = False)
        Dim code As String = ""
        Using d As New Dialogs
            Dim f As T = Open(Of T)(menu)
            For Each tail In {" 1", "", ""}
                Press(f, "ADDBUTTON")
                code = C(Of Control)(f, "TEXT1").Text
                Assert.True(Val(code) > 0)
                For i = 0 To typed.Length - 1 Step 2
                    C(Of Control)(f, typed(i)).Text = typed(i + 1) & tail
                Next
                Dim before As String = C(Of Label)(f, "RECORDSLABEL").Text
                Press(f, "SAVEBUTTON")
                If d.Captions.Count = 0 Then Continue For
                ' The third record repeats the second: a warning, then the record is saved or refused.
                Assert.Equal({"تكرار بيانات مستخدم"}, d.Captions)
                If blocks Then
                    Assert.Equal(before, C(Of Label)(f, "RECORDSLABEL").Text)
                Else
                    Assert.Equal(code, C(Of Control)(f, "TEXT1").Text)
                    Press(f, "DELETEBUTTON")
                End If
                d.Captions.Clear()
                code = CStr(Val(code) - 1)
                Press(f, "LASTBUTTON")
                Press(f, "BUTTONCANCEL")
            Next
            Assert.Empty(d.Captions)
            Assert.Equal(code, C(Of Control)(f, "TEXT1").Text)
            Dim name As String = C(Of Control)(f, nameBox).Text
            Dim tree = C(Of TreeView)(f, "TreeView1")
            Dim node As TreeNode = tree.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = name)
            Dim list = f.Controls.Find("ListView1", True).OfType(Of ListView)().FirstOrDefault()
            If list IsNot Nothing Then Assert.Contains(list.Items.Cast(Of ListViewItem)(), Function(it) it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = name))

            ' Cancel brings back what is stored; the moves walk the rows; the tree and the list select a row.
            C(Of Control)(f, editBox).Text = "x"
            Press(f, "BUTTONCANCEL")
            Assert.Equal(typed(Array.IndexOf(typed, editBox) + 1), C(Of Control)(f, editBox).Text)
            Press(f, "FIRSTBUTTON")
            Assert.StartsWith("1 من", C(Of Label)(f, "RECORDSLABEL").Text)
            Press(f, "LASTBUTTON")
            Assert.Equal(code, C(Of Control)(f, "TEXT1").Text)
            Press(f, "PREVIOUSBUTTON")
            Assert.Equal(CStr(Val(code) - 1), C(Of Control)(f, "TEXT1").Text)
            Press(f, "NEXTBUTTON")
            Assert.Equal(code, C(Of Control)(f, "TEXT1").Text)
            Press(f, "FIRSTBUTTON")
            tree.SelectedNode = node
            Assert.Equal(code, C(Of Control)(f, "TEXT1").Text)
            If list IsNot Nothing Then
                Press(f, "FIRSTBUTTON")
                ClickRow(list.Items(list.Items.Count - 1))
                Assert.Equal(code, C(Of Control)(f, "TEXT1").Text)
            End If

            ' A save on a stored code and an edit of a code that is not stored fail: the screen says so and keeps the text.
            Press(f, "ADDBUTTON")
            C(Of Control)(f, "TEXT1").Text = code
            C(Of Control)(f, editBox).Text = "مكرر"
            Press(f, "SAVEBUTTON")
            C(Of Control)(f, "TEXT1").Text = "x" & code
            Press(f, "EDITBUTTON")
            Assert.Equal({"حفظ", "تعديل"}, d.Captions)
            Assert.Equal("مكرر", C(Of Control)(f, editBox).Text)
            d.Captions.Clear()
            Press(f, "BUTTONCANCEL")

            ' Edit, then read back in a screen opened afresh.
            C(Of Control)(f, editBox).Text = "تعديل"
            Press(f, "EDITBUTTON")
            f.Close()
            f = Open(Of T)(menu)
            Press(f, "LASTBUTTON")
            Assert.Equal(code, C(Of Control)(f, "TEXT1").Text)
            Assert.Equal("تعديل", C(Of Control)(f, editBox).Text)
            If editBox = nameBox Then name = "تعديل"

            If Not keep Then
                ' Deletes the record, then the first one, which is now the last.
                Press(f, "DELETEBUTTON")
                Assert.DoesNotContain(C(Of TreeView)(f, "TreeView1").Nodes.Cast(Of TreeNode)(), Function(n) n.Text = name)
                Press(f, "LASTBUTTON")
                Press(f, "DELETEBUTTON")
                Assert.Equal({"حذف", "حذف"}, d.Captions)
            End If
            f.Close()
        End Using

        ' A user without the save, edit and delete permissions, then the first user again.
        For Each allowed In {False, True}
            For Each flag In {"BUTTON1", "BUTTON2", "BUTTON3"}
                ModuleField(flag).SetValue(Nothing, allowed)
            Next
            Dim g As T = Open(Of T)(menu)
            Assert.Equal({allowed, allowed, allowed}, {"SAVEBUTTON", "EDITBUTTON", "DELETEBUTTON"}.Select(Function(b) Box(g, b).Enabled))
            g.Close()
        Next
    End Sub

    ' Types a record into a screen and saves it.
    Private Shared Sub Add(Of T As Form)(ByVal menu As String, ByVal ParamArray typed As String())
        Using d As New Dialogs
            Dim f As T = Open(Of T)(menu)
            Press(f, "ADDBUTTON")
            For i = 0 To typed.Length - 1 Step 2
                C(Of Control)(f, typed(i)).Text = typed(i + 1)
            Next
            Press(f, "SAVEBUTTON")
            f.Close()
        End Using
    End Sub

    ' Whether a combo box of a screen offers a value.
    Private Shared Function ComboHas(Of T As Form)(ByVal menu As String, ByVal combo As String, ByVal value As String) As Boolean
        Dim f As T = Open(Of T)(menu)
        Dim found As Boolean = C(Of ComboBox)(f, combo).Items.Contains(value)
        f.Close()
        Return found
    End Function

    ' Saves the codes 1, 3 and 2 in that order; the list then shows them in code order, and its row selects its record.
    Private Shared Sub ListInCodeOrder(Of T As Form)(ByVal menu As String, ByVal nameBox As String)
        For Each code In {"1", "3", "2"}
            Add(Of T)(menu, "TEXT1", code, nameBox, "رقم " & code)
        Next
        Dim f As T = Open(Of T)(menu)
        Dim list = C(Of ListView)(f, "ListView1")
        Dim row As ListViewItem = list.Items.Cast(Of ListViewItem)().Single(Function(it) it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Any(Function(s) s.Text = "رقم 2"))
        Assert.Equal(1, row.Index)
        ClickRow(row)
        Assert.Equal("2", C(Of Control)(f, "TEXT1").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ListsSelectTheirRecordWhenCodesWereTypedOutOfOrder()
        ListInCodeOrder(Of frmClub1)("MENU1008", "TEXT2")
        ListInCodeOrder(Of frmClub2)("MENU1009", "TEXT2")
        ListInCodeOrder(Of frmClub3)("MENU1010", "TEXT2")
        ListInCodeOrder(Of frmClub5)("MENU1012", "TEXT2")
        ListInCodeOrder(Of frmClub6)("MENU1013", "TEXT2")
    End Sub

    <Fact>
    Public Sub A7_Supervisors()
        Exercise(Of frmClub1)("MENU1008", {"TEXT2", "مشرف", "TEXT3", "القاهرة", "TEXT4", "0223456789", "TEXT5", "0100000001",
                                           "TEXT6", "a@b.eg", "TEXT8", "بكالوريوس", "TEXT9", "ملاحظة"}, "TEXT2", "TEXT3", blocks:=True)
    End Sub

    <Fact>
    Public Sub A8_Groups()
        Add(Of frmClub1)("MENU1008", "TEXT2", "مشرف المجموعة")
        Assert.True(ComboHas(Of frmClub2)("MENU1009", "TEXT2", "مشرف المجموعة"))
        Exercise(Of frmClub2)("MENU1009", {"TEXT2", "مشرف المجموعة", "TEXT3", "مجموعة", "TEXT4", "بيان"}, "TEXT2", "TEXT4", blocks:=True)
    End Sub

    <Fact>
    Public Sub A9_Jobs()
        Exercise(Of frmClub3)("MENU1010", {"TEXT2", "مهندس"}, "TEXT2", "TEXT2", blocks:=True)
    End Sub

    ' A member with no photo, then a photo chosen, stored and shown again, and the member's report.
    <Fact>
    Public Sub A10_Members()
        Add(Of frmClub2)("MENU1009", "TEXT3", "الناشئين")
        Add(Of frmClub3)("MENU1010", "TEXT2", "طبيب")
        Assert.True(ComboHas(Of frmClub4)("MENU1011", "TEXT5", "الناشئين"))
        Assert.True(ComboHas(Of frmClub4)("MENU1011", "TEXT12", "طبيب"))
        Dim name As String = "عضو"
        Exercise(Of frmClub4)("MENU1011", {"TEXT2", "الاول", "TEXT3", name, "TEXT4", "المعادي", "TEXT5", "الناشئين", "TEXT7", "مدرسة",
                                           "TEXT8", "c@d.eg", "TEXT9", "0225", "TEXT10", "0101", "TEXT11", "طبيب", "TEXT12", "طبيب",
                                           "TEXT13", "0226", "TEXT14", "0102", "TEXT15", "بيان"}, "TEXT3", "TEXT4", keep:=True)
        Dim photo As String = IO.Path.Combine(Folder, "member.png")
        Using b As New Drawing.Bitmap(3, 2)
            b.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' Mono's file dialog opens in the folder it saved last: here one that is gone, as after a removed checkout.
        GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", IO.Path.Combine(Folder, "gone")})
        Using d As New Dialogs With {.Pick = photo}
            Dim f As frmClub4 = Open(Of frmClub4)("MENU1011")
            Dim picture = C(Of PictureBox)(f, "PictureBox1")
            Press(f, "LASTBUTTON")
            Press(f, "SELECTPHOTOBUTTON")
            Press(f, "EDITPHOTOBUTTON")
            Press(f, "FIRSTBUTTON")
            Press(f, "LASTBUTTON")
            Assert.Equal(3, picture.Image.Width)
            Press(f, "PREVIOUSBUTTON")
            Assert.Null(picture.Image)
            Press(f, "LASTBUTTON")

            Press(f, "PRINTBUTTON")
            Dim report As frmPRINT = Application.OpenForms.OfType(Of frmPRINT)().Last()
            Dim rows = CType(C(Of Control)(report, "CrystalReportViewer1").Controls(0), DataGridView).Rows.Cast(Of DataGridViewRow)()
            Assert.Equal({name}, rows.Select(Function(r) CStr(r.Cells(2).Value)))
        End Using
    End Sub

    <Fact>
    Public Sub A11_Areas()
        Exercise(Of frmClub5)("MENU1012", {"TEXT2", "منطقة"}, "TEXT2", "TEXT2", blocks:=True)
    End Sub

    ' A member code has one subscription: the repeat is refused.
    <Fact>
    Public Sub A12_Subscriptions()
        Add(Of frmClub4)("MENU1011", "TEXT3", "مشترك")
        Add(Of frmClub5)("MENU1012", "TEXT2", "حلوان")
        Assert.True(ComboHas(Of frmClub6)("MENU1013", "TEXT3", "مشترك"))
        Assert.True(ComboHas(Of frmClub6)("MENU1013", "TEXT9", "حلوان"))
        Exercise(Of frmClub6)("MENU1013", {"TEXT2", "7", "TEXT3", "مشترك", "TEXT4", "الاولى", "TEXT5", "الاول", "TEXT6", "2026",
                                           "TEXT8", "مدرسة", "TEXT9", "حلوان", "TEXT10", "حلوان"}, "TEXT3", "TEXT10", blocks:=True)
    End Sub

    ' A10: moving to a member shows his stored birth date, and Edit keeps it.
    <Fact>
    Public Sub MemberBirthDateShownAndKeptByEdit()
        Add(Of frmClub4)("MENU1011", "TEXT3", "الاول", "TEXT6", "25/12/2010")
        Add(Of frmClub4)("MENU1011", "TEXT3", "الثاني", "TEXT6", "07/11/2012")
        Dim f As frmClub4 = Open(Of frmClub4)("MENU1011")
        Press(f, "LASTBUTTON")
        Assert.Equal("07/11/2012", C(Of Control)(f, "TEXT6").Text)
        C(Of Control)(f, "TEXT15").Text = "ملاحظة"
        Press(f, "EDITBUTTON")
        f.Close()
        f = Open(Of frmClub4)("MENU1011")
        Press(f, "LASTBUTTON")
        Assert.Equal("07/11/2012", C(Of Control)(f, "TEXT6").Text)
        f.Close()
    End Sub

    ' A7-A12: after a delete leaves a gap in the codes, a tree node still selects its own record.
    <Fact>
    Public Sub TreeSelectsItsRecordAfterDelete()
        For Each job In {"مهندس", "طبيب", "محاسب"}
            Add(Of frmClub3)("MENU1010", "TEXT2", job)
        Next
        Using d As New Dialogs
            Dim f As frmClub3 = Open(Of frmClub3)("MENU1010")
            Press(f, "DELETEBUTTON")
            Press(f, "LASTBUTTON")
            Dim tree = C(Of TreeView)(f, "TreeView1")
            tree.SelectedNode = tree.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "طبيب")
            Assert.Equal("2", C(Of Control)(f, "TEXT1").Text)
            f.Close()
        End Using
    End Sub

End Class
