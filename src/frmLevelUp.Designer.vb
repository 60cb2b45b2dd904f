<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLevelUp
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
        Me.components = New System.ComponentModel.Container()
        Me.lblLevelUp2 = New System.Windows.Forms.Label()
        Me.lblLevelUp3 = New System.Windows.Forms.Label()
        Me.lblLevelUp5 = New System.Windows.Forms.Label()
        Me.lblLevelUp4 = New System.Windows.Forms.Label()
        Me.lblLevelUp1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerLevelUp = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout
        '
        'lblLevelUp2
        '
        Me.lblLevelUp2.AutoSize = true
        Me.lblLevelUp2.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.lblLevelUp2.ForeColor = System.Drawing.Color.White
        Me.lblLevelUp2.Location = New System.Drawing.Point(50, 56)
        Me.lblLevelUp2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLevelUp2.Name = "lblLevelUp2"
        Me.lblLevelUp2.Size = New System.Drawing.Size(222, 40)
        Me.lblLevelUp2.TabIndex = 0
        Me.lblLevelUp2.Text = "новый уровень"
        Me.lblLevelUp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLevelUp3
        '
        Me.lblLevelUp3.Font = New System.Drawing.Font("Segoe UI Semilight", 72!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.lblLevelUp3.ForeColor = System.Drawing.Color.White
        Me.lblLevelUp3.Location = New System.Drawing.Point(12, 79)
        Me.lblLevelUp3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLevelUp3.Name = "lblLevelUp3"
        Me.lblLevelUp3.Size = New System.Drawing.Size(300, 123)
        Me.lblLevelUp3.TabIndex = 0
        Me.lblLevelUp3.Text = "1"
        Me.lblLevelUp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLevelUp5
        '
        Me.lblLevelUp5.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.lblLevelUp5.ForeColor = System.Drawing.Color.White
        Me.lblLevelUp5.Location = New System.Drawing.Point(13, 222)
        Me.lblLevelUp5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLevelUp5.Name = "lblLevelUp5"
        Me.lblLevelUp5.Size = New System.Drawing.Size(299, 54)
        Me.lblLevelUp5.TabIndex = 0
        Me.lblLevelUp5.Text = "Начинающий"
        Me.lblLevelUp5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLevelUp4
        '
        Me.lblLevelUp4.AutoSize = true
        Me.lblLevelUp4.Font = New System.Drawing.Font("Segoe UI Semilight", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.lblLevelUp4.ForeColor = System.Drawing.Color.White
        Me.lblLevelUp4.Location = New System.Drawing.Point(92, 206)
        Me.lblLevelUp4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLevelUp4.Name = "lblLevelUp4"
        Me.lblLevelUp4.Size = New System.Drawing.Size(135, 30)
        Me.lblLevelUp4.TabIndex = 0
        Me.lblLevelUp4.Text = "Ваше звание"
        Me.lblLevelUp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLevelUp1
        '
        Me.lblLevelUp1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLevelUp1.Font = New System.Drawing.Font("Segoe UI", 36!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.lblLevelUp1.ForeColor = System.Drawing.Color.White
        Me.lblLevelUp1.Location = New System.Drawing.Point(0, 0)
        Me.lblLevelUp1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLevelUp1.Name = "lblLevelUp1"
        Me.lblLevelUp1.Size = New System.Drawing.Size(325, 66)
        Me.lblLevelUp1.TabIndex = 0
        Me.lblLevelUp1.Text = "Достигнут"
        Me.lblLevelUp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(63, 291)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Щелкните, чтобы закрыть"
        '
        'TimerLevelUp
        '
        Me.TimerLevelUp.Interval = 1
        '
        'frmLevelUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(134,Byte),Integer), CType(CType(159,Byte),Integer), CType(CType(195,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(325, 325)
        Me.Controls.Add(Me.lblLevelUp1)
        Me.Controls.Add(Me.lblLevelUp4)
        Me.Controls.Add(Me.lblLevelUp2)
        Me.Controls.Add(Me.lblLevelUp3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblLevelUp5)
        Me.DoubleBuffered = true
        Me.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "frmLevelUp"
        Me.ShowInTaskbar = false
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Новый уровень - JollyHangman"
        Me.TopMost = true
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents lblLevelUp2 As System.Windows.Forms.Label
    Friend WithEvents lblLevelUp3 As System.Windows.Forms.Label
    Friend WithEvents lblLevelUp5 As System.Windows.Forms.Label
    Friend WithEvents lblLevelUp4 As System.Windows.Forms.Label
    Friend WithEvents lblLevelUp1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimerLevelUp As System.Windows.Forms.Timer
End Class
