' Obsolete settings contract that reads a user's dsSettings and writes changes back through a
' ByRef parameter.
Imports SettingsDatasetType = BrideVan.dsSettings

<Obsolete("This contract has been replaced with the WCF ServiceContract PelriRel.ProGraphics.ServiceContracts.IUserSettingsBus")>
Public Interface iSettingsBus

    Function GetUserSettings(ByVal p_UserID As Integer) As SettingsDatasetType
    Sub UpdateUserSettings(ByRef p_ds As SettingsDatasetType)

End Interface
