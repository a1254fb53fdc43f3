' Holds program-wide registration values, the configuration file path and the window title, and
' its shared constructor runs once before any of these members is first used.
Imports dalvabexcom
Module Mod_Main

    Private Declare Auto Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As Integer, ByVal dwMaximumWorkingSetSize As Integer) As Boolean
    Public S_DalvaBexPassWord, S_UserCode, S_UserKey As String, S_UserInt As Int16
    Public UserConfig_FilePath As String
    Public MeTitle As String
    Public DalvaBexTrue, SoftRegTrue As Boolean

    Sub New()
        dalvabexcom.Startup()
        SetConfigPathAndTitle()
    End Sub

    Private Sub SetConfigPathAndTitle()
        UserConfig_FilePath = Global.System.Configuration.ConfigurationManager.OpenExeConfiguration(Global.System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath
        MeTitle = My.Application.Info.Title
    End Sub

End Module
