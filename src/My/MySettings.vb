' When the settings object is built, it switches the process working directory to a fixed folder
' if that folder exists, so relative paths used afterwards resolve there. The two event handlers
' do nothing.
Imports System.Configuration
Namespace My
Partial Class MySettings
    Public Sub New()
        'рабочая папка сразу после запуска
        If IO.Directory.Exists("D:\2015\БИЗНЕС\0059 Управление холдингом\DATABASE.NET") Then
            IO.Directory.SetCurrentDirectory("D:\2015\БИЗНЕС\0059 Управление холдингом\DATABASE.NET")
        End If
    End Sub
    Private Sub Settings_PropertyChanged(sender As System.Object, e As System.ComponentModel.PropertyChangedEventArgs)
    End Sub
    Private Sub MySettings_SettingsLoaded(sender As System.Object, e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
    End Sub
End Class
End Namespace
