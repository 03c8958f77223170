Imports System.Diagnostics.Process
''' <summary>
''' Both actions report only through message boxes and catch their own exceptions, so a caller gets
''' no return value and no exception back from either.
''' </summary>
Public Class Apply1
    Sub CheckForUpdates()
        Try
            If My.Computer.Network.IsAvailable = True Then
                ' The balloon shows for 6000 ms on the main window's tray icon before the blocking
                ' download starts, which may then wait up to 100000 ms.
                App1.NotifyIcon1.ShowBalloonTip(6000, Language.T.UWTCheckForUpdates, Language.T.UWTCheckForUpdatesContext, ToolTipIcon.Info)
                ' This overload overwrites a Version file that an earlier, failed check left behind.
                My.Computer.Network.DownloadFile("http://updates.example/?currentversion", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\UWTNt\Version", "", "", False, 100000, True)
                If My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\UWTNt\Version").Equals(My.Application.Info.Version.ToString) Then
                    MsgBox(Language.T.UWTCheckForUpdatesContext1, MsgBoxStyle.Information)
                Else
                    ' The file is read again here to show the offered version, so the delete must
                    ' come after this.
                    If MsgBox($"{Language.T.UWTCheckForUpdates}{CRLF}{Language.T.UWTCheckForUpdatesContext2}{My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\UWTNt\Version")}{Language.T.UWTCheckForUpdatesContext3}{Environment.NewLine}{Environment.NewLine}{Language.T.UWTCheckForUpdatesContext59}", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                        Start("http://updates.example/?p=126469")
                    End If
                End If
                ' This runs after either branch, so the file is removed whether or not the page
                ' was opened; if an earlier step throws, the delete is skipped and the file stays
                ' until the next check overwrites it.
                My.Computer.FileSystem.DeleteFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\UWTNt\Version")
            Else
                MsgBox($"{Language.T.UWTCheckForUpdates}{CRLF}{Language.T.OpcjeWifi}", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Sub CreateSystemRestorePoint()
        Try
            ' Waits for the command, so the message tells whether the restore point was made.
            Dim checkpoint As Process = Start(New ProcessStartInfo("powershell", $"Checkpoint-Computer -Description {QUOTES}UWT{QUOTES}") With {.UseShellExecute = False, .CreateNoWindow = True})
            checkpoint.WaitForExit()
            ' Only exit code 0 counts as success; any other code shows the failure text.
            If checkpoint.ExitCode = 0 Then
                MsgBox(Language.T.SystemRestore, MsgBoxStyle.Information)
            Else
                MsgBox(Language.T.SystemRestoreFailed, MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
