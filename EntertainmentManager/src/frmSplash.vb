Imports BusinessLogicLayer
Imports DataAccessLayer

''' <summary>
''' Shown while the program starts: loads the settings into the main form's dtSettingsMain, shows
''' the splash picture of the settings and opens the login, then closes.
''' </summary>
Friend NotInheritable Class frmSplash
    Inherits System.Windows.Forms.Form

    Private WithEvents picSplash As New PictureBox
    Private dtSettingsMain As DataTable

    ''' <summary>
    ''' The settings table is fetched once and goes back to the caller through the ByRef dtSettings;
    ''' it is also kept in dtSettingsMain for the Shown handler. There is no Catch here, so if
    ''' FetchAllSettings throws, the exception leaves the constructor before the form is sized.
    ''' </summary>
    Public Sub New(ByRef dtSettings As DataTable)
        Dim oDLSettings As DLSettings
        Try
            oDLSettings = New DLSettings(Nothing)
            dtSettings = oDLSettings.FetchAllSettings()
            dtSettingsMain = dtSettings
        Finally
            oDLSettings = Nothing
        End Try
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.Size = New Size(480, 300)
        picSplash.Dock = DockStyle.Fill
        picSplash.SizeMode = PictureBoxSizeMode.StretchImage
        Me.Controls.Add(picSplash)
    End Sub

    Private Sub frmSplash_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        Try
            picSplash.ImageLocation = GUIPopulator.FetchRandomSplashImage(DLMain.CreatePosterPath(dtSettingsMain, True, DLMain.ePosterParent.Splash), dtSettingsMain)
            ' Paints the chosen picture now, before the login is opened from this same handler.
            Me.Refresh()
            GUIPopulator.DisplayLoginScreen(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmSplash.frmSplash_Shown", True)
        Finally
            ' Because Close sits in Finally, the splash closes whether the login returned normally
            ' or its exception was handed to BLException.
            Me.Close()
        End Try
    End Sub
End Class
