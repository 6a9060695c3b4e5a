Imports System.Configuration

Module Khoi_dong
    ' The start: the settings go into Form1, which the other forms read, then the main window
    ' runs as its default instance, the one the other forms read and write.
    Sub Main()
        Form1.tx_sql.Text = ConfigurationManager.AppSettings("sql")
        Form1.tx_loadsetup.Text = ConfigurationManager.AppSettings("loadsetup")
        Application.Run(QL_ban_hang)
    End Sub
End Module
