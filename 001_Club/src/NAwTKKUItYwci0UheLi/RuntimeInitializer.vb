' Initialize and the shared constructor have empty bodies, so calling Initialize does no work,
' while constructing an instance passes it to JGkPN1VdLmuKjrQB6JtY.
Imports Club
Imports System.Runtime.CompilerServices

Namespace Global.NAwTKKUItYwci0UheLi
Partial Friend Class RuntimeInitializer
    Private Shared initialized As Boolean

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub Initialize()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Public Sub New()
        JGkPN1VdLmuKjrQB6JtY(Me)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Shared Sub New()
    End Sub
End Class
End Namespace
