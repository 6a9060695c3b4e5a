''' <summary>
''' Swaps the local updater executable for a freshly downloaded copy and hands control to it. On
''' load it stops any running updater, deletes the old file, downloads the new one, launches it and
''' exits; any failure appears in a message box.
''' </summary>
Public Class update_version
    Private adress As String
    Private Sub update_version_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        adress = My.Application.Info.DirectoryPath
        Try
            If FileIO.FileSystem.FileExists(adress & "\valmezo_update.exe") = True Then
                Try
                    ' Running copies are killed and awaited first so the file is not locked during
                    ' deletion; errors here are swallowed.
                    For Each proccess In System.Diagnostics.Process.GetProcessesByName("valmezo_update")
                        proccess.Kill()
                        proccess.WaitForExit()
                    Next
                Catch

                End Try
                My.Computer.FileSystem.DeleteFile(adress & "\valmezo_update.exe")
            End If
            ' The download URL is read from Form1's text box, and an invalid value throws before
            ' anything is launched.
            My.Computer.Network.DownloadFile(New Uri(Form1.tx_loadsetup.Text), adress & "\valmezo_update.exe")
            Shell(adress & "\valmezo_update.exe")
            Application.Exit()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
