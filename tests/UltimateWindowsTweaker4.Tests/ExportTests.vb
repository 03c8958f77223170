''' <summary>
''' Job 7: Export writes the form's state to a settings file beside the chosen folder.
''' </summary>
Public Class ExportTests
    Public Sub TestExportWritesEachOptionsStateToAFile()
        SkipFirstRunNotice()
        ' The folder name includes a new GUID, so the file pattern below matches only this run's
        ' export.
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "export" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim main = OpenMainWindow()
        main.ClockForever.Checked = True
        main.DeletePageFile.Checked = False
        ' The tabs are removed and re-added before ComboBox2 is cleared and the Additional page is
        ' selected.
        main.RemoveTab()
        main.AddTab()
        ' SelectedIndex -1 leaves the list with nothing chosen. The check expects such a list to
        ' be written as its bare key with no value.
        main.ComboBox2.SelectedIndex = -1
        ClickLink(main.sideadditional)
        SelectPage(main, main.Additional)
        ChosenFolder = folder
        Click(main.Export)
        ChosenFolder = Nothing
        ' The export is looked for in the folder's parent, named from the folder's own name plus
        ' the prefix and extension. Exactly one match is required.
        Dim exported = Directory.GetFiles(Path.GetDirectoryName(folder), Path.GetFileName(folder) & RegistryNames.ExportFileNamePrefix() & "*" & RegistryNames.ExportFileExtension())
        Check(exported.Length = 1, "one settings file is written beside the chosen folder")
        Dim lines = File.ReadAllLines(exported(0))
        Check(lines(0).StartsWith(RegistryNames.ExportFileHeader()), "the file starts with its header")
        Check(lines.Contains(RegistryNames.ClockForeverOn()) AndAlso Not lines.Contains(RegistryNames.ClockForeverOff()), "a checked option is written as on")
        Check(lines.Contains(RegistryNames.DeletePageFileOff()), "an unchecked option is written as off")
        Check(lines.Contains(RegistryNames.SecondComboBoxKey()), "a list with nothing chosen is written empty")
        ' The recorded message must be the completion text followed directly by the exported
        ' file's full path.
        Check(Messages.Contains(RegistryNames.ExportCompletedMessage() & exported(0)), "the user is told where the file is")
    End Sub
End Class
