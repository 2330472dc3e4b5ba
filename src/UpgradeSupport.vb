' Provides one shared DAO database engine, created on first use of the module.
Option Strict Off
Option Explicit On


Module UpgradeSupport
	''' <summary>
	''' Friend scope lets all code in this assembly share this single engine.
	''' </summary>
	Friend DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngine
End Module
