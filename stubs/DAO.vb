' Stand-in for Microsoft's DAO COM library, which no registry serves: only the engine class that
' UpgradeSupport creates.
Namespace DAO
    Public Class DBEngine
    End Class
End Namespace
