' Handles function keys for the main window. F6 closes each form enumerated by GetMainForm(Me)
' and, if the user confirms, shows the user registration form. F7 and F8 open the data connection
' and report forms as MDI children of this window.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.Text.Encoding
Imports System.Security.Cryptography
Imports SmsControl
Imports OTSMS.com.SmsHttp
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any handler touches designer controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim aa1 As Form
        If e.KeyCode = Keys.F6 Then
            For Each aa1 In GetMainForm(Me)
                aa1.Close()
            Next
            For Each aa1 In GetMainForm(Me)
                aa1.Close()
            Next
            For Each aa1 In GetMainForm(Me)
                aa1.Close()
            Next
            ' The default button is Button2 (No), so pressing Enter declines and no registration
            ' form opens.
            If MessageBox.Show("", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                aa1 = New Form()
                My.Forms.UserRegForm.Show()
            End If
        ElseIf e.KeyCode = Keys.F7 Then
            aa1 = New Form()
            ' My.Forms returns the project's default instance, so pressing F7 again shows the same
            ' form rather than a new copy.
            aa1 = My.Forms.DataConnForm
            ' Setting MdiParent requires this form to be an MDI container, otherwise it throws.
            aa1.MdiParent = Me
            aa1.Show()
        ElseIf e.KeyCode = Keys.F2 Then

        ElseIf e.KeyCode = Keys.F8 Then
            aa1 = New Form()
            aa1 = My.Forms.ReportForm
            aa1.MdiParent = Me
            aa1.Show()
        Else

        End If

    End Sub

    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

End Class
