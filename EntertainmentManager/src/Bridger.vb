''' <summary>
''' Exposes the main form's launch time, connection string and application path as shared read-only
''' values, each read once when this type initializes.
''' </summary>
Public NotInheritable Class Bridger

    Public Shared ReadOnly tAppLaunchTime As Date = frmEntertainmentMgr.tAppLaunchTime
    Public Shared ReadOnly sConnectionString As String = frmEntertainmentMgr.sConnectionString
    Public Shared ReadOnly sApplicationPath As String = frmEntertainmentMgr.sApplicationPath

End Class
