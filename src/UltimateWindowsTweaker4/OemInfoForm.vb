' Lets the user view and edit OEM information values under a registry key in HKEY_LOCAL_MACHINE,
' with the key names supplied by RegistryNames. Load reads each value into a text box, and Apply
' writes the text boxes back as strings along with a DWord flag. Browse picks a logo file, and
' Paint draws the gradient background.
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D

Public Class OemInfoForm
    Private Sub close1_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles close1.Click
        Me.Close()
    End Sub

    Private Sub OEM_Load(ByVal Sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Any failing read, such as the key not opening for writing and returning Nothing, is
        ' skipped, so that text box keeps its designer text and the later lines still run.
        On Error Resume Next
        ' CreateSubKey opens the OEM subkey or creates it if absent, so merely opening the form
        ' can add the subkey; GetValue returns DefaultText when a value is missing.
        manufacturer.Text = My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).GetValue(RegistryNames.Manufacturer(), RegistryNames.DefaultText()) 'Contains the manufacturer of the computer.
        Model.Text = My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).GetValue(RegistryNames.Model(), RegistryNames.DefaultText())
        SupportHours.Text = My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).GetValue(RegistryNames.SupportHours(), RegistryNames.DefaultText())
        SupportPhone.Text = My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).GetValue(RegistryNames.SupportPhone(), RegistryNames.DefaultText())
        SupportURL.Text = My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).GetValue(RegistryNames.SupportUrl(), RegistryNames.DefaultText())
        logotext.Text = My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).GetValue(RegistryNames.Logo(), RegistryNames.DefaultText())
        ' The picture box loads the image from whatever path the logo value held, including the
        ' default text when no logo was set.
        logo.ImageLocation = logotext.Text
    End Sub
    Private Sub apply_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles apply.Click
        ' The flag is written before the text values, so it is set even if a later write fails;
        ' this handler has no error trap, so an exception stops the remaining writes.
        My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).SetValue(RegistryNames.OemFlagName(), RegistryNames.OemFlagValue(), RegistryValueKind.DWord)
        My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).SetValue(RegistryNames.Manufacturer(), manufacturer.Text, RegistryValueKind.String) 'Contains the manufacturer of the computer.
        My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).SetValue(RegistryNames.Model(), Model.Text, RegistryValueKind.String)
        My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).SetValue(RegistryNames.SupportHours(), SupportHours.Text, RegistryValueKind.String)
        My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).SetValue(RegistryNames.SupportPhone(), SupportPhone.Text, RegistryValueKind.String)
        My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).SetValue(RegistryNames.SupportUrl(), SupportURL.Text, RegistryValueKind.String)
        My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey(), True).CreateSubKey(RegistryNames.OemInformationKey()).SetValue(RegistryNames.Logo(), logotext.Text, RegistryValueKind.String)
        ' The main form's tray icon shows the confirmation for 10000 ms, which Windows may clamp
        ' to its own limits.
        My.Forms.MainForm.TrayIcon.ShowBalloonTip(10000, RegistryNames.AppTitle(), RegistryNames.OemAppliedMessage(), ToolTipIcon.Info)
    End Sub
    Private Sub browse_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles browse.Click
        ' The logo path and preview change only when the dialog returns OK, so cancelling leaves
        ' the previous path.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            logotext.Text = OpenFileDialog1.FileName
            logo.ImageLocation = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub OEM_Paint(ByVal Sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint
        ' A new brush is built on every repaint so the gradient fits the current client area, and
        ' Using disposes it afterwards.
        Using brush As New LinearGradientBrush(Me.ClientRectangle, Color.RoyalBlue, Color.DodgerBlue, LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, Me.ClientRectangle)
        End Using
    End Sub


End Class
