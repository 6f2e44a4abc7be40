' Handles a club form's class list and SMS sending. It reloads a class grid for a date range and
' rewrites one of its columns, and it toggles the checkbox column of two grids. It also sends a
' message by one of three routes. Radio buttons write the route number into ComboBox15's text, and
' btnSend_Click reads that text back to choose the sender.
Imports OTSMS
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub dt_ValueChanged(sender As System.Object, e As System.EventArgs)
        ' Reloads the class table for the range between the dates of dt and dt2, with the time
        ' part dropped. The loop below then rewrites column 4 of the freshly loaded rows.
        Me.ClassTableAdapter.Fill(Me.Clubdb.[class], dt.Value.Date, dt2.Value.Date)

        For cnt As Integer = 0 To Me.DataGridView2.Rows.Count - 1
            ' Only the first matching branch runs for each row. The first branch removes one
            ' leading character before adding a prefix, while the ElseIf branch only adds the
            ' prefix.
            If Me.DataGridView2.Rows.Item(cnt).Cells(4).Value.ToString().StartsWith("") Then
                Me.DataGridView2.Rows.Item(cnt).Cells(4).Value = Me.DataGridView2.Rows.Item(cnt).Cells(4).Value.ToString().Remove(0, 1)
                Me.DataGridView2.Rows.Item(cnt).Cells(4).Value = "" & Me.DataGridView2.Rows.Item(cnt).Cells(4).Value
            ElseIf Me.DataGridView2.Rows.Item(cnt).Cells(4).Value.ToString().StartsWith("") Then
                Me.DataGridView2.Rows.Item(cnt).Cells(4).Value = "" & Me.DataGridView2.Rows.Item(cnt).Cells(4).Value
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets every row's column-0 checkbox in DataGridView2 to the same value. The button's current
    ''' text decides whether that value is True or False.
    ''' </summary>
    Private Sub checkall(sender As System.Object, e As System.EventArgs)
        If Me.Button24.Text = "" Then
            For counter As Integer = 0 To Me.DataGridView2.Rows.Count - 1
                Me.DataGridView2.Rows.Item(counter).Cells(0).Value = True
            Next
            ' Changing the button text afterwards is what makes the next click take the other
            ' branch.
            Me.Button24.Text = ""
        Else
            For counter2 As Integer = 0 To Me.DataGridView2.Rows.Count - 1
                Me.DataGridView2.Rows.Item(counter2).Cells(0).Value = False
            Next
            Me.Button24.Text = ""
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Form1.opentab("http://www.sportsclub.example/home/home.php?error")
    End Sub

    Private Sub Label87_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' RadioButton1 selects route 1 by writing "1" into ComboBox15, which btnSend_Click reads.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs)
        If RadioButton1.Checked Then
            Me.ComboBox15.Text = CStr(1)
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs)
        If RadioButton5.Checked Then
            Me.ComboBox15.Text = CStr(2)
        End If
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label88_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label89_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Works like checkall, but on DataGridView1 and Button25.
    ''' </summary>
    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs)
        If Me.Button25.Text = "" Then
            For counter As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                Me.DataGridView1.Rows.Item(counter).Cells(0).Value = True
            Next
            Me.Button25.Text = ""
        Else
            For counter2 As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                Me.DataGridView1.Rows.Item(counter2).Cells(0).Value = False
            Next
            Me.Button25.Text = ""
        End If
    End Sub

    Private Sub Label90_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' CDbl turns ComboBox15's text into the route. For example, RadioButton5 stores "2",
            ' which becomes 2 and takes the SmsControl1 path using TextBox1 and TextBox2. Any
            ' other number sends nothing.
            If CDbl(Me.ComboBox15.Text) = 2 Then
                Me.SmsControl1.Number = Me.TextBox1.Text
                Me.SmsControl1.Message = Me.TextBox2.Text
                Me.lblStatus.Text = CStr(Me.SmsControl1.Send())
            ElseIf CDbl(Me.ComboBox15.Text) = 1 Then
                ' A new OTSMS.sms object is created on each click, with TextBox3 as one argument
                ' and TextBox4 as the other.
                Dim smsSender As New OTSMS.sms()
                Me.lblStatus.Text = smsSender.SendSms(Me.TextBox3.Text, Me.TextBox4.Text).ToString()
            ElseIf CDbl(Me.ComboBox15.Text) = 3 Then
                Me.lblStatus.Text = SendViaGateway(Me.TextBox5.Text, Me.TextBox6.Text)
            End If
        Catch ex As Exception
            ' Reached by any failure in the sender calls, and also by route text that CDbl cannot
            ' convert.
            MsgBox("")
        End Try
    End Sub
End Class
