Imports System.IO
Imports System.Threading
Imports Phan_mem_ban_ao_quan.My

Public Class UpdateVersionTests
    Private ReadOnly folder As String = MyProject.Application.Info.DirectoryPath
    Private ReadOnly installer As String = Path.Combine(folder, "update_installer.exe")
    Private ReadOnly mark As String = Path.Combine(folder, "installed.log")

    ' Trợ giúp → Phiên bản on a thread of its own that runs the main window as the start does, so that
    ' the update's end quits that thread's loop alone; returns whether the update window is still open.
    Private Function Update(ByVal address As String) As Boolean
        Dim open As Boolean
        Dim ui As New Thread(Sub()
                                 Dim main As QL_ban_hang = MyProject.Forms.QL_ban_hang
                                 MyProject.Forms.Form1.tx_loadsetup.Text = address
                                 AddHandler main.Shown, Sub()
                                                            Closed(Sub() main.mm_infoversion.PerformClick())
                                                            open = MyProject.Forms.update_version.Visible
                                                            MyProject.Forms.update_version.Close()
                                                            main.Close()
                                                        End Sub
                                 System.Windows.Forms.Application.Run(main)
                             End Sub)
        ui.Start()
        ui.Join()
        Return open
    End Function

    ' Waits up to 10 s for the installer's runs to leave that many lines in installed.log.
    Private Sub WaitForRuns(ByVal runs As Integer)
        For i As Integer = 1 To 100
            If File.Exists(mark) AndAlso File.ReadAllLines(mark).Length = runs Then Exit For
            Thread.Sleep(100)
        Next
        Assert.Equal(runs, File.ReadAllLines(mark).Length)
    End Sub

    Private Function Downloaded() As String()
        Return Directory.GetFiles(folder, "*_update.exe")
    End Function

    <Fact>
    Public Sub Version_menu_downloads_the_installer_over_an_old_copy_and_starts_it()
        File.Delete(mark)
        Update(New Uri(installer).AbsoluteUri)
        WaitForRuns(1)
        File.WriteAllText(Downloaded().Single(), "old copy")
        Assert.False(Update(New Uri(installer).AbsoluteUri))
        Assert.Equal(File.ReadAllBytes(installer), File.ReadAllBytes(Downloaded().Single()))
        WaitForRuns(2)
    End Sub

    <Fact>
    Public Sub Unreachable_address_downloads_nothing_and_leaves_the_window_open()
        For Each old As String In Downloaded()
            File.Delete(old)
        Next
        Assert.True(Update("http://127.0.0.1:9/update_installer.exe"))
        Assert.Empty(Downloaded())
    End Sub
End Class
