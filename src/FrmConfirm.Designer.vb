<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfirm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.btnOK = New JollyHangman.ButtonChrome()
        Me.btnCancel = New JollyHangman.ButtonChrome()
        Me.lblConfirm3 = New System.Windows.Forms.Label()
        Me.lblConfirm2 = New System.Windows.Forms.Label()
        Me.lblConfirm1 = New System.Windows.Forms.Label()
        Me.pbConfirm = New System.Windows.Forms.PictureBox()
        Me.pbConfirm2 = New System.Windows.Forms.PictureBox()
        Me.llblToExportImport = New System.Windows.Forms.LinkLabel()
        CType(Me.pbConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbConfirm2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(122, 246)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(61, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "ОК"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(251, 246)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(55, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Отмена"
        '
        'btnOK
        '
        Me.btnOK.Child = Nothing
        Me.btnOK.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnOK.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOK.Image = Nothing
        Me.btnOK.Location = New System.Drawing.Point(92, 238)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(120, 38)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "Да"
        '
        'btnCancel
        '
        Me.btnCancel.Child = Nothing
        Me.btnCancel.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCancel.Image = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(218, 238)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(120, 38)
        Me.btnCancel.Style = JollyHangman.ButtonChrome.StyleButton.Blue
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Нет"
        '
        'lblConfirm3
        '
        Me.lblConfirm3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblConfirm3.Location = New System.Drawing.Point(69, 132)
        Me.lblConfirm3.Name = "lblConfirm3"
        Me.lblConfirm3.Size = New System.Drawing.Size(356, 61)
        Me.lblConfirm3.TabIndex = 2
        Me.lblConfirm3.Text = "Вы уверены, что хотите очистить журнал игр? Восстановить журнал можно только при " &
    "наличии резервной копии."
        '
        'lblConfirm2
        '
        Me.lblConfirm2.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblConfirm2.Location = New System.Drawing.Point(69, 39)
        Me.lblConfirm2.Name = "lblConfirm2"
        Me.lblConfirm2.Size = New System.Drawing.Size(345, 86)
        Me.lblConfirm2.TabIndex = 2
        Me.lblConfirm2.Text = "Журнал игр используется при определении достижений игроков, присвоении уровней и " &
    "званий, автоматическом выборе уровня сложности, расчете мастерства игры."
        '
        'lblConfirm1
        '
        Me.lblConfirm1.AutoSize = True
        Me.lblConfirm1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblConfirm1.Location = New System.Drawing.Point(68, 14)
        Me.lblConfirm1.Name = "lblConfirm1"
        Me.lblConfirm1.Size = New System.Drawing.Size(105, 25)
        Me.lblConfirm1.TabIndex = 2
        Me.lblConfirm1.Text = "Внимание!"
        '
        'pbConfirm
        '
        Me.pbConfirm.BackgroundImage = My.Resources.Resources.information
        Me.pbConfirm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbConfirm.Location = New System.Drawing.Point(14, 14)
        Me.pbConfirm.Name = "pbConfirm"
        Me.pbConfirm.Size = New System.Drawing.Size(49, 41)
        Me.pbConfirm.TabIndex = 3
        Me.pbConfirm.TabStop = False
        '
        'pbConfirm2
        '
        Me.pbConfirm2.BackgroundImage = My.Resources.Resources.help1
        Me.pbConfirm2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbConfirm2.Location = New System.Drawing.Point(14, 132)
        Me.pbConfirm2.Name = "pbConfirm2"
        Me.pbConfirm2.Size = New System.Drawing.Size(49, 41)
        Me.pbConfirm2.TabIndex = 3
        Me.pbConfirm2.TabStop = False
        '
        'llblToExportImport
        '
        Me.llblToExportImport.AutoSize = True
        Me.llblToExportImport.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.llblToExportImport.LinkColor = System.Drawing.Color.MediumSlateBlue
        Me.llblToExportImport.Location = New System.Drawing.Point(70, 203)
        Me.llblToExportImport.Name = "llblToExportImport"
        Me.llblToExportImport.Size = New System.Drawing.Size(170, 17)
        Me.llblToExportImport.TabIndex = 4
        Me.llblToExportImport.TabStop = True
        Me.llblToExportImport.Text = "Создать резервную копию"
        '
        'frmConfirm
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(444, 291)
        Me.Controls.Add(Me.llblToExportImport)
        Me.Controls.Add(Me.pbConfirm2)
        Me.Controls.Add(Me.pbConfirm)
        Me.Controls.Add(Me.lblConfirm3)
        Me.Controls.Add(Me.lblConfirm1)
        Me.Controls.Add(Me.lblConfirm2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfirm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Подтверждение - JollyHangman"
        CType(Me.pbConfirm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbConfirm2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents btnOK As JollyHangman.ButtonChrome
    Friend WithEvents btnCancel As JollyHangman.ButtonChrome
    Friend WithEvents lblConfirm3 As System.Windows.Forms.Label
    Friend WithEvents lblConfirm2 As System.Windows.Forms.Label
    Friend WithEvents lblConfirm1 As System.Windows.Forms.Label
    Friend WithEvents pbConfirm As PictureBox
    Friend WithEvents pbConfirm2 As PictureBox
    Friend WithEvents llblToExportImport As LinkLabel
End Class
