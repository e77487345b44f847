''' <summary>
''' Holds a single shared DAO database engine for the whole program.
''' </summary>
Module UpgradeSupport
#Region "Upgrade Support "
	Friend DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngineClass
#End Region 
End Module
