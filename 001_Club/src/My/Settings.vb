Option Strict On
Option Explicit On

Namespace My

    'Other names under which the forms read the club.mdb connection string (clubConnectionString).
    Partial Friend NotInheritable Class MySettings
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConnString() As String
            Get
                Return Me.clubConnectionString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property con33() As String
            Get
                Return Me.clubConnectionString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stConnString() As String
            Get
                Return Me.clubConnectionString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property connStr() As String
            Get
                Return Me.clubConnectionString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strcon() As String
            Get
                Return Me.clubConnectionString
            End Get
        End Property
    End Class
End Namespace
