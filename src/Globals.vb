' Holds application-wide state in a module, so project code reaches the session, storage, dataset,
' URI and table kinds by bare name.
Imports System.Data.OleDb

Module Globals

    Friend Session As KeyProtector
    Friend Storage As AppSettings
    Friend WebsiteUri As New Uri("file://cdrom/stor.db")
    Friend StorageData As New BriteRen.StorageDataSet

    Friend Enum tabletype As Integer
        ammunition = 0
        firearm = 1
        accessory = 2
        target = 3
        maintenance = 4
        components = 5
    End Enum

End Module
