Option Explicit On
Imports System.Data.SqlClient

Public Class frmClubLogin

    ''' <summary>
    ''' Checks the user name and password against TUSERS. A known user gets the five permissions of that user
    ''' and the main window; anyone else is refused with a message and nothing opens.
    ''' </summary>
    Private Sub OKBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBUTTON.Click
        Dim CN As New SqlConnection(constring4)
        Dim CMD As New SqlCommand
        Dim DR As SqlDataReader
        Dim FOUND As Boolean
        CMD.Connection = CN
        CMD.CommandType = CommandType.Text
        CMD.CommandText = "SELECT M1, M2, BUTTON1, BUTTON2, BUTTON3 FROM TUSERS WHERE USERNAME = @USERNAME AND USERPASSWORD = @USERPASSWORD"
        CMD.Parameters.Add("@USERNAME", SqlDbType.NVarChar, 50).Value = TEXT1.Text.Trim
        CMD.Parameters.Add("@USERPASSWORD", SqlDbType.NVarChar, 50).Value = TEXT2.Text
        CN.Open()
        DR = CMD.ExecuteReader
        FOUND = DR.Read
        If FOUND Then
            M1 = CBool(DR(0))
            M2 = CBool(DR(1))
            BUTTON1 = CBool(DR(2))
            BUTTON2 = CBool(DR(3))
            BUTTON3 = CBool(DR(4))
        End If
        CN.Close()

        If Not FOUND Then
            MessageBox.Show("اسم المستخدم او كلمة المرور غير صحيحة", "تسجيل الدخول", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            TEXT2.Text = ""
            TEXT2.Focus()
            Exit Sub
        End If

        Dim FRM As New frmClubMain
        FRM.sName1 = TEXT1.Text.Trim
        FRM.Show()
        Me.Hide()
    End Sub

    Private Sub CANCELBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CANCELBUTTON.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing the login ends the program; a second login (after log out) is not the main form, so the
    ''' program is ended here rather than left running with no window.
    ''' </summary>
    Private Sub frmClubLogin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

End Class
