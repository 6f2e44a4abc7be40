' Displays the image file whose path is typed in TextBox3 in PictureBox3, showing the box's
' ErrorImage when the path is empty or cannot be loaded. The previously shown image is disposed
' once it has been replaced. Form activation calls a1, and text edits in either text box move
' focus to TextBox2.
Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.Reporting.WinForms

Partial Public Class Form278
    Inherits System.Windows.Forms.Form

#Region " change"
    Sub change()
        Dim a As String
        ' Captured before any change so the replaced image can be disposed at the end.
        Dim old As Image = PictureBox3.Image
        Try
            If TextBox3.Text = "" Then
                PictureBox3.Image = PictureBox3.ErrorImage
                PictureBox3.Refresh()
            Else
                a = "" & TextBox3.Text
                ' Image.FromFile throws on a missing or unreadable file, and the catch below then
                ' shows ErrorImage.
                PictureBox3.Image = Image.FromFile(a)
                PictureBox3.Refresh()
                PictureBox3.Show()
                PictureBox3.BringToFront()
            End If
        Catch ex As Exception
            PictureBox3.Image = PictureBox3.ErrorImage
            PictureBox3.Refresh()
        End Try
        ' Disposes the previous image only when it was actually replaced and is not ErrorImage,
        ' which the PictureBox keeps reusing.
        If old IsNot Nothing AndAlso old IsNot PictureBox3.Image AndAlso old IsNot PictureBox3.ErrorImage Then old.Dispose()
    End Sub
#End Region
#Region " Form278_Activated"
    Private Sub Form278_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        a1()
    End Sub
#End Region
#Region " TextBox2_TextChanged"
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        TextBox2.Focus()
    End Sub
#End Region
#Region " TextBox2_KeyDown"
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
#End Region
#Region " TextBox3_TextChanged"
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        TextBox2.Focus()
    End Sub
#End Region
End Class
