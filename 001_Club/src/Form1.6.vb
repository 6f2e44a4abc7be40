' Menu handlers for this MDI parent form. Navigation handlers close all open child windows and
' then attach one named form as the new MDI child and show it. Exit-style handlers clear the
' children the same way, ask a Yes/No question and, on Yes, show another form. They do not end the
' process themselves. Two maintenance handlers remove customers registered a year or more ago, and
' matching Activities rows, through dbConnect, dbExecute and dbDisconnect. If the first delete
' fails, they retry with a different DELETE form. Archiving then writes a per-user registry value
' named by Get_URL, and resetting removes that value.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the three passes closes every form listed in MdiChildren at that moment, so
    ''' MemberAdvance is attached to an emptied workspace.
    ''' </summary>
    Private Sub LoadAdvance(ByVal sender As System.Object, ByVal e As System.EventArgs)

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        MemberAdvance.MdiParent = Me
        MemberAdvance.Show()
    End Sub
    ''' <summary>
    ''' Follows the same close-then-attach steps as LoadAdvance, but opens the Renews form.
    ''' </summary>
    Private Sub loadRenew_menu(ByVal sender As System.Object, ByVal e As System.EventArgs)

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child
        Renews.MdiParent = Me
        Renews.Show()

    End Sub

    ''' <summary>
    ''' Follows the same close-then-attach steps, but opens the eventMessage form.
    ''' </summary>
    Private Sub event_message_click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child
        eventMessage.MdiParent = Me
        eventMessage.Show()

    End Sub

    ''' <summary>
    ''' Button2 makes No the default answer, so pressing Enter cancels. The "Data Deleted" message
    ''' follows delete1 whenever delete1 returns without throwing.
    ''' </summary>
    Private Sub delete_Click_menu(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MessageBox.Show("Are you sure you want Delete This Item From Customer?", "Admin", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            delete1()
            MsgBox("Data Deleted")
        End If

    End Sub

    ''' <summary>
    ''' The children are closed before the question is asked, so answering No still leaves the
    ''' workspace empty.
    ''' </summary>
    Private Sub closeApplication_menu(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        If MessageBox.Show("The application is going to close now!", "Admin", MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                          MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' On Yes, this shows edit1 and does not close the application here.
            edit1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Clears the children and asks for confirmation. exitAccount_menu below has the same steps and
    ''' also shows exit1.
    ''' </summary>
    Private Sub exit_menu(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        If MessageBox.Show("Are you Sure you want to Exit?", "Admin", MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            exit1.Show()
        End If
    End Sub

    Private Sub exitAccount_menu(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next child

        If MessageBox.Show("Are you Sure you want to Exit?", "Admin", MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                          MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            exit1.Show()
        End If
    End Sub


    Private Sub archiveMembers_menu(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MessageBox.Show("Are you sure you want Archive These Customers?", "Admin", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

            Try
                Dim birdCmd As OleDbCommand
                Dim birdConnetor As New OleDbConnection(s)
                Try
                    ' In Access SQL, Date()-365 counts back whole days, so a customer registered
                    ' 366 days ago is deleted and one registered 364 days ago is kept.
                    birdCmd = New OleDbCommand("Delete from tblCustomer where [tblCustomer].[reg_date] <= Date()-365", birdConnetor)
                    dbConnect(birdConnetor)
                    dbExecute(birdCmd)
                    dbDisconnect(birdConnetor)

                    Dim birdCmd2 As OleDbCommand
                    Dim birdConnetor2 As New OleDbConnection(s)
                    Try
                        ' Runs only if the customer delete succeeded. Any failure here is
                        ' swallowed and does not stop the registry step.
                        birdCmd2 = New OleDbCommand("Delete from Activities where AID <= Val(Date())-365", birdConnetor2)
                        dbConnect(birdConnetor2)
                        dbExecute(birdCmd2)
                        dbDisconnect(birdConnetor2)
                    Catch ex2 As Exception
                        birdConnetor2.Dispose()
                    End Try

                Catch ex As Exception
                    ' The first attempt failed, so its connection is disposed and the same delete
                    ' is retried using the "Delete * from" syntax.
                    birdConnetor.Dispose()
                    Dim birdConnetor3 As New OleDbConnection(s)
                    Dim birdCmd3 As OleDbCommand
                    Try
                        birdCmd3 = New OleDbCommand("Delete * from tblCustomer where [tblCustomer].[reg_date] <= Date()-365", birdConnetor3)
                        dbConnect(birdConnetor3)
                        dbExecute(birdCmd3)
                        dbDisconnect(birdConnetor3)
                    Catch ex1 As Exception
                        birdConnetor3.Dispose()
                        ' Exit Sub skips both the registry write and the completion message.
                        MsgBox(ex1.Message)
                        Exit Sub
                    End Try
                End Try

                Dim myRegistry As RegistryKey
                ' OpenSubKey returns Nothing if the key cannot be opened. SetValue then throws,
                ' and the outer catch ends the handler without any message.
                myRegistry = Registry.CurrentUser.OpenSubKey("Software", True)
                ' The stored text wraps the user name in commas, so a user named abc is stored as
                ' ",abc,". This runs only once one of the customer deletes above has succeeded.
                myRegistry.SetValue(Get_URL, "," & Get_Username & ",")


                myRegistry.Close()

                MsgBox("Archiving Complete!")
            Catch ex3 As Exception
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Unlike archiving, this runs without a confirmation prompt. It performs the same two deletes
    ''' and retry, then removes the registry value instead of writing it.
    ''' </summary>
    Private Sub resetMembers_menu(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Dim birdCmd As OleDbCommand
            Dim birdConnetor As New OleDbConnection(s)
            Try
                birdCmd = New OleDbCommand("Delete from tblCustomer where [tblCustomer].[reg_date] <= Date()-365", birdConnetor)
                dbConnect(birdConnetor)
                dbExecute(birdCmd)
                dbDisconnect(birdConnetor)

                Dim birdCmd2 As OleDbCommand
                Dim birdConnetor2 As New OleDbConnection(s)
                Try
                    birdCmd2 = New OleDbCommand("Delete from Activities where AID <= val(date())-365", birdConnetor2)
                    dbConnect(birdConnetor2)
                    dbExecute(birdCmd2)
                    dbDisconnect(birdConnetor2)
                Catch ex2 As Exception
                    birdConnetor2.Dispose()
                End Try

            Catch ex As Exception
                ' Here a failed retry is swallowed rather than ending the handler, so the registry
                ' value is removed even when no customers were deleted.
                birdConnetor.Dispose()
                Dim birdConnetor3 As New OleDbConnection(s)
                Dim birdCmd3 As OleDbCommand
                Try

                    ' This retry leaves the column unqualified but keeps the same one-year cutoff
                    ' as the first attempt.
                    birdCmd3 = New OleDbCommand("Delete * from tblCustomer where [reg_date] <= Date()-365", birdConnetor3)
                    dbConnect(birdConnetor3)
                    dbExecute(birdCmd3)
                    dbDisconnect(birdConnetor3)
                Catch ex1 As Exception
                    ' No message is shown for this failure, and control continues to the registry
                    ' step.
                    birdConnetor3.Dispose()
                End Try
            End Try

            Dim myRegistry As RegistryKey
            myRegistry = Registry.CurrentUser.OpenSubKey("Software", True)
            ' DeleteValue throws when the value is missing, so the outer catch skips the completion
            ' message and shows the error instead.
            myRegistry.DeleteValue(Get_URL)


            myRegistry.Close()
            MsgBox("Reset Complete!")
        Catch ex3 As Exception
            ' Errors from the registry step end up here and are shown. Delete errors have already
            ' been handled inside the inner blocks.
            MsgBox(ex3.Message)
        End Try

    End Sub

End Class
