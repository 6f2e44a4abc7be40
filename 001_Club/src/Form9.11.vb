' Shared helpers that take loosely typed Object arguments, cast them with DirectCast to a concrete
' Windows Forms, ADO.NET or SmsControl type, and then either return one field of a Form9 instance
' or set one property on the target. Together they let setup code build the form through
' Object-typed calls. That setup covers data sets, binding sources, a typed table adapter and its
' manager, a binding navigator with its tool strip items, tab pages with grids and group boxes,
' labels and an SmsControl. The getters expose the fields declared at the top of the class
' alongside other form members. A target of the wrong runtime type makes DirectCast throw
' InvalidCastException. A target of Nothing passes the cast but then fails with
' NullReferenceException on the member access.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports SmsControl
Imports System.Data.SqlClient
Imports System.Deployment.Internal.CodeSigning

Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared as a plain DataSet and returned by GetRegistrDataSet. WithEvents lets Handles
    ''' clauses subscribe to its events and rewires them if the field is reassigned.
    ''' </summary>
    Friend WithEvents RegistrDataSet As System.Data.DataSet
    Friend WithEvents DataSet2 As System.Data.DataSet
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet3 As System.Data.DataSet
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet4 As System.Data.DataSet
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed as RegistrTableAdapter7 even though the field name ends in 6. GetRegistrTableAdapter6
    ''' reads it, and SetClearBeforeFill can configure it.
    ''' </summary>
    Friend WithEvents RegistrTableAdapter6 As clubDataSet7TableAdapters.RegistrTableAdapter7

    ''' <summary>
    ''' Puts an ISupportInitialize component, such as a DataSet, BindingSource or DataGridView, into
    ''' initialization mode. Property changes made before its EndInit are then applied together
    ''' rather than one at a time. NoInlining keeps this and the other helpers as separate call
    ''' frames that the JIT will not inline into callers.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub BeginInitComponent(target As Object)
        DirectCast(target, ISupportInitialize).BeginInit()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSmsBindingSource(form As Object) As Object
        Return DirectCast(form, Form9).SmsBindingSource
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSmsBindingNavigator(form As Object) As Object
        Return DirectCast(form, Form9).SmsBindingNavigator
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SuspendControlLayout(target As Object)
        DirectCast(target, Control).SuspendLayout()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRegistrDataSet(form As Object) As Object
        Return DirectCast(form, Form9).RegistrDataSet
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRegistrBindingSource(form As Object) As Object
        Return DirectCast(form, Form9).RegistrBindingSource
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabControl1(form As Object) As Object
        Return DirectCast(form, Form9).TabControl1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPage3(form As Object) As Object
        Return DirectCast(form, Form9).TabPage3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox4(form As Object) As Object
        Return DirectCast(form, Form9).GroupBox4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox3(form As Object) As Object
        Return DirectCast(form, Form9).GroupBox3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox2(form As Object) As Object
        Return DirectCast(form, Form9).GroupBox2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox1(form As Object) As Object
        Return DirectCast(form, Form9).GroupBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPage1(form As Object) As Object
        Return DirectCast(form, Form9).TabPage1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRegistrDataGridView(form As Object) As Object
        Return DirectCast(form, Form9).RegistrDataGridView
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPage2(form As Object) As Object
        Return DirectCast(form, Form9).TabPage2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataGridView2(form As Object) As Object
        Return DirectCast(form, Form9).DataGridView2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataSet2(form As Object) As Object
        Return DirectCast(form, Form9).DataSet2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBindingSource2(form As Object) As Object
        Return DirectCast(form, Form9).BindingSource2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPage4(form As Object) As Object
        Return DirectCast(form, Form9).TabPage4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataGridView1(form As Object) As Object
        Return DirectCast(form, Form9).DataGridView1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataSet1(form As Object) As Object
        Return DirectCast(form, Form9).DataSet1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBindingSource1(form As Object) As Object
        Return DirectCast(form, Form9).BindingSource1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPage5(form As Object) As Object
        Return DirectCast(form, Form9).TabPage5
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataGridView3(form As Object) As Object
        Return DirectCast(form, Form9).DataGridView3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataSet3(form As Object) As Object
        Return DirectCast(form, Form9).DataSet3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBindingSource3(form As Object) As Object
        Return DirectCast(form, Form9).BindingSource3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTabPage6(form As Object) As Object
        Return DirectCast(form, Form9).TabPage6
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataGridView4(form As Object) As Object
        Return DirectCast(form, Form9).DataGridView4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDataSet4(form As Object) As Object
        Return DirectCast(form, Form9).DataSet4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBindingSource4(form As Object) As Object
        Return DirectCast(form, Form9).BindingSource4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SuspendFormLayout(target As Object)
        DirectCast(target, Control).SuspendLayout()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function DecodeText(id As Integer) As Object
        Return Global.TextData.StringTable.GetText(id)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDataMember(target As Object, value As Object)
        DirectCast(target, BindingSource).DataMember = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDataSource(target As Object, value As Object)
        DirectCast(target, BindingSource).DataSource = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDataSetName(target As Object, value As Object)
        DirectCast(target, DataSet).DataSetName = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDataSet16SchemaMode(target As Object, value As SchemaSerializationMode)
        DirectCast(target, clubDataSet16).SchemaSerializationMode = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabResult(form As Object) As Object
        Return DirectCast(form, Form9).LabResult
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAnchor(target As Object, value As AnchorStyles)
        DirectCast(target, Control).Anchor = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRedColor() As Color
        Return Color.Red
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetForeColor(target As Object, value As Color)
        DirectCast(target, Control).ForeColor = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLocation(target As Object, value As Point)
        DirectCast(target, Control).Location = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMargin(target As Object, value As Padding)
        DirectCast(target, Control).Margin = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetName(target As Object, value As Object)
        DirectCast(target, Control).Name = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRightToLeft(target As Object, value As RightToLeft)
        DirectCast(target, Control).RightToLeft = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSize(target As Object, value As Size)
        DirectCast(target, Control).Size = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabIndex(target As Object, value As Integer)
        DirectCast(target, Control).TabIndex = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabelText(target As Object, value As Object)
        DirectCast(target, Label).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextAlign(target As Object, value As ContentAlignment)
        DirectCast(target, Label).TextAlign = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSmsControl1(form As Object) As Object
        Return DirectCast(form, Form9).SmsControl1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSmsBy(target As Object, value As Object)
        DirectCast(target, Global.SmsControl.SmsControl).By = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSmsMessage(target As Object, value As Object)
        DirectCast(target, Global.SmsControl.SmsControl).Message = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSmsPassword(target As Object, value As Object)
        DirectCast(target, Global.SmsControl.SmsControl).Password = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSmsSenderName(target As Object, value As Object)
        DirectCast(target, Global.SmsControl.SmsControl).SenderName = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSmsUserName(target As Object, value As Object)
        DirectCast(target, Global.SmsControl.SmsControl).UserName = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAddNewItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorAddNewItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAddNewItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).AddNewItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBindingSource(target As Object, value As Object)
        DirectCast(target, BindingNavigator).BindingSource = DirectCast(value, BindingSource)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCountItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorCountItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCountItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).CountItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDeleteItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorDeleteItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDeleteItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).DeleteItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetToolStripItems(target As Object) As Object
        Return DirectCast(target, ToolStrip).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMoveFirstItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorMoveFirstItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMovePreviousItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorMovePreviousItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSeparator(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorSeparator
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPositionItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorPositionItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSeparator1(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorSeparator1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMoveNextItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorMoveNextItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMoveLastItem(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorMoveLastItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSeparator2(form As Object) As Object
        Return DirectCast(form, Form9).BindingNavigatorSeparator2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveItem(form As Object) As Object
        Return DirectCast(form, Form9).SmsBindingNavigatorSaveItem
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddToolStripItems(target As Object, value As Object)
        DirectCast(target, ToolStripItemCollection).AddRange(DirectCast(value, ToolStripItem()))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMoveFirstItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).MoveFirstItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMoveLastItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).MoveLastItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMoveNextItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).MoveNextItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMovePreviousItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).MovePreviousItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPadding(target As Object, value As Padding)
        DirectCast(target, Control).Padding = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetPositionItem(target As Object, value As Object)
        DirectCast(target, BindingNavigator).PositionItem = DirectCast(value, ToolStripItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlText(target As Object, value As Object)
        DirectCast(target, Control).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVisible(target As Object, value As Boolean)
        DirectCast(target, Control).Visible = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDisplayStyle(target As Object, value As ToolStripItemDisplayStyle)
        DirectCast(target, ToolStripItem).DisplayStyle = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetResourceObject(manager As Object, name As Object) As Object
        Return DirectCast(manager, System.Resources.ResourceManager).GetObject(DirectCast(name, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetItemImage(target As Object, value As Object)
        DirectCast(target, ToolStripItem).Image = DirectCast(value, Image)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetItemName(target As Object, value As Object)
        DirectCast(target, ToolStripItem).Name = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRightToLeftAutoMirrorImage(target As Object, value As Boolean)
        DirectCast(target, ToolStripItem).RightToLeftAutoMirrorImage = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetItemSize(target As Object, value As Size)
        DirectCast(target, ToolStripItem).Size = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetItemText(target As Object, value As Object)
        DirectCast(target, ToolStripItem).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolTipText(target As Object, value As Object)
        DirectCast(target, ToolStripItem).ToolTipText = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAccessibleName(target As Object, value As Object)
        DirectCast(target, ToolStripItem).AccessibleName = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetItemAutoSize(target As Object, value As Boolean)
        DirectCast(target, ToolStripItem).AutoSize = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHostSize(target As Object, value As Size)
        DirectCast(target, ToolStripControlHost).Size = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetHostText(target As Object, value As Object)
        DirectCast(target, ToolStripControlHost).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDataSet7SchemaMode(target As Object, value As SchemaSerializationMode)
        DirectCast(target, clubDataSet7).SchemaSerializationMode = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRegistrTableAdapter6(form As Object) As Object
        Return DirectCast(form, Form9).RegistrTableAdapter6
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetClearBeforeFill(target As Object, value As Boolean)
        DirectCast(target, clubDataSet7TableAdapters.RegistrTableAdapter7).ClearBeforeFill = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableAdapterManager(form As Object) As Object
        Return DirectCast(form, Form9).TableAdapterManager
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBackupDataSetBeforeUpdate(target As Object, value As Boolean)
        DirectCast(target, clubDataSet7TableAdapters.TableAdapterManager).BackupDataSetBeforeUpdate = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetManagerConnection(target As Object, value As Object)
        DirectCast(target, clubDataSet7TableAdapters.TableAdapterManager).Connection = DirectCast(value, IDbConnection)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUpdateOrder(target As Object, value As clubDataSet7TableAdapters.TableAdapterManager.UpdateOrderOption)
        DirectCast(target, clubDataSet7TableAdapters.TableAdapterManager).UpdateOrder = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControls(target As Object) As Object
        Return DirectCast(target, Control).Controls
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddControl(collection As Object, value As Object)
        DirectCast(collection, Control.ControlCollection).Add(DirectCast(value, Control))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRightToLeftLayout(target As Object, value As Boolean)
        DirectCast(target, TabControl).RightToLeftLayout = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedIndex(target As Object, value As Integer)
        DirectCast(target, TabControl).SelectedIndex = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLinkLabel2(form As Object) As Object
        Return DirectCast(form, Form9).LinkLabel2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel61(form As Object) As Object
        Return DirectCast(form, Form9).Label61
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabPageLocation(target As Object, value As Point)
        DirectCast(target, TabPage).Location = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabPageTabIndex(target As Object, value As Integer)
        DirectCast(target, TabPage).TabIndex = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabPageText(target As Object, value As Object)
        DirectCast(target, TabPage).Text = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUseVisualStyleBackColor(target As Object, value As Boolean)
        DirectCast(target, TabPage).UseVisualStyleBackColor = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabelAutoSize(target As Object, value As Boolean)
        DirectCast(target, Label).AutoSize = value
    End Sub

End Class
