' Stand-in for DAO.DBEngine: EcoPave creates one engine and calls none of its members.
Namespace DAO
    Public Class DBEngine
    End Class
End Namespace
