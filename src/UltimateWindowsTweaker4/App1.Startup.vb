' Sets up the main form and holds its startup helpers. The constructor finds a chain of three
' nested windows, works out the system drive root and builds the form before any handler runs. The
' other members work one at a time: closing the form checks and resets a per-user registry flag,
' and one loader fills WeiLabel from XML files on the system drive. Two helpers flip a single bit
' in a binary registry value, one removes tab pages, and one writes an embedded resource to disk.
Imports System.IO
Imports System.Reflection

Partial Public Class App1
    Inherits Form



    Public Sub New()
        Me._selectedTabIndex = 15
        ' Each FindWindowEx call searches the children of the handle found just before it, so the
        ' third handle is only found if the first two were.
        Me.FirstWindowHandle = FindWindowEx(Nothing, Nothing, RegistryNames.B(), Nothing)
        Me.SecondWindowHandle = FindWindowEx(FirstWindowHandle, Nothing, RegistryNames.ba(), Nothing)
        Me.ThirdWindowHandle = FindWindowEx(SecondWindowHandle, Nothing, RegistryNames.C(), Nothing)
        ' Mid keeps only the drive root of the system folder, so "C:\Windows\system32" gives
        ' "C:\", and an empty system folder (under Mono) gives an empty string.
        Me._installDirectory = Mid(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3)
        Me.RegistryValueName = RegistryNames.cg()
        Me._openFileDialog = New OpenFileDialog
        InitializeComponent()
        ' JoinControls runs after InitializeComponent, once the designer's controls exist.
        JoinControls()
    End Sub

    Private Sub HandleFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' GetValue falls back to 0 when the value is absent, and CreateSubKey opens the subkey or
        ' makes it, so a first run takes the Else branch.
        If My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.D(), True).CreateSubKey(RegistryNames.db()).GetValue(RegistryNames.E(), 0) = 1 Then
            MsgBox(RegistryNames.em(), MsgBoxStyle.Information)
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.D(), True).CreateSubKey(RegistryNames.db()).SetValue(RegistryNames.E(), 0)
        Else
            ' Both branches leave the value at 0, so the message shows at most once for each time
            ' the value is set to 1.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.D(), True).CreateSubKey(RegistryNames.db()).SetValue(RegistryNames.E(), 0)
        End If
    End Sub
    Private Sub LoadWeiBaseScore()
        Dim fileCount As Integer = 0

        Try
            ' Each matching file overwrites WeiLabel, so the last file listed decides the text.
            For Each Sub1File In Directory.GetFiles(Me._installDirectory & RegistryNames.F(), RegistryNames.fab(), SearchOption.TopDirectoryOnly)
                fileCount += 1
                Dim newDoc As XDocument = XDocument.Load(Sub1File, LoadOptions.SetBaseUri)
                Dim result1 = (From x In newDoc.Descendants(XName.Get(RegistryNames.Ga(), RegistryNames.g()))
                Select CStr(x.Attribute("value"))).FirstOrDefault()
                WeiLabel.Text = result1 + RegistryNames.H()
            Next

            ' An Integer compared with Nothing is compared with 0, so the second file pattern is
            ' tried only when the first matched no files.
            If fileCount = Nothing Then

                For Each Sub1File In Directory.GetFiles(Me._installDirectory & RegistryNames.F(), RegistryNames.ha(), SearchOption.TopDirectoryOnly)
                    fileCount = Nothing
                    Dim newDoc As XDocument = XDocument.Load(Sub1File, LoadOptions.SetBaseUri)
                    Dim result2 = (From x In newDoc.Descendants(XName.Get(RegistryNames.Ga(), RegistryNames.g()))
                    Select CStr(x.Attribute("value"))).FirstOrDefault()
                    WeiLabel.Text = result2 + RegistryNames.H()
                Next

            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ClearRegistryFlag()

        Dim keyName = RegistryNames.I()
        Dim valueName = RegistryNames.iab()
        Dim data = CType(My.Computer.Registry.GetValue(keyName, valueName, Nothing), Byte())
        ' Clears only bit 1 of the fifth byte and keeps the others, so &H26 becomes &H24.
        data(4) = CByte(data(4) And Not &H2)
        My.Computer.Registry.SetValue(RegistryNames.I(), RegistryNames.iab(), data)

    End Sub

    Private Sub SetRegistryFlag()

        Dim keyName = RegistryNames.I()
        Dim valueName = RegistryNames.iab()
        Dim data = CType(My.Computer.Registry.GetValue(keyName, valueName, Nothing), Byte())
        ' Sets only bit 1 of the fifth byte, so &H24 becomes &H26 and a byte that already has the
        ' bit stays the same.
        data(4) = CByte(data(4) Or &H2)
        My.Computer.Registry.SetValue(RegistryNames.I(), RegistryNames.iab(), data)

    End Sub

    Public Sub RemoveTab()


        TabControl1.TabPages.Remove(SysInfoPage)
        TabControl1.TabPages.Remove(UserAccountsPage)
        TabControl1.TabPages.Remove(TaskbarPage)
        TabControl1.TabPages.Remove(SecurityPage)
        TabControl1.TabPages.Remove(PerformanceTab)
        TabControl1.TabPages.Remove(FileExplorerTab)
        TabControl1.TabPages.Remove(AdditionalTab)
        TabControl1.TabPages.Remove(AboutPage)
        TabControl1.TabPages.Remove(UniversalUiTab)
        TabControl1.TabPages.Remove(InternetExplorerTab)
        TabControl1.TabPages.Remove(DesktopContextMenuTab)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(ThisPcTabPage)
        TabControl1.TabPages.Remove(Windows10TabPage)
        TabControl1.TabPages.Remove(UniversalAppsTabPage)
        TabControl1.TabPages.Remove(FileExplorerTabPage)
        TabControl1.TabPages.Remove(OtherContextMenus)
        TabControl1.TabPages.Remove(PrivacyTab)
        TabControl1.TabPages.Remove(TroubleshootUWT)

    End Sub
    Public Sub SaveToDisk(ByVal resourceName As String, ByVal fileName As String)
        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        For Each resource As String In asm.GetManifestResourceNames()
            ' The match is case-insensitive and by substring, so any resource whose name contains
            ' resourceName qualifies.
            If resource.ToLower().IndexOf(resourceName.ToLower()) <> -1 Then
                Using input As Stream = asm.GetManifestResourceStream(resource)

                    If input IsNot Nothing Then
                        Using reader = New BinaryReader(input)
                            Dim data As Byte() = reader.ReadBytes(CType(input.Length, Integer))
                            ' FileMode.Create replaces an existing file, and its whole content
                            ' comes from the single ReadBytes call.
                            Using output As New FileStream(fileName, FileMode.Create)
                                Using writer As New BinaryWriter(output)
                                    writer.Write(data)
                                End Using
                            End Using
                        End Using
                    End If
                End Using
                ' Only the first matching resource is used, even when its stream is Nothing, and
                ' when no name matches no file is written.
                Exit For
            End If
        Next
    End Sub

End Class
