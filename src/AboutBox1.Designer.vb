<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AboutBox1
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox1))
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.pbAbout = New System.Windows.Forms.PictureBox()
        Me.llblOfficial = New System.Windows.Forms.LinkLabel()
        Me.llblEmail = New System.Windows.Forms.LinkLabel()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblURL = New System.Windows.Forms.Label()
        Me.rtbLicense = New System.Windows.Forms.RichTextBox()
        Me.lblLicenseInfo = New System.Windows.Forms.Label()
        Me.panelAbout = New System.Windows.Forms.Panel()
        CType(Me.pbAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelAbout.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelProductName
        '
        Me.LabelProductName.AutoSize = True
        Me.LabelProductName.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelProductName.Location = New System.Drawing.Point(168, 3)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(239, 47)
        Me.LabelProductName.TabIndex = 1
        Me.LabelProductName.Text = "JollyHangman"
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelVersion.Location = New System.Drawing.Point(171, 50)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(117, 25)
        Me.LabelVersion.TabIndex = 1
        Me.LabelVersion.Text = "Версия 0.0.0"
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSize = True
        Me.LabelCopyright.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelCopyright.Location = New System.Drawing.Point(172, 85)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(304, 21)
        Me.LabelCopyright.TabIndex = 1
        Me.LabelCopyright.Text = "Copyright © 2015-2021 Eldenex Oblabex"
        '
        'pbAbout
        '
        Me.pbAbout.BackgroundImage = My.Resources.Resources.jollyhangman_logo_190
        Me.pbAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbAbout.Location = New System.Drawing.Point(12, 15)
        Me.pbAbout.Name = "pbAbout"
        Me.pbAbout.Size = New System.Drawing.Size(150, 150)
        Me.pbAbout.TabIndex = 2
        Me.pbAbout.TabStop = False
        '
        'llblOfficial
        '
        Me.llblOfficial.AutoSize = True
        Me.llblOfficial.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.llblOfficial.Location = New System.Drawing.Point(232, 116)
        Me.llblOfficial.Name = "llblOfficial"
        Me.llblOfficial.Size = New System.Drawing.Size(148, 20)
        Me.llblOfficial.TabIndex = 3
        Me.llblOfficial.TabStop = True
        Me.llblOfficial.Text = "https://author-site.example"
        '
        'llblEmail
        '
        Me.llblEmail.AutoSize = True
        Me.llblEmail.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.llblEmail.Location = New System.Drawing.Point(232, 145)
        Me.llblEmail.Name = "llblEmail"
        Me.llblEmail.Size = New System.Drawing.Size(157, 20)
        Me.llblEmail.TabIndex = 3
        Me.llblEmail.TabStop = True
        Me.llblEmail.Text = "author@author-site.example"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(172, 145)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(56, 20)
        Me.lblEmail.TabIndex = 4
        Me.lblEmail.Text = "E-mail:"
        '
        'lblURL
        '
        Me.lblURL.AutoSize = True
        Me.lblURL.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblURL.Location = New System.Drawing.Point(172, 116)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Size = New System.Drawing.Size(40, 20)
        Me.lblURL.TabIndex = 4
        Me.lblURL.Text = "URL:"
        '
        'rtbLicense
        '
        Me.rtbLicense.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbLicense.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rtbLicense.Location = New System.Drawing.Point(12, 226)
        Me.rtbLicense.Name = "rtbLicense"
        Me.rtbLicense.Size = New System.Drawing.Size(522, 155)
        Me.rtbLicense.TabIndex = 5
        Me.rtbLicense.Text = ""
        '
        'lblLicenseInfo
        '
        Me.lblLicenseInfo.AutoSize = True
        Me.lblLicenseInfo.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblLicenseInfo.Location = New System.Drawing.Point(8, 194)
        Me.lblLicenseInfo.Name = "lblLicenseInfo"
        Me.lblLicenseInfo.Size = New System.Drawing.Size(78, 20)
        Me.lblLicenseInfo.TabIndex = 4
        Me.lblLicenseInfo.Text = "Лицензия"
        '
        'panelAbout
        '
        Me.panelAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.panelAbout.Controls.Add(Me.pbAbout)
        Me.panelAbout.Controls.Add(Me.LabelProductName)
        Me.panelAbout.Controls.Add(Me.lblURL)
        Me.panelAbout.Controls.Add(Me.LabelVersion)
        Me.panelAbout.Controls.Add(Me.llblOfficial)
        Me.panelAbout.Controls.Add(Me.lblEmail)
        Me.panelAbout.Controls.Add(Me.llblEmail)
        Me.panelAbout.Controls.Add(Me.LabelCopyright)
        Me.panelAbout.Location = New System.Drawing.Point(0, 0)
        Me.panelAbout.Name = "panelAbout"
        Me.panelAbout.Size = New System.Drawing.Size(534, 181)
        Me.panelAbout.TabIndex = 6
        '
        'AboutBox1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(534, 383)
        Me.Controls.Add(Me.panelAbout)
        Me.Controls.Add(Me.rtbLicense)
        Me.Controls.Add(Me.lblLicenseInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox1"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "О программе JollyHangman"
        CType(Me.pbAbout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelAbout.ResumeLayout(False)
        Me.panelAbout.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelProductName As Label
    Friend WithEvents LabelVersion As Label
    Friend WithEvents LabelCopyright As Label
    Friend WithEvents pbAbout As PictureBox
    Friend WithEvents llblOfficial As LinkLabel
    Friend WithEvents llblEmail As LinkLabel
    Friend WithEvents lblEmail As Label
    Friend WithEvents lblURL As Label
    Friend WithEvents rtbLicense As RichTextBox
    Friend WithEvents lblLicenseInfo As Label
    Friend WithEvents panelAbout As Panel
End Class
