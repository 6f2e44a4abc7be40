' Resolves metadata tokens to runtime type and field handles within the module of the assembly
' that declares TokenResolver. The shared constructor stores that module's handle in CurrentModule
' once, and both resolver methods read it. Every member is marked NoInlining, so each remains a
' separate call.
Imports Club
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace Global.BE4nbsU35bA2W2OIQuE
Partial Friend Class TokenResolver
    Friend Shared CurrentModule As ModuleHandle

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTypeHandle(token As Integer) As RuntimeTypeHandle
        ' A token that does not name a type in CurrentModule makes the runtime throw instead of
        ' returning a handle.
        Return CurrentModule.GetRuntimeTypeHandleFromMetadataToken(token)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFieldHandle(token As Integer) As RuntimeFieldHandle
        Return CurrentModule.GetRuntimeFieldHandleFromMetadataToken(token)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Public Sub New()
        Cj2Pu7VdvyUJdW1pLma7(Me)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Shared Sub New()
        ' Takes the first module returned by Assembly.GetModules, and any later token lookup
        ' resolves against it.
        CurrentModule = GetModuleHandle(CType(GetModules(GetTypeFromHandle(GetType(TokenResolver).TypeHandle).Assembly), Object())(0))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReturnsTrue() As Boolean
        Return True
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReturnsFalse() As Boolean
        Return False
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTypeFromHandle(handle As RuntimeTypeHandle) As Type
        Return Type.GetTypeFromHandle(handle)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetModules(value As Object) As Object
        Return DirectCast(value, [Assembly]).GetModules()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetModuleHandle(value As Object) As ModuleHandle
        Return DirectCast(value, [Module]).ModuleHandle
    End Function
End Class
End Namespace
