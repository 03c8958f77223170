<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WhatNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ChangeLog = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(605, 13)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = RegistryNames.Wp()
        Me.Button1.Size = New System.Drawing.Size(32, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = RegistryNames.wD()
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ChangeLog
        '
        Me.ChangeLog.BackColor = System.Drawing.SystemColors.Control
        Me.ChangeLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChangeLog.Location = New System.Drawing.Point(23, 66)
        Me.ChangeLog.Name = RegistryNames.wT()
        Me.ChangeLog.ReadOnly = True
        Me.ChangeLog.Size = New System.Drawing.Size(614, 376)
        Me.ChangeLog.TabIndex = 2
        Me.ChangeLog.Text = RegistryNames.g()
        Me.ChangeLog.ZoomFactor = 1.2!
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(RegistryNames.NX(), 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 13)
        Me.Label1.Name = RegistryNames.VU()
        Me.Label1.Size = New System.Drawing.Size(149, 37)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = RegistryNames.wta()
        '
        'WhatNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 453)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChangeLog)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = RegistryNames.wU()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = RegistryNames.wU()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ChangeLog As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
