Imports System.Reflection

''' <summary>
''' Drives the program as a user does: opens the main window the way My.Forms creates it, clicks
''' links and buttons, answers the message boxes that handlers show and records their texts.
''' </summary>
Module Harness
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The folder that the next folder browser is answered with.</summary>
    Public ChosenFolder As String
    Private WithEvents Answerer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Marks the first-run notice as shown, as the program itself does after the first start.
    ''' </summary>
    Sub SkipFirstRunNotice()
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextL0(), True).SetValue(RegistryNames.TextM1(), 0)
    End Sub

    Function OpenMainWindow() As App1
        Answerer.Start()
        Dim main As App1 = Ultimate_Windows_Tweaker_4.My.MyProject.Forms.App1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the page's tab. Under Mono a page that stayed selected while the others were
    ''' removed is not shown again until another page was selected, so one is selected first.
    ''' </summary>
    Sub SelectPage(main As App1, page As TabPage)
        main.TabControl1.SelectedTab = main.TabControl1.TabPages.Cast(Of TabPage)().FirstOrDefault(Function(p) p IsNot page)
        main.TabControl1.SelectedTab = page
        Application.DoEvents()
    End Sub

    Sub Click(button As Button)
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Waits until the condition holds, letting the window handle its messages meanwhile.
    ''' </summary>
    Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Sub CloseAll()
        Answers.Clear()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
            f.Dispose()
        Next
        Application.DoEvents()
        Messages.Clear()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible).ToList()
            Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
            If TypeOf owner Is FolderBrowserDialog AndAlso ChosenFolder IsNot Nothing Then
                GetType(FolderBrowserDialog).GetField("selectedPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(owner, ChosenFolder)
                f.DialogResult = DialogResult.OK
            End If
        Next
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible).ToList()
            SyncLock Messages
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            End SyncLock
            f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
        Next
    End Sub
End Module
