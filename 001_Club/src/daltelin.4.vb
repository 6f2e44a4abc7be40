' Reloads ClubDataSet64's Registr table for the date in DateTimePicker1, on a date change or on
' Button5, after setting the adapter's first command text by which of R1, R2 or R3 is checked.
Imports System.Data.SqlClient

Partial Public Class daltelin
    Inherits Form

    Dim t As Integer

    Private Sub TabPage1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)
        Dim w As New DateTime
        w = DateTimePicker1.Value
        ' Only the first checked button is used; if none is checked, the command text keeps
        ' whatever the last run set.
        If R1.Checked = True Then
            Me.RegistrTableAdapter.CommandCollection(0).CommandText = ""
        ElseIf R2.Checked = True Then
            Me.RegistrTableAdapter.CommandCollection(0).CommandText = ""
        ElseIf R3.Checked = True Then
            Me.RegistrTableAdapter.CommandCollection(0).CommandText = ""
        End If
        ' w.Date drops the time of day, so 14:30 on a day filters the same as midnight.
        Me.RegistrTableAdapter.Fill(Me.ClubDataSet64.Registr, w.Date)
    End Sub

    ''' <summary>
    ''' Runs the same steps as the date-change handler, so Button5 reruns the current selection.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Dim w As New DateTime
        w = DateTimePicker1.Value
        If R1.Checked = True Then
            Me.RegistrTableAdapter.CommandCollection(0).CommandText = ""
        ElseIf R2.Checked = True Then
            Me.RegistrTableAdapter.CommandCollection(0).CommandText = ""
        ElseIf R3.Checked = True Then
            Me.RegistrTableAdapter.CommandCollection(0).CommandText = ""
        End If
        Me.RegistrTableAdapter.Fill(Me.ClubDataSet64.Registr, w.Date)
    End Sub

End Class
