Namespace clubDataSet82TableAdapters
    
    Partial Public Class USERINFOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert(ByVal Badgenumber As String, ByVal SSN As String, ByVal Name As String, ByVal Gender As String, ByVal TITLE As String, ByVal PAGER As String, ByVal BIRTHDAY As Global.System.Nullable(Of Date), ByVal HIREDDAY As Global.System.Nullable(Of Date), ByVal street As String, ByVal CITY As String, ByVal STATE As String, ByVal ZIP As String, ByVal OPHONE As String, ByVal FPHONE As String, ByVal VERIFICATIONMETHOD As Global.System.Nullable(Of Short), ByVal DEFAULTDEPTID As Global.System.Nullable(Of Short), ByVal SECURITYFLAGS As Global.System.Nullable(Of Short), ByVal ATT As Global.System.Nullable(Of Short), ByVal INLATE As Global.System.Nullable(Of Short), ByVal OUTEARLY As Global.System.Nullable(Of Short), ByVal OVERTIME As Global.System.Nullable(Of Short), ByVal SEP As Global.System.Nullable(Of Short), ByVal HOLIDAY As Global.System.Nullable(Of Short), ByVal MINZU As String, ByVal PASSWORD As String, ByVal LUNCHDURATION As Global.System.Nullable(Of Short), ByVal PHOTO() As Byte, ByVal mverifypass As String, ByVal Notes() As Byte, ByVal privilege As Global.System.Nullable(Of Integer), ByVal InheritDeptSch As Global.System.Nullable(Of Short), ByVal InheritDeptSchClass As Global.System.Nullable(Of Short), ByVal AutoSchPlan As Global.System.Nullable(Of Short), ByVal MinAutoSchInterval As Global.System.Nullable(Of Integer), ByVal RegisterOT As Global.System.Nullable(Of Short), ByVal InheritDeptRule As Global.System.Nullable(Of Short), ByVal EMPRIVILEGE As Global.System.Nullable(Of Short), ByVal CardNo As String) As Integer
            If (Badgenumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Badgenumber,String)
            End If
            If (SSN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SSN,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (Gender Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Gender,String)
            End If
            If (TITLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TITLE,String)
            End If
            If (PAGER Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PAGER,String)
            End If
            If (BIRTHDAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(BIRTHDAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (HIREDDAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(HIREDDAY.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (street Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(street,String)
            End If
            If (CITY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CITY,String)
            End If
            If (STATE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(STATE,String)
            End If
            If (ZIP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ZIP,String)
            End If
            If (OPHONE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(OPHONE,String)
            End If
            If (FPHONE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(FPHONE,String)
            End If
            If (VERIFICATIONMETHOD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(VERIFICATIONMETHOD.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DEFAULTDEPTID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DEFAULTDEPTID.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SECURITYFLAGS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SECURITYFLAGS.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ATT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ATT.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (INLATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(INLATE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (OUTEARLY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(OUTEARLY.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (OVERTIME.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(OVERTIME.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SEP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SEP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (HOLIDAY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(HOLIDAY.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MINZU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MINZU,String)
            End If
            If (PASSWORD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(PASSWORD,String)
            End If
            If (LUNCHDURATION.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(LUNCHDURATION.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PHOTO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PHOTO,Byte())
            End If
            If (mverifypass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(mverifypass,String)
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Notes,Byte())
            End If
            If (privilege.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(privilege.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (InheritDeptSch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(InheritDeptSch.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (InheritDeptSchClass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(InheritDeptSchClass.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (AutoSchPlan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(AutoSchPlan.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MinAutoSchInterval.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MinAutoSchInterval.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (RegisterOT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(RegisterOT.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (InheritDeptRule.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(InheritDeptRule.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (EMPRIVILEGE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(EMPRIVILEGE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (CardNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CardNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
