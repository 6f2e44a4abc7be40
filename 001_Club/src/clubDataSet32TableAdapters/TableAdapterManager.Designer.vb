Option Strict Off
Option Explicit On

Namespace clubDataSet32TableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _backupDataSetBeforeUpdate As Boolean

        Private _connection As Global.System.Data.IDbConnection

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set(valu As UpdateOrderOption)
                Me._updateOrder = valu
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set(valu As Boolean)
                Me._backupDataSetBeforeUpdate = valu
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)>
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If Me._connection IsNot Nothing Then
                    Return Me._connection
                End If
                Return Nothing
            End Get
            Set(valu As Global.System.Data.IDbConnection)
                Me._connection = valu
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Return 0
            End Get
        End Property

        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Function UpdateUpdatedRows(dataSet As clubDataSet32, allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Return 0
        End Function

        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Function UpdateInsertedRows(dataSet As clubDataSet32, allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Return 0
        End Function

        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Function UpdateDeletedRows(dataSet As clubDataSet32, allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Return 0
        End Function

        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Function GetRealUpdatedRows(updatedRows As Global.System.Data.DataRow(), allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If updatedRows Is Nothing OrElse updatedRows.Length < 1 Then
                Return updatedRows
            End If
            If allAddedRows Is Nothing OrElse allAddedRows.Count < 1 Then
                Return updatedRows
            End If

            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()

            For i As Integer = 0 To updatedRows.Length - 1
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If allAddedRows.Contains(row) = False Then
                    realUpdatedRows.Add(row)
                End If
            Next

            Return realUpdatedRows.ToArray()
        End Function

        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overridable Function UpdateAll(dataSet As clubDataSet32) As Integer
            If dataSet Is Nothing Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If dataSet.HasChanges() = False Then
                Return 0
            End If

            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection

            If workConnection Is Nothing Then
                Throw New Global.System.ApplicationException("TableAdapterManager 沒有任何已連接在其中的連接。前往設定屬性與/或連接字串設定。")
            End If

            Dim workConnOpened As Boolean = False

            If (workConnection.State And Global.System.Data.ConnectionState.Broken) = Global.System.Data.ConnectionState.Broken Then
                workConnection.Close()
            End If

            If workConnection.State = Global.System.Data.ConnectionState.Closed Then
                workConnection.Open()
                workConnOpened = True
            End If

            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction()

            If workTransaction Is Nothing Then
                Throw New Global.System.ApplicationException("WorkConnection.BeginTransaction 無法傳回有效的交易物件。")

            End If

            '取得所有更新的資料列變更。
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            '讀出所有新資料列。
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()

            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()

            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()

            Dim result As Integer = 0

            Dim backupDataSet As Global.System.Data.DataSet = Nothing

            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If

            Try
                If Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then
                    '採用更新/插入/刪除順序。
                    result = result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows)
                    result = result + Me.UpdateInsertedRows(dataSet, allAddedRows)
                Else
                    '採用插入/更新/刪除順序。
                    result = result + Me.UpdateInsertedRows(dataSet, allAddedRows)
                    result = result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows)
                End If

                result = result + Me.UpdateDeletedRows(dataSet, allChangedRows)

                '認可交易。

                workTransaction.Commit()

                '清除所有成功更新的資料列 
                If 0 < allAddedRows.Count Then
                    Dim rows As Global.System.Data.DataRow() = New Global.System.Data.DataRow(allAddedRows.Count - 1) {}
                    allAddedRows.CopyTo(rows)

                    For i As Integer = 0 To rows.Length - 1
                        rows(i).AcceptChanges()
                    Next
                End If

                If 0 < allChangedRows.Count Then
                    Dim rows As Global.System.Data.DataRow() = New Global.System.Data.DataRow(allChangedRows.Count - 1) {}
                    allChangedRows.CopyTo(rows)

                    For i As Integer = 0 To rows.Length - 1
                        rows(i).AcceptChanges()
                    Next
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback()
                ' ---- 更新失敗！ -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert(backupDataSet IsNot Nothing)
                    dataSet.Clear()
                    dataSet.Merge(backupDataSet)
                Else
                    If 0 < allAddedRows.Count Then
                        Dim rows As Global.System.Data.DataRow() = New Global.System.Data.DataRow(allAddedRows.Count - 1) {}
                        allAddedRows.CopyTo(rows)

                        For i As Integer = 0 To rows.Length - 1
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges()
                            row.SetAdded()
                        Next
                    End If
                End If

                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close()
                End If

                If 0 < adaptersWithAcceptChangesDuringUpdate.Count Then
                    Dim adapters As Global.System.Data.Common.DataAdapter() = New Global.System.Data.Common.DataAdapter(adaptersWithAcceptChangesDuringUpdate.Count - 1) {}
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)

                    For i As Integer = 0 To adapters.Length - 1
                        adapters(i).AcceptChangesDuringUpdate = True
                    Next
                End If
            End Try

            Return result
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overridable Sub SortSelfReferenceRows(rows As Global.System.Data.DataRow(), relation As Global.System.Data.DataRelation, childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overridable Function MatchTableAdapterConnection(inputConnection As Global.System.Data.IDbConnection) As Boolean
            If Me._connection IsNot Nothing Then
                Return True
            End If

            If Me.Connection Is Nothing OrElse inputConnection Is Nothing Then
                Return True
            End If

            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return True
            End If

            Return False
        End Function

        '''<summary>
        '''用於排序自我參考資料表資料列陣列的內部類別
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            Private _relation As Global.System.Data.DataRelation

            Private _childFirst As Integer

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Friend Sub New(relation As Global.System.Data.DataRelation, childFirst As Boolean)
                MyBase.New
                Me._relation = relation

                If childFirst Then
                    Me._childFirst = -1

                Else
                    Me._childFirst = 1
                End If

            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Private Function GetRoot(row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
                Global.System.Diagnostics.Debug.Assert(row IsNot Nothing)
                Dim root As Global.System.Data.DataRow = row
                distance = 0

                Dim traversedRows As Global.System.Collections.Generic.IDictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow) = New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow)()
                traversedRows(row) = row

                Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])

                Do While parent IsNot Nothing AndAlso traversedRows.ContainsKey(parent) = False
                    distance = distance + 1
                    root = parent
                    traversedRows(parent) = parent
                    parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                Loop

                If distance = 0 Then
                    traversedRows.Clear()
                    traversedRows(row) = row
                    parent = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)

                    Do While parent IsNot Nothing AndAlso traversedRows.ContainsKey(parent) = False
                        distance = distance + 1
                        root = parent
                        traversedRows(parent) = parent
                        parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    Loop
                End If

                Return root
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Function Compare(row1 As Global.System.Data.DataRow, row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If row1 Is Nothing Then
                    Return -1
                End If
                If row2 Is Nothing Then
                    Return 1
                End If

                Dim distance1 As Integer = 0
                Dim root1 As Global.System.Data.DataRow = Me.GetRoot(row1, distance1)

                Dim distance2 As Integer = 0
                Dim root2 As Global.System.Data.DataRow = Me.GetRoot(row2, distance2)

                If Object.ReferenceEquals(root1, root2) Then
                    Return Me._childFirst * distance1.CompareTo(distance2)
                Else
                    If root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2) Then
                        Return -1
                    Else
                        Return 1
                    End If
                End If
            End Function
        End Class

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
