' At startup, creates the favorites and history tables that AppManager holds for the other forms,
' and fills each from its XML file in the user's application-data folder when that file exists.
Imports System.IO

Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' The Startup event runs before the main form is created, so both tables exist before
            ' any form reads them.
            LoadTables()
        End Sub

        ''' <summary>
        ''' Creates the favorites and history tables in the shapes the wizard writes, and reads them
        ''' from %AppData% where they were saved.
        ''' </summary>
        Friend Shared Sub LoadTables()
            ' Each call replaces both tables with new ones, so anything still bound to the old
            ' tables no longer sees the shared data.
            AppManager.favsdatatable = New DataTable("favorites")
            AppManager.favsdatatable.Columns.Add("Title")
            AppManager.favsdatatable.Columns.Add("URL")
            AppManager.favsdatatable.Columns.Add("Visits")
            AppManager.historydatatable = New DataTable("history")
            AppManager.historydatatable.Columns.Add("URL")
            AppManager.historydatatable.Columns.Add("Title")
            AppManager.historydatatable.Columns.Add("DateTime")
            AppManager.historydatatable.Columns.Add("InternalReference")
            Dim folder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            If File.Exists(folder & "\weltator_favorites.xml") Then AppManager.favsdatatable.ReadXml(folder & "\weltator_favorites.xml")
            If File.Exists(folder & "\weltator_history.xml") Then AppManager.historydatatable.ReadXml(folder & "\weltator_history.xml")
        End Sub

    End Class
End Namespace
