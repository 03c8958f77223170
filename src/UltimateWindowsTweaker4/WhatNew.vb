''' <summary>
''' Shows the bundled changelog text in a window that closes on its button and can be dragged by
''' pressing and moving the mouse over either the form or the changelog control, with both sets of
''' handlers sharing one drag flag and cursor offset.
''' </summary>
Public Class WhatNew
    Dim isDragging As Boolean
    Dim XOff As Integer
    Dim YOff As Integer
    Private Sub WhatNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ChangeLog.Text = My.Resources.Changelog
        ' Focus goes to the button rather than the changelog, so keyboard input lands on the close
        ' button first.
        Button1.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub WhatNew_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        isDragging = False
    End Sub

    Private Sub WhatNew_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If isDragging = True Then
            Me.Top = Cursor.Position.Y - YOff
            Me.Left = Cursor.Position.X - XOff
        End If
    End Sub

    Private Sub WhatNew_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        isDragging = True
        ' Offsets use screen coordinates on both sides, so with XOff 200 a later cursor at 520
        ' puts Left at 320.
        XOff = Cursor.Position.X - Me.Left
        YOff = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub ChangeLog_MouseDown(sender As Object, e As MouseEventArgs) Handles ChangeLog.MouseDown
        isDragging = True
        XOff = Cursor.Position.X - Me.Left
        YOff = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub ChangeLog_MouseMove(sender As Object, e As MouseEventArgs) Handles ChangeLog.MouseMove
        If isDragging = True Then
            Me.Top = Cursor.Position.Y - YOff
            Me.Left = Cursor.Position.X - XOff
        End If
    End Sub

    Private Sub ChangeLog_MouseUp(sender As Object, e As MouseEventArgs) Handles ChangeLog.MouseUp
        isDragging = False
    End Sub
End Class
