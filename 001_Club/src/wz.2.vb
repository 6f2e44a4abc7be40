' Loads data for the form when a source is picked, and writes generated rows through OLE DB. The
' handler openacc runs only when ss1x is 1. It copies the picked name into the path field, clears
' the grids and calls classs, classs1 or classs2 depending on which option is checked, then shows
' the result page. classs1 sends pairs of text commands over one reused connection and may then
' call ccountsheet1, which builds a connection from the path field text. ss1y is reset before each
' load and shown afterwards in a count caption.
Imports System.Data.OleDb

Partial Public Class wz
    Inherits Form

    ''' <summary>
    ''' Count shown in a caption after a load; it is zeroed at the start of openacc.
    ''' </summary>
    Dim ss1y As Integer
    ''' <summary>
    ''' Gate flag: openacc does nothing unless this equals 1.
    ''' </summary>
    Dim ss1x As Integer

    Private Sub openacc(ByVal a As Object, ByVal b As EventArgs)
        If ss1x = 1 Then
            Try
                ss1y = 0
                Dim k As Object = PickedItem(SourcePicker(Me))
                PutText(PathField(Me), AsText(PickedName(SourcePicker(Me))))
                ' Both buttons stay disabled unless the C, D or E branch completes; the F branch
                ' enables buttons C and D instead.
                SetEnabled(ActionButtonA(Me), False)
                SetEnabled(ActionButtonB(Me), False)
                If Not IsChecked(OptionA(Me)) AndAlso IsChecked(OptionB(Me)) Then
                    ResetView()
                    FillView()
                End If
                ' With no picked item, only the path text and the disabled buttons change, and the
                ' result page is not shown.
                If k IsNot Nothing Then
                    If IsChecked(OptionC(Me)) Then
                        SetSource(GridA(Me), Nothing)
                        ClearItems(ItemsOf(GridA(Me)))
                        ClearItems(ItemsOf(GridB(Me)))
                        SetSource(GridC(Me), Nothing)
                        ClearItems(ItemsOf(GridC(Me)))
                        ClearItems(ItemsOf(GridD(Me)))
                        Call classs2()
                        Call student()
                        SetCaption(CountLabelA(Me), ResText(169700) & ss1y & ResText(169746))
                        SetEnabled(ActionButtonA(Me), True)
                        SetEnabled(ActionButtonB(Me), True)
                    ElseIf IsChecked(OptionD(Me)) Then
                        SetSource(GridA(Me), Nothing)
                        ClearItems(ItemsOf(GridA(Me)))
                        ClearItems(ItemsOf(GridB(Me)))
                        SetSource(GridC(Me), Nothing)
                        ClearItems(ItemsOf(GridC(Me)))
                        ClearItems(ItemsOf(GridD(Me)))
                        Call classs()
                        Call student()
                        SetCaption(CountLabelA(Me), ResText(169700) & ss1y & ResText(169746))
                        SetEnabled(ActionButtonA(Me), True)
                        SetEnabled(ActionButtonB(Me), True)
                    ElseIf IsChecked(OptionE(Me)) Then
                        SetSource(GridA(Me), Nothing)
                        ClearItems(ItemsOf(GridA(Me)))
                        ClearItems(ItemsOf(GridB(Me)))
                        SetSource(GridC(Me), Nothing)
                        ClearItems(ItemsOf(GridC(Me)))
                        ClearItems(ItemsOf(GridD(Me)))
                        Call classs()
                        Call student()
                        SetCaption(CountLabelA(Me), ResText(169700) & ss1y & ResText(169746))
                        SetEnabled(ActionButtonA(Me), True)
                        SetEnabled(ActionButtonB(Me), True)
                    ElseIf IsChecked(OptionF(Me)) Then
                        SetSource(GridA(Me), Nothing)
                        ClearItems(ItemsOf(GridA(Me)))
                        ClearItems(ItemsOf(GridB(Me)))
                        SetSource(GridC(Me), Nothing)
                        ClearItems(ItemsOf(GridC(Me)))
                        ClearItems(ItemsOf(GridD(Me)))
                        ' Unlike the other branches, this one does not call student, and the count
                        ' goes to label B rather than label A.
                        Call classs1()
                        SetCaption(CountLabelB(Me), ResText(169700) & ss1y & ResText(169746))
                        SetEnabled(ActionButtonC(Me), True)
                        SetEnabled(ActionButtonD(Me), True)
                    End If
                    ' The result page is added only if it is absent, so repeated loads never add a
                    ' duplicate tab; in both cases it is brought to the front.
                    If Not HasPage(TabHost(Me), ResultPage(Me)) Then
                        AddPage(PagesOf(TabHost(Me)), ResultPage(Me))
                        ShowPage(TabHost(Me), ResultPage(Me))
                    Else
                        ShowPage(TabHost(Me), ResultPage(Me))
                    End If
                End If
            Catch ex2 As Exception
                ' A failure anywhere in the chain, including inside the called loaders, is only
                ' reported in a message box; earlier UI changes such as the path text and the
                ' disabled buttons stay as they are.
                MessageBox.Show(ex2.Message)

            End Try
        End If
    End Sub

    Public Function classs1()
        Dim bConnection As New OleDbConnection
        Dim bCommand As New OleDbCommand
        bConnection.ConnectionString = ConnectionText(ConnectionSource())
        Dim eConnection As New OleDbConnection(CStr(ConnectionText(ConnectionSource())))
        bCommand.CommandType = CommandType.Text
        Dim rnd As New Random()
        Dim g As Object = 1429
        Dim h As Object
        Dim k As Object
        ' Seventeen passes, so g runs from 1430 to 1446, and each pass sends two commands.
        For n As Integer = 0 To 16
            g = g + 1
            h = ResText(187292) & g
            k = ResText(187304)
            bCommand.CommandText = ResText(187350) & g & ResText(187454) & h & ResText(187466) & k & ResText(187476)
            bCommand.Connection = bConnection
            Try
                bConnection.Open()
                bCommand.ExecuteNonQuery()
                bConnection.Close()
                ' Runs only when the command succeeded; a failing command is swallowed after
                ' closing the connection, and the loop goes on.
                AfterWrite()
            Catch exc1 As Exception
                bConnection.Close()
            End Try
            k = ResText(187490)
            ' The literal 1 is joined in front of g as text, so for g = 1430 this command carries
            ' 11430 where the first carried 1430.
            bCommand.CommandText = ResText(187350) & 1 & g & ResText(187454) & h & ResText(187466) & k & ResText(187476)
            bCommand.Connection = bConnection
            Try
                bConnection.Open()
                bCommand.ExecuteNonQuery()
                bConnection.Close()
                AfterWrite()
            Catch exc2 As Exception
                bConnection.Close()
            End Try
        Next
        eConnection.Close()
        ' ccountsheet1 runs only when CompareValues holds for the sheet count against zero; the
        ' function returns 1 either way.
        If CompareValues(CountOf(ccountsheet()), 0, False) Then
            Call ccountsheet1()
        End If
        Return 1
    End Function

    Public Function ccountsheet1()
        Dim bConnection As New OleDbConnection
        bConnection.ConnectionString = JoinText(ResText(187536), TextOf(PathField(Me)))
        ' The connection is handed over unopened; its string is a resource text joined to the
        ' current path field text.
        Return getExcelSheetNames1(bConnection)
    End Function

End Class
