' Stand-in for the DAO database engine (DAO.DBEngine), which the VB upgrade wizard's UpgradeSupport.vb
' creates once and PneumSize never uses. DAO is a Windows database engine not to be had here; this plain
' stand-in only lets that instance be made.
Option Strict Off
Option Explicit On

Namespace Global.DAO

    Public Interface DBEngine
    End Interface

    Public Class DBEngineClass
        Implements DBEngine
    End Class

End Namespace
