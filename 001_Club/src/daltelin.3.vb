' Drives a multi-step fill-in of a web form shown in WebBrowser1 and writes the results back to
' OtschoMain through OleDb. All of the work happens in go1, a state machine keyed on the shared
' field wbf. Each step sets the next state and jumps back to the dispatcher, so one call can run
' several steps in a row. The call returns once wbf reaches an ending state. The field ab links
' the step that sets the market value to the step that posts the page back.
Imports System.Data.OleDb

Partial Public Class daltelin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' wbf holds the current step. The values 0, 7, 8, 9 and 10 end a call. Any value without a
    ''' case, such as 11, falls through to the block at UTbW.
    ''' </summary>
    Dim wbf As Integer
    ''' <summary>
    ''' In this file only b3 sets ab to True, and nothing here resets it, so once set it stays set.
    ''' </summary>
    Dim ab As Boolean

    ''' <summary>
    ''' Starting at wbf = 1, one call runs the steps 1 → 2 → 3 → 4. Step b2 then sets 7 or 8, and
    ''' both of those return. Starting at wbf = 5, the call runs 5 → 6 → 10 and returns.
    ''' </summary>
    Public Sub go1()
Backh:
        If wbf = 7 Then GoTo xxx
        If wbf = 0 Then GoTo fileend
        If wbf = 1 Then GoTo WbDocumentCompleted2
        If wbf = 2 Then GoTo WbDocumentCompleted3
        If wbf = 3 Then GoTo b1
        If wbf = 4 Then GoTo b2
        If wbf = 5 Then GoTo b3
        If wbf = 6 Then GoTo b4
        If wbf = 8 Then GoTo b5
        If wbf = 9 Then GoTo b6
        If wbf = 10 Then GoTo b7
UTbW:
        Try
            wbf = 10
            Dim ell As HtmlElement
            Dim colelmColl As HtmlElementCollection
            colelmColl = WebBrowser1.Document.GetElementsByTagName("input")
            Dim n As Object
            For Each ell In colelmColl
                ' n stays Nothing unless this input exists. Nothing = 1 is False, so a missing
                ' field takes the Else branch.
                If ell.GetAttribute("name") = "WebFormDSProfile$uiRoomOcc$0$ddlSurname$0" Then
                    n = 1
                End If
            Next
            ' If the surname field is present, the run ends at state 7. Otherwise the room number
            ' and client name are saved.
            If n = 1 Then
                wbf = 7
                Me.WebBrowser1.Visible = True
            Else


                Dim cnm As New OleDbConnection
                Dim cmm As New OleDbCommand
                cnm.ConnectionString = con_str
                Dim cnim As New OleDbConnection(con_str)
                cmm.Connection = cnm
                cmm.CommandType = CommandType.Text
                cmm.CommandText = "UPDATE OtschoMain SET OtschoMain.RoomNbr = ?,  OtschoMain.ClientNameAr = ? WHERE id= ?"
                ' Val turns non-numeric text into 0. Str adds a leading space for values that are
                ' not negative, so "12" is stored as " 12".
                cmm.Parameters.AddWithValue("@RoomNbr", Str(Val(Me.komtb.Text)))
                cmm.Parameters.AddWithValue("@ClientNameAr", Me.clienttb.Text)
                cmm.Parameters.AddWithValue("@id", Val(Me.orderidtb.Text))
                cnm.Open()
                Try
                    cmm.ExecuteNonQuery()
                Finally
                    cnm.Close()
                End Try
                Me.BindingNavigatorPositionItem.Text = Me.OtschoMainBindingSource.Position
                Me.uiarrival_date.Text = Me.uiarrival_date.Text
                Me.uidepart_date.Text = Me.uidepart_date.Text
                ' Setting 0 makes the jump to Backh reach fileend and return.
                wbf = 0
                Me.WebBrowser1.Visible = True
            End If

        Catch ex As Exception
Backw5:
            ' Any failure in this block hides the browser and ends the run.
            Me.WebBrowser1.Visible = False
            wbf = 0
        End Try
        ' Every step ends here, so the dispatcher picks the next step from the new value of wbf.
        GoTo Backh

' These three labels share one Return, which ends the call for states 7, 0 and 10.
xxx:
fileend:
b7:

        Return
b6:
        ' The guard sends the call back to the dispatcher if this label is reached with a
        ' different value of wbf.
        If wbf <> 9 Then GoTo Backh
        GoTo b7
b5:
        If wbf <> 8 Then GoTo Backh
        GoTo b7

b4:
        If wbf <> 6 Then GoTo Backh
        Try

            ' The postback is run through the page's own script function. The loop below keeps
            ' pumping messages until ab is True.
            WebBrowser1.Document.InvokeScript("DoPostBack", New String() {"ctl00$PHPage$linkbtnPrint", ""})
            While (Not ab)

                Application.DoEvents()

            End While
            ' State 10 ends the call at b7.
            wbf = 10

        Catch ex As Exception
            wbf = 0
            GoTo Backh

        End Try
        GoTo Backh
b2:
        If wbf <> 4 Then GoTo Backh
fxr1:
        Try
            Dim ell As HtmlElement
            Dim colelmColl As HtmlElementCollection
            colelmColl = WebBrowser1.Document.GetElementsByTagName("input")
            Dim n As Object
            For Each ell In colelmColl
                If ell.GetAttribute("name") = "WebFormDSProfile$uiRoomOcc$0$ddlChildCount$0" Then
                    n = 1
                End If
            Next
            If n = 1 Then
                wbf = 7
            Else


                Dim cnm As New OleDbConnection
                Dim cmm As New OleDbCommand
                cnm.ConnectionString = con_str
                Dim cnim As New OleDbConnection(con_str)
                cmm.Connection = cnm
                cmm.CommandType = CommandType.Text
                ' The same Label14 text is written into all three columns.
                cmm.CommandText = "UPDATE OtschoMain SET OtschoMain.WebOffice = ?," & "OtschoMain.TransactionCode = ?, OtschoMain.FileNbr = ? WHERE id= ?"
                cmm.Parameters.AddWithValue("@WebOffice", Me.Label14.Text)
                cmm.Parameters.AddWithValue("@TransactionCode", Me.Label14.Text)
                cmm.Parameters.AddWithValue("@FileNbr", Me.Label14.Text)
                cmm.Parameters.AddWithValue("@id", Val(Me.orderidtb.Text))
                cnm.Open()
                Try
                    cmm.ExecuteNonQuery()
                Finally
                    cnm.Close()
                End Try
                Me.BindingNavigatorPositionItem.Text = Me.OtschoMainBindingSource.Position
                Me.uiarrival_date.Text = Me.uiarrival_date.Text
                Me.uidepart_date.Text = Me.uidepart_date.Text
                ' State 8 leads to b5, which returns.
                wbf = 8
            End If

        Catch ex As Exception
Backw3:
            wbf = 0
            ' Unlike the other steps, this one reports the error and returns directly.
            MessageBox.Show(ex.Message)
            Return
        End Try

        GoTo Backh

b3:
        Try
            If wbf <> 5 Then GoTo Backh
            Me.WebBrowser1.Document.All("WebFormDSProfile$uiPurpose$0$ddlMarket$0").SetAttribute("value", "30")
Backw1:
            ' Setting ab here lets b4's wait loop exit as soon as b4 is reached.
            ab = True
            wbf = 6
        Catch ex As Exception
            wbf = 0

        End Try
        GoTo Backh
b1:
        If wbf <> 3 Then GoTo Backh
        Try

            Dim ell As HtmlElement
            Dim colelmColl As HtmlElementCollection
            colelmColl = WebBrowser1.Document.GetElementsByTagName("input")

            For Each ell In colelmColl
                If ell.GetAttribute("name") = "WebFormDSProfile$uiRoomOcc$0$ddlAdultCount$0" Then
                    ' Every input with this name is set to "1", not just the first one.
                    ell.SetAttribute("value", "1")
                End If
            Next


            wbf = 4


        Catch ex As Exception
            wbf = 0

        End Try
        GoTo Backh
WbDocumentCompleted2:
        If wbf <> 1 Then GoTo Backh
Backw2:
        Try
            ' First() throws if no element matches. The Catch then turns that into state 0, which
            ' ends the run.
            Dim elmt As HtmlElement = WebBrowser1.Document.GetElementsByTagName("input").GetElementsByName("ctl00$PHMain$customerPortal$uiSearchPanel$uiCompanySearch$uiCompanyList").Cast(Of HtmlElement)().First()
            elmt.SetAttribute("value", con_star)

            wbf = 2

        Catch ex As Exception
            wbf = 0

        End Try
        GoTo Backh
WbDocumentCompleted3:
        If wbf <> 2 Then GoTo Backh
Backw4:
        Try
            Dim elmt As HtmlElement = WebBrowser1.Document.GetElementsByTagName("select").GetElementsByName("ctl00$PHMain$customerPortal$uiSearchPanel$uiFileCodePanel$uiFileCodeDropdown").Cast(Of HtmlElement)().First()
            ' The dropdown takes its value from codetb. The next step, b1, fills in the occupancy
            ' fields.
            elmt.SetAttribute("value", Me.codetb.Text)
            wbf = 3
        Catch ex As Exception
            wbf = 0

        End Try
        GoTo Backh
    End Sub

End Class
