Option Strict Off
Option Explicit On

Namespace clubDataSet82TableAdapters
    
    Partial Public Class USERINFOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetTableMappings(ByVal a As Object) As Object
            Return DirectCast(a, Global.System.Data.Common.DataAdapter).TableMappings
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function AddTableMapping(ByVal a As Object, ByVal b As Object) As Integer
            Return DirectCast(a, Global.System.Data.Common.DataTableMappingCollection).Add(b)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetDeleteCommand(ByVal a As Object, ByVal b As Object)
            DirectCast(a, Global.System.Data.OleDb.OleDbDataAdapter).DeleteCommand = DirectCast(b, Global.System.Data.OleDb.OleDbCommand)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetCommandText(ByVal a As Object, ByVal b As Object)
            DirectCast(a, Global.System.Data.OleDb.OleDbCommand).CommandText = DirectCast(b, String)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetCommandType(ByVal a As Object, ByVal b As Global.System.Data.CommandType)
            DirectCast(a, Global.System.Data.OleDb.OleDbCommand).CommandType = b
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetParameters(ByVal a As Object) As Object
            Return DirectCast(a, Global.System.Data.OleDb.OleDbCommand).Parameters
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function AddParameter(ByVal a As Object, ByVal b As Object) As Object
            Return DirectCast(a, Global.System.Data.OleDb.OleDbParameterCollection).Add(DirectCast(b, Global.System.Data.OleDb.OleDbParameter))
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetInsertCommand(ByVal a As Object, ByVal b As Object)
            DirectCast(a, Global.System.Data.OleDb.OleDbDataAdapter).InsertCommand = DirectCast(b, Global.System.Data.OleDb.OleDbCommand)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetUpdateCommand(ByVal a As Object, ByVal b As Object)
            DirectCast(a, Global.System.Data.OleDb.OleDbDataAdapter).UpdateCommand = DirectCast(b, Global.System.Data.OleDb.OleDbCommand)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetDefaultSettings() As Object
            Return My.MySettings.Default
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetConnectionString(ByVal a As Object) As Object
            Return DirectCast(a, My.MySettings).clubConnectionString
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetConnectionString(ByVal a As Object, ByVal b As Object)
            DirectCast(a, Global.System.Data.OleDb.OleDbConnection).ConnectionString = DirectCast(b, String)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetSelectCommand(ByVal a As Object, ByVal b As Object)
            DirectCast(a, Global.System.Data.OleDb.OleDbDataAdapter).SelectCommand = DirectCast(b, Global.System.Data.OleDb.OleDbCommand)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub ClearTable(ByVal a As Object)
            DirectCast(a, Global.System.Data.DataTable).Clear()
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function FillTable(ByVal a As Object, ByVal b As Object) As Integer
            Return DirectCast(a, Global.System.Data.Common.DbDataAdapter).Fill(DirectCast(b, Global.System.Data.DataTable))
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function UpdateTable(ByVal a As Object, ByVal b As Object) As Integer
            Return DirectCast(a, Global.System.Data.Common.DbDataAdapter).Update(DirectCast(b, Global.System.Data.DataTable))
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function UpdateDataSet(ByVal a As Object, ByVal b As Object, ByVal e As Object) As Integer
            Return DirectCast(a, Global.System.Data.Common.DbDataAdapter).Update(DirectCast(b, Global.System.Data.DataSet), DirectCast(e, String))
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function UpdateRows(ByVal a As Object, ByVal b As Object) As Integer
            Return DirectCast(a, Global.System.Data.Common.DbDataAdapter).Update(DirectCast(b, Global.System.Data.DataRow()))
        End Function
    End Class
    
End Namespace
