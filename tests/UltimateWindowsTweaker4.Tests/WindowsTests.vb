''' <summary>
''' Jobs 12 and 14: the Windows Experience Index and changelog windows.
''' </summary>
Public Class WindowsTests
    ''' <summary>
    ''' Polls until an open form of type T exists, then returns the first such form in OpenForms
    ''' order, so this relies on only one being open.
    ''' </summary>
    Private Shared Function OpenedWindow(Of T As Form)() As T
        WaitFor(Function() Application.OpenForms.OfType(Of T)().Any())
        Return Application.OpenForms.OfType(Of T)().First()
    End Function

    Public Sub TestWeiWindowShowsTheNewestScoresAndMarksTheLowest()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        SelectPage(main, main.SysInfo)
        Click(main.viewWEI)
        Dim wei = OpenedWindow(Of WEIForm)()
        Check(wei.Memory.Text = "7.2" AndAlso wei.Processor.Text = "7.8" AndAlso wei.Graphics.Text = "5.9" AndAlso wei.PrimaryHardDrive.Text = "8.1" AndAlso wei.DesktopGraphics.Text = "6.4", "the sub-scores come from WinSAT's file")
        Check(wei.baseScore.Text = RegistryNames.XM(), "the base score is shown")
        ' Of the five sub-scores (7.2, 7.8, 5.9, 8.1, 6.4), Graphics at 5.9 is the lowest, so the
        ' base score must share its row and sit to its right.
        Check(wei.baseScore.Location.Y = wei.Graphics.Location.Y AndAlso wei.baseScore.Location.X > wei.Graphics.Location.X, "the base score stands beside the lowest sub-score")
    End Sub

    Public Sub TestChangelogWindowShowsTheProgramsChangelog()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ClickLink(main.sideabout)
        ' The side link is clicked before the About page is selected, and only then is the
        ' changelog link clicked.
        SelectPage(main, main.About)
        ClickLink(main.LinkLabel7)
        Dim window = OpenedWindow(Of WhatNew)()
        Check(window.ChangeLog.Text.StartsWith("What's new"), "the changelog comes from the program's resources")
    End Sub
End Class
