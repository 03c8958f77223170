<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WEIForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Processor = New System.Windows.Forms.Label()
        Me.Memory = New System.Windows.Forms.Label()
        Me.DesktopGraphics = New System.Windows.Forms.Label()
        Me.Graphics = New System.Windows.Forms.Label()
        Me.PrimaryHardDrive = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.baseScore = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(28, 70)
        Me.Label1.Name = RegistryNames.VU()
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = RegistryNames.wy()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 102)
        Me.Label2.Name = RegistryNames.SQ()
        Me.Label2.Size = New System.Drawing.Size(107, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = RegistryNames.wZ()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(28, 134)
        Me.Label3.Name = RegistryNames.rW()
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = RegistryNames.wza()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(28, 166)
        Me.Label4.Name = RegistryNames.ql()
        Me.Label4.Size = New System.Drawing.Size(65, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = RegistryNames.XA()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(28, 198)
        Me.Label5.Name = RegistryNames.wi()
        Me.Label5.Size = New System.Drawing.Size(132, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = RegistryNames.Xaa()
        '
        'Processor
        '
        Me.Processor.AutoSize = True
        Me.Processor.BackColor = System.Drawing.Color.Transparent
        Me.Processor.ForeColor = System.Drawing.Color.White
        Me.Processor.Location = New System.Drawing.Point(230, 70)
        Me.Processor.Name = RegistryNames.XBa()
        Me.Processor.Size = New System.Drawing.Size(55, 17)
        Me.Processor.TabIndex = 0
        Me.Processor.Text = RegistryNames.Xb()
        '
        'Memory
        '
        Me.Memory.AutoSize = True
        Me.Memory.BackColor = System.Drawing.Color.Transparent
        Me.Memory.ForeColor = System.Drawing.Color.White
        Me.Memory.Location = New System.Drawing.Point(230, 102)
        Me.Memory.Name = RegistryNames.XC()
        Me.Memory.Size = New System.Drawing.Size(55, 17)
        Me.Memory.TabIndex = 0
        Me.Memory.Text = RegistryNames.Xb()
        '
        'DesktopGraphics
        '
        Me.DesktopGraphics.AutoSize = True
        Me.DesktopGraphics.BackColor = System.Drawing.Color.Transparent
        Me.DesktopGraphics.ForeColor = System.Drawing.Color.White
        Me.DesktopGraphics.Location = New System.Drawing.Point(230, 134)
        Me.DesktopGraphics.Name = RegistryNames.Xca()
        Me.DesktopGraphics.Size = New System.Drawing.Size(55, 17)
        Me.DesktopGraphics.TabIndex = 0
        Me.DesktopGraphics.Text = RegistryNames.Xb()
        '
        'Graphics
        '
        Me.Graphics.AutoSize = True
        Me.Graphics.BackColor = System.Drawing.Color.Transparent
        Me.Graphics.ForeColor = System.Drawing.Color.White
        Me.Graphics.Location = New System.Drawing.Point(230, 166)
        Me.Graphics.Name = RegistryNames.XD()
        Me.Graphics.Size = New System.Drawing.Size(55, 17)
        Me.Graphics.TabIndex = 0
        Me.Graphics.Text = RegistryNames.Xb()
        '
        'PrimaryHardDrive
        '
        Me.PrimaryHardDrive.AutoSize = True
        Me.PrimaryHardDrive.BackColor = System.Drawing.Color.Transparent
        Me.PrimaryHardDrive.ForeColor = System.Drawing.Color.White
        Me.PrimaryHardDrive.Location = New System.Drawing.Point(230, 198)
        Me.PrimaryHardDrive.Name = RegistryNames.Xda()
        Me.PrimaryHardDrive.Size = New System.Drawing.Size(55, 17)
        Me.PrimaryHardDrive.TabIndex = 0
        Me.PrimaryHardDrive.Text = RegistryNames.Xb()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(28, 276)
        Me.Label6.Name = RegistryNames.pr()
        Me.Label6.Size = New System.Drawing.Size(96, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = RegistryNames.XE()
        '
        'baseScore
        '
        Me.baseScore.AutoSize = True
        Me.baseScore.BackColor = System.Drawing.Color.Transparent
        Me.baseScore.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baseScore.ForeColor = System.Drawing.Color.White
        Me.baseScore.Location = New System.Drawing.Point(305, 134)
        Me.baseScore.Name = RegistryNames.Xea()
        Me.baseScore.Size = New System.Drawing.Size(95, 17)
        Me.baseScore.TabIndex = 2
        Me.baseScore.Text = RegistryNames.XF()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(28, 235)
        Me.Label7.Name = RegistryNames.pNa()
        Me.Label7.Size = New System.Drawing.Size(293, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = RegistryNames.Xfa()
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font(RegistryNames.Pn(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(13, 7)
        Me.Label8.Name = RegistryNames.qn()
        Me.Label8.Size = New System.Drawing.Size(452, 44)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = RegistryNames.XG()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(326, 265)
        Me.Button1.Name = RegistryNames.Wp()
        Me.Button1.Size = New System.Drawing.Size(134, 38)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = RegistryNames.NN()
        Me.Button1.UseVisualStyleBackColor = False
        '
        'WEIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(477, 313)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.baseScore)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PrimaryHardDrive)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Graphics)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DesktopGraphics)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Memory)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Processor)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font(RegistryNames.Na(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = RegistryNames.Xga()
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = RegistryNames.XH()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Processor As System.Windows.Forms.Label
    Friend WithEvents Memory As System.Windows.Forms.Label
    Friend WithEvents DesktopGraphics As System.Windows.Forms.Label
    Friend WithEvents Graphics As System.Windows.Forms.Label
    Friend WithEvents PrimaryHardDrive As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents baseScore As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
