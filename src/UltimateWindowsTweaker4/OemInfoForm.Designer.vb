<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OemInfoForm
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.manufacturer = New System.Windows.Forms.TextBox
        Me.Model = New System.Windows.Forms.TextBox
        Me.SupportURL = New System.Windows.Forms.TextBox
        Me.SupportPhone = New System.Windows.Forms.TextBox
        Me.SupportHours = New System.Windows.Forms.TextBox
        Me.logotext = New System.Windows.Forms.TextBox
        Me.logo = New System.Windows.Forms.PictureBox
        Me.browse = New System.Windows.Forms.Button
        Me.apply = New System.Windows.Forms.Button
        Me.close1 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 17)
        Me.Label1.Name = RegistryNames.Label1Name()
        Me.Label1.Size = New System.Drawing.Size(79, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = RegistryNames.Manufacturer()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(11, 47)
        Me.Label2.Name = RegistryNames.Label2Name()
        Me.Label2.Size = New System.Drawing.Size(41, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = RegistryNames.Model()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(11, 76)
        Me.Label3.Name = RegistryNames.Label3Name()
        Me.Label3.Size = New System.Drawing.Size(73, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = RegistryNames.SupportUrlCaption()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(11, 105)
        Me.Label4.Name = RegistryNames.Label4Name()
        Me.Label4.Size = New System.Drawing.Size(86, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = RegistryNames.SupportPhoneCaption()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(11, 134)
        Me.Label5.Name = RegistryNames.Label5Name()
        Me.Label5.Size = New System.Drawing.Size(84, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = RegistryNames.SupportHoursCaption()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(11, 192)
        Me.Label6.Name = RegistryNames.Label6Name()
        Me.Label6.Size = New System.Drawing.Size(34, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = RegistryNames.Logo()
        '
        'manufacturer
        '
        Me.manufacturer.Location = New System.Drawing.Point(188, 15)
        Me.manufacturer.Name = RegistryNames.ManufacturerBoxName()
        Me.manufacturer.Size = New System.Drawing.Size(182, 23)
        Me.manufacturer.TabIndex = 1
        '
        'Model
        '
        Me.Model.Location = New System.Drawing.Point(188, 44)
        Me.Model.Name = RegistryNames.Model()
        Me.Model.Size = New System.Drawing.Size(182, 23)
        Me.Model.TabIndex = 1
        '
        'SupportURL
        '
        Me.SupportURL.Location = New System.Drawing.Point(188, 73)
        Me.SupportURL.Name = RegistryNames.SupportUrl()
        Me.SupportURL.Size = New System.Drawing.Size(182, 23)
        Me.SupportURL.TabIndex = 1
        '
        'SupportPhone
        '
        Me.SupportPhone.Location = New System.Drawing.Point(188, 102)
        Me.SupportPhone.Name = RegistryNames.SupportPhone()
        Me.SupportPhone.Size = New System.Drawing.Size(182, 23)
        Me.SupportPhone.TabIndex = 1
        '
        'SupportHours
        '
        Me.SupportHours.Location = New System.Drawing.Point(188, 131)
        Me.SupportHours.Name = RegistryNames.SupportHours()
        Me.SupportHours.Size = New System.Drawing.Size(182, 23)
        Me.SupportHours.TabIndex = 1
        '
        'logotext
        '
        Me.logotext.Enabled = False
        Me.logotext.Location = New System.Drawing.Point(76, 189)
        Me.logotext.Name = RegistryNames.LogoTextName()
        Me.logotext.Size = New System.Drawing.Size(202, 23)
        Me.logotext.TabIndex = 1
        '
        'logo
        '
        Me.logo.BackColor = System.Drawing.Color.Transparent
        Me.logo.Location = New System.Drawing.Point(28, 232)
        Me.logo.Name = RegistryNames.LogoName()
        Me.logo.Size = New System.Drawing.Size(109, 109)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo.TabIndex = 2
        Me.logo.TabStop = False
        '
        'browse
        '
        Me.browse.AutoSize = True
        Me.browse.BackColor = System.Drawing.Color.Transparent
        Me.browse.FlatAppearance.MouseDownBackColor = System.Drawing.Color.RoyalBlue
        Me.browse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.browse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.browse.Location = New System.Drawing.Point(293, 188)
        Me.browse.Name = RegistryNames.BrowseName()
        Me.browse.Size = New System.Drawing.Size(77, 27)
        Me.browse.TabIndex = 3
        Me.browse.Text = RegistryNames.BrowseText()
        Me.browse.UseVisualStyleBackColor = False
        '
        'apply
        '
        Me.apply.AutoSize = True
        Me.apply.BackColor = System.Drawing.Color.Transparent
        Me.apply.FlatAppearance.MouseDownBackColor = System.Drawing.Color.RoyalBlue
        Me.apply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.apply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.apply.Location = New System.Drawing.Point(277, 245)
        Me.apply.Name = RegistryNames.ApplyName()
        Me.apply.Size = New System.Drawing.Size(80, 33)
        Me.apply.TabIndex = 3
        Me.apply.Text = RegistryNames.ApplyText()
        Me.apply.UseVisualStyleBackColor = False
        '
        'close1
        '
        Me.close1.AutoSize = True
        Me.close1.BackColor = System.Drawing.Color.Transparent
        Me.close1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.RoyalBlue
        Me.close1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.close1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.close1.Location = New System.Drawing.Point(277, 283)
        Me.close1.Name = RegistryNames.Close1Name()
        Me.close1.Size = New System.Drawing.Size(80, 33)
        Me.close1.TabIndex = 3
        Me.close1.Text = RegistryNames.CloseText()
        Me.close1.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = RegistryNames.ImageFilter()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font(RegistryNames.FontName(), 7.0!, System.Drawing.FontStyle.Italic)
        Me.Label7.Location = New System.Drawing.Point(49, 347)
        Me.Label7.Name = RegistryNames.Label7Name()
        Me.Label7.Size = New System.Drawing.Size(293, 12)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = RegistryNames.Label7Text()
        '
        'OemInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.ClientSize = New System.Drawing.Size(381, 371)
        Me.Controls.Add(Me.close1)
        Me.Controls.Add(Me.apply)
        Me.Controls.Add(Me.browse)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.logotext)
        Me.Controls.Add(Me.SupportHours)
        Me.Controls.Add(Me.SupportPhone)
        Me.Controls.Add(Me.SupportURL)
        Me.Controls.Add(Me.Model)
        Me.Controls.Add(Me.manufacturer)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font(RegistryNames.FontName(), 8.830189!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = RegistryNames.OemFormName()
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = RegistryNames.OemFormTitle()
        Me.TopMost = True
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents manufacturer As System.Windows.Forms.TextBox
    Friend WithEvents Model As System.Windows.Forms.TextBox
    Friend WithEvents SupportURL As System.Windows.Forms.TextBox
    Friend WithEvents SupportPhone As System.Windows.Forms.TextBox
    Friend WithEvents SupportHours As System.Windows.Forms.TextBox
    Friend WithEvents logotext As System.Windows.Forms.TextBox
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents browse As System.Windows.Forms.Button
    Friend WithEvents apply As System.Windows.Forms.Button
    Friend WithEvents close1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
