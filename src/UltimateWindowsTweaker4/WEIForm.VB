Imports System.IO
Imports System.Drawing.Drawing2D

Public Class WEIForm

    Private Sub WEIForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowLatestAssessment()
    End Sub

    Private Sub WEIForm_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim backBrush As LinearGradientBrush = _
            New LinearGradientBrush(Me.ClientRectangle, Color.RoyalBlue, _
                                    Color.DodgerBlue, LinearGradientMode.ForwardDiagonal)
        e.Graphics.FillRectangle(backBrush, Me.ClientRectangle)
    End Sub

    Function ShowLatestAssessment()
        On Error Resume Next

        Dim mainPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Windows) + RegistryNames.Xha()

        Dim files As FileInfo() = (New DirectoryInfo(mainPath)).GetFiles(RegistryNames.XI())

        Dim query As IOrderedEnumerable(Of FileInfo) = (From filename As FileInfo In files
                                                        Order By filename.LastWriteTime Descending)

        If query.Count = 0 Then
            Return Nothing
        End If

        Dim latest As FileInfo = query.First()
        Label6.Text = RegistryNames.Xia() + latest.CreationTime.ToString()

        Dim xmlFile As XDocument = XDocument.Load(latest.FullName)

        Dim ramSearchTerm As XElement = xmlFile.Descendants(RegistryNames.Xja()).First()

        Memory.Text = ramSearchTerm.Value

        Dim cpuSearchTerm As XElement = xmlFile.Descendants(RegistryNames.XK()).First()

        Processor.Text = cpuSearchTerm.Value

        Dim graphSearchTerm As XElement = xmlFile.Descendants(RegistryNames.Xka()).First()

        Graphics.Text = graphSearchTerm.Value

        Dim hdSearchTerm As XElement = xmlFile.Descendants(RegistryNames.XL()).First()

        PrimaryHardDrive.Text = hdSearchTerm.Value

        Dim graph1SearchTerm As XElement = xmlFile.Descendants(RegistryNames.Xla()).First()

        DesktopGraphics.Text = graph1SearchTerm.Value

        Dim cpu As Double = CDbl(Processor.Text)
        Dim ram As Double = CDbl(Memory.Text)
        Dim graphicsScore As Double = CDbl(Graphics.Text)
        Dim hardDriveScore As Double = CDbl(PrimaryHardDrive.Text)
        Dim desktopGraphicsScore As Double = CDbl(DesktopGraphics.Text)

        Dim nums As New List(Of Double)
        nums.Add(cpu)
        nums.Add(ram)
        nums.Add(graphicsScore)
        nums.Add(hardDriveScore)
        nums.Add(desktopGraphicsScore)
        nums.Sort()

        If nums.Item(0) = cpu Then
            baseScore.Location = New Point(Processor.Location.X + Processor.Size.Width + 5, Processor.Location.Y)
        ElseIf nums.Item(0) = ram Then
            baseScore.Location = New Point(Memory.Location.X + Memory.Size.Width + 5, Memory.Location.Y)
        ElseIf nums.Item(0) = graphicsScore Then
            baseScore.Location = New Point(Graphics.Location.X + Graphics.Size.Width + 5, Graphics.Location.Y)
        ElseIf nums.Item(0) = hardDriveScore Then
            baseScore.Location = New Point(PrimaryHardDrive.Location.X + PrimaryHardDrive.Size.Width + 5, PrimaryHardDrive.Location.Y)
        ElseIf nums.Item(0) = desktopGraphicsScore Then
            baseScore.Location = New Point(DesktopGraphics.Location.X + DesktopGraphics.Size.Width + 5, DesktopGraphics.Location.Y)
        End If
        baseScore.Text = RegistryNames.XM()

    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim powerStatus As PowerLineStatus = SystemInformation.PowerStatus.PowerLineStatus

        If powerStatus = PowerLineStatus.Online Then
            Shell(RegistryNames.HO(), vbNormalFocus, True, -1)
            ShowLatestAssessment()
        Else
            MsgBox(RegistryNames.Hoa(), MsgBoxStyle.Exclamation, RegistryNames.HP())
        End If

    End Sub

End Class
