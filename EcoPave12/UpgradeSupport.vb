''' <summary>
''' Provides one shared DAO database engine, left out of console builds.
''' </summary>
Module UpgradeSupport
#If Not _MyType = "Console" Then
    ''' <summary>
    ''' Friend keeps this engine visible only inside this assembly.
    ''' </summary>
    Friend DAODBEngine_definst As New DAO.DBEngine
#End If
End Module
