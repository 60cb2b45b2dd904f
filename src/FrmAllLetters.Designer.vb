<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmAllLetters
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.txtLetters = New System.Windows.Forms.TextBox()
        Me.btnA1 = New JollyHangman.ButtonChrome()
        Me.btnA2 = New JollyHangman.ButtonChrome()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnA3 = New JollyHangman.ButtonChrome()
        Me.btnA4 = New JollyHangman.ButtonChrome()
        Me.btnA5 = New JollyHangman.ButtonChrome()
        Me.btnA6 = New JollyHangman.ButtonChrome()
        Me.btnA7 = New JollyHangman.ButtonChrome()
        Me.btnA8 = New JollyHangman.ButtonChrome()
        Me.btnA9 = New JollyHangman.ButtonChrome()
        Me.btnA10 = New JollyHangman.ButtonChrome()
        Me.btnA11 = New JollyHangman.ButtonChrome()
        Me.btnA12 = New JollyHangman.ButtonChrome()
        Me.btnA13 = New JollyHangman.ButtonChrome()
        Me.btnA14 = New JollyHangman.ButtonChrome()
        Me.btnA15 = New JollyHangman.ButtonChrome()
        Me.btnA16 = New JollyHangman.ButtonChrome()
        Me.btnA17 = New JollyHangman.ButtonChrome()
        Me.btnA18 = New JollyHangman.ButtonChrome()
        Me.btnA19 = New JollyHangman.ButtonChrome()
        Me.btnA20 = New JollyHangman.ButtonChrome()
        Me.btnA21 = New JollyHangman.ButtonChrome()
        Me.btnA22 = New JollyHangman.ButtonChrome()
        Me.btnA23 = New JollyHangman.ButtonChrome()
        Me.btnA24 = New JollyHangman.ButtonChrome()
        Me.btnA25 = New JollyHangman.ButtonChrome()
        Me.btnA26 = New JollyHangman.ButtonChrome()
        Me.btnA27 = New JollyHangman.ButtonChrome()
        Me.btnA28 = New JollyHangman.ButtonChrome()
        Me.btnA29 = New JollyHangman.ButtonChrome()
        Me.btnA30 = New JollyHangman.ButtonChrome()
        Me.btnA31 = New JollyHangman.ButtonChrome()
        Me.btnA32 = New JollyHangman.ButtonChrome()
        Me.btnA33 = New JollyHangman.ButtonChrome()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnQ28 = New JollyHangman.ButtonChrome()
        Me.btnQ20 = New JollyHangman.ButtonChrome()
        Me.btnQ18 = New JollyHangman.ButtonChrome()
        Me.btnQ15 = New JollyHangman.ButtonChrome()
        Me.btnQ32 = New JollyHangman.ButtonChrome()
        Me.btnQ5 = New JollyHangman.ButtonChrome()
        Me.btnQ27 = New JollyHangman.ButtonChrome()
        Me.btnQ19 = New JollyHangman.ButtonChrome()
        Me.btnQ3 = New JollyHangman.ButtonChrome()
        Me.btnQ21 = New JollyHangman.ButtonChrome()
        Me.btnQ31 = New JollyHangman.ButtonChrome()
        Me.btnQ23 = New JollyHangman.ButtonChrome()
        Me.btnQ10 = New JollyHangman.ButtonChrome()
        Me.btnQ17 = New JollyHangman.ButtonChrome()
        Me.btnQ6 = New JollyHangman.ButtonChrome()
        Me.btnQ2 = New JollyHangman.ButtonChrome()
        Me.btnQ13 = New JollyHangman.ButtonChrome()
        Me.btnQ26 = New JollyHangman.ButtonChrome()
        Me.btnQ25 = New JollyHangman.ButtonChrome()
        Me.btnQ29 = New JollyHangman.ButtonChrome()
        Me.btnQ24 = New JollyHangman.ButtonChrome()
        Me.btnQ8 = New JollyHangman.ButtonChrome()
        Me.btnQ9 = New JollyHangman.ButtonChrome()
        Me.btnQ14 = New JollyHangman.ButtonChrome()
        Me.btnQ1 = New JollyHangman.ButtonChrome()
        Me.btnQ12 = New JollyHangman.ButtonChrome()
        Me.btnQ30 = New JollyHangman.ButtonChrome()
        Me.btnQ16 = New JollyHangman.ButtonChrome()
        Me.btnQ4 = New JollyHangman.ButtonChrome()
        Me.btnQ33 = New JollyHangman.ButtonChrome()
        Me.btnQ22 = New JollyHangman.ButtonChrome()
        Me.btnQ11 = New JollyHangman.ButtonChrome()
        Me.btnQbackspace = New JollyHangman.ButtonChrome()
        Me.btnQ7 = New JollyHangman.ButtonChrome()
        Me.tcBoard = New System.Windows.Forms.TabControl()
        Me.tpABCDE = New System.Windows.Forms.TabPage()
        Me.tpQWERTY = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.llblBoardChange = New System.Windows.Forms.LinkLabel()
        Me.llblBoardShowHide = New System.Windows.Forms.LinkLabel()
        Me.btnEnterW = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tcBoard.SuspendLayout()
        Me.tpABCDE.SuspendLayout()
        Me.tpQWERTY.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(449, 23)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(50, 33)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "ОК"
        '
        'txtLetters
        '
        Me.txtLetters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLetters.Font = New System.Drawing.Font("Segoe UI Semilight", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtLetters.Location = New System.Drawing.Point(9, 7)
        Me.txtLetters.MaxLength = 11
        Me.txtLetters.Name = "txtLetters"
        Me.txtLetters.ShortcutsEnabled = False
        Me.txtLetters.Size = New System.Drawing.Size(497, 71)
        Me.txtLetters.TabIndex = 3
        '
        'btnA1
        '
        Me.btnA1.Child = Nothing
        Me.btnA1.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA1.Image = Nothing
        Me.btnA1.Location = New System.Drawing.Point(3, 3)
        Me.btnA1.Name = "btnA1"
        Me.btnA1.Size = New System.Drawing.Size(39, 47)
        Me.btnA1.TabIndex = 0
        Me.btnA1.Text = "А"
        '
        'btnA2
        '
        Me.btnA2.Child = Nothing
        Me.btnA2.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA2.Image = Nothing
        Me.btnA2.Location = New System.Drawing.Point(48, 3)
        Me.btnA2.Name = "btnA2"
        Me.btnA2.Size = New System.Drawing.Size(39, 47)
        Me.btnA2.TabIndex = 0
        Me.btnA2.Text = "Б"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 11
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnA2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA8, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA9, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA10, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA11, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA12, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA13, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA14, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA15, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA16, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA17, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA18, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA19, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA20, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA21, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA22, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA23, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA24, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA25, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA26, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA27, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA28, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA29, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA30, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA31, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA32, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnA33, 10, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.34!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(497, 162)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'btnA3
        '
        Me.btnA3.Child = Nothing
        Me.btnA3.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA3.Image = Nothing
        Me.btnA3.Location = New System.Drawing.Point(93, 3)
        Me.btnA3.Name = "btnA3"
        Me.btnA3.Size = New System.Drawing.Size(39, 47)
        Me.btnA3.TabIndex = 0
        Me.btnA3.Text = "В"
        '
        'btnA4
        '
        Me.btnA4.Child = Nothing
        Me.btnA4.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA4.Image = Nothing
        Me.btnA4.Location = New System.Drawing.Point(138, 3)
        Me.btnA4.Name = "btnA4"
        Me.btnA4.Size = New System.Drawing.Size(39, 47)
        Me.btnA4.TabIndex = 0
        Me.btnA4.Text = "Г"
        '
        'btnA5
        '
        Me.btnA5.Child = Nothing
        Me.btnA5.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA5.Image = Nothing
        Me.btnA5.Location = New System.Drawing.Point(183, 3)
        Me.btnA5.Name = "btnA5"
        Me.btnA5.Size = New System.Drawing.Size(39, 47)
        Me.btnA5.TabIndex = 0
        Me.btnA5.Text = "Д"
        '
        'btnA6
        '
        Me.btnA6.Child = Nothing
        Me.btnA6.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA6.Image = Nothing
        Me.btnA6.Location = New System.Drawing.Point(228, 3)
        Me.btnA6.Name = "btnA6"
        Me.btnA6.Size = New System.Drawing.Size(39, 47)
        Me.btnA6.TabIndex = 0
        Me.btnA6.Text = "Е"
        '
        'btnA7
        '
        Me.btnA7.Child = Nothing
        Me.btnA7.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA7.Image = Nothing
        Me.btnA7.Location = New System.Drawing.Point(273, 3)
        Me.btnA7.Name = "btnA7"
        Me.btnA7.Size = New System.Drawing.Size(39, 47)
        Me.btnA7.TabIndex = 0
        Me.btnA7.Text = "Ё"
        '
        'btnA8
        '
        Me.btnA8.Child = Nothing
        Me.btnA8.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA8.Image = Nothing
        Me.btnA8.Location = New System.Drawing.Point(318, 3)
        Me.btnA8.Name = "btnA8"
        Me.btnA8.Size = New System.Drawing.Size(39, 47)
        Me.btnA8.TabIndex = 0
        Me.btnA8.Text = "Ж"
        '
        'btnA9
        '
        Me.btnA9.Child = Nothing
        Me.btnA9.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA9.Image = Nothing
        Me.btnA9.Location = New System.Drawing.Point(363, 3)
        Me.btnA9.Name = "btnA9"
        Me.btnA9.Size = New System.Drawing.Size(39, 47)
        Me.btnA9.TabIndex = 0
        Me.btnA9.Text = "З"
        '
        'btnA10
        '
        Me.btnA10.Child = Nothing
        Me.btnA10.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA10.Image = Nothing
        Me.btnA10.Location = New System.Drawing.Point(408, 3)
        Me.btnA10.Name = "btnA10"
        Me.btnA10.Size = New System.Drawing.Size(39, 47)
        Me.btnA10.TabIndex = 0
        Me.btnA10.Text = "И"
        '
        'btnA11
        '
        Me.btnA11.Child = Nothing
        Me.btnA11.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA11.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA11.Image = Nothing
        Me.btnA11.Location = New System.Drawing.Point(453, 3)
        Me.btnA11.Name = "btnA11"
        Me.btnA11.Size = New System.Drawing.Size(41, 47)
        Me.btnA11.TabIndex = 0
        Me.btnA11.Text = "Й"
        '
        'btnA12
        '
        Me.btnA12.Child = Nothing
        Me.btnA12.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA12.Image = Nothing
        Me.btnA12.Location = New System.Drawing.Point(3, 56)
        Me.btnA12.Name = "btnA12"
        Me.btnA12.Size = New System.Drawing.Size(39, 47)
        Me.btnA12.TabIndex = 0
        Me.btnA12.Text = "К"
        '
        'btnA13
        '
        Me.btnA13.Child = Nothing
        Me.btnA13.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA13.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA13.Image = Nothing
        Me.btnA13.Location = New System.Drawing.Point(48, 56)
        Me.btnA13.Name = "btnA13"
        Me.btnA13.Size = New System.Drawing.Size(39, 47)
        Me.btnA13.TabIndex = 0
        Me.btnA13.Text = "Л"
        '
        'btnA14
        '
        Me.btnA14.Child = Nothing
        Me.btnA14.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA14.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA14.Image = Nothing
        Me.btnA14.Location = New System.Drawing.Point(93, 56)
        Me.btnA14.Name = "btnA14"
        Me.btnA14.Size = New System.Drawing.Size(39, 47)
        Me.btnA14.TabIndex = 0
        Me.btnA14.Text = "М"
        '
        'btnA15
        '
        Me.btnA15.Child = Nothing
        Me.btnA15.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA15.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA15.Image = Nothing
        Me.btnA15.Location = New System.Drawing.Point(138, 56)
        Me.btnA15.Name = "btnA15"
        Me.btnA15.Size = New System.Drawing.Size(39, 47)
        Me.btnA15.TabIndex = 0
        Me.btnA15.Text = "Н"
        '
        'btnA16
        '
        Me.btnA16.Child = Nothing
        Me.btnA16.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA16.Image = Nothing
        Me.btnA16.Location = New System.Drawing.Point(183, 56)
        Me.btnA16.Name = "btnA16"
        Me.btnA16.Size = New System.Drawing.Size(39, 47)
        Me.btnA16.TabIndex = 0
        Me.btnA16.Text = "О"
        '
        'btnA17
        '
        Me.btnA17.Child = Nothing
        Me.btnA17.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA17.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA17.Image = Nothing
        Me.btnA17.Location = New System.Drawing.Point(228, 56)
        Me.btnA17.Name = "btnA17"
        Me.btnA17.Size = New System.Drawing.Size(39, 47)
        Me.btnA17.TabIndex = 0
        Me.btnA17.Text = "П"
        '
        'btnA18
        '
        Me.btnA18.Child = Nothing
        Me.btnA18.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA18.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA18.Image = Nothing
        Me.btnA18.Location = New System.Drawing.Point(273, 56)
        Me.btnA18.Name = "btnA18"
        Me.btnA18.Size = New System.Drawing.Size(39, 47)
        Me.btnA18.TabIndex = 0
        Me.btnA18.Text = "Р"
        '
        'btnA19
        '
        Me.btnA19.Child = Nothing
        Me.btnA19.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA19.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA19.Image = Nothing
        Me.btnA19.Location = New System.Drawing.Point(318, 56)
        Me.btnA19.Name = "btnA19"
        Me.btnA19.Size = New System.Drawing.Size(39, 47)
        Me.btnA19.TabIndex = 0
        Me.btnA19.Text = "С"
        '
        'btnA20
        '
        Me.btnA20.Child = Nothing
        Me.btnA20.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA20.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA20.Image = Nothing
        Me.btnA20.Location = New System.Drawing.Point(363, 56)
        Me.btnA20.Name = "btnA20"
        Me.btnA20.Size = New System.Drawing.Size(39, 47)
        Me.btnA20.TabIndex = 0
        Me.btnA20.Text = "Т"
        '
        'btnA21
        '
        Me.btnA21.Child = Nothing
        Me.btnA21.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA21.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA21.Image = Nothing
        Me.btnA21.Location = New System.Drawing.Point(408, 56)
        Me.btnA21.Name = "btnA21"
        Me.btnA21.Size = New System.Drawing.Size(39, 47)
        Me.btnA21.TabIndex = 0
        Me.btnA21.Text = "У"
        '
        'btnA22
        '
        Me.btnA22.Child = Nothing
        Me.btnA22.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA22.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA22.Image = Nothing
        Me.btnA22.Location = New System.Drawing.Point(453, 56)
        Me.btnA22.Name = "btnA22"
        Me.btnA22.Size = New System.Drawing.Size(41, 47)
        Me.btnA22.TabIndex = 0
        Me.btnA22.Text = "Ф"
        '
        'btnA23
        '
        Me.btnA23.Child = Nothing
        Me.btnA23.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA23.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA23.Image = Nothing
        Me.btnA23.Location = New System.Drawing.Point(3, 109)
        Me.btnA23.Name = "btnA23"
        Me.btnA23.Size = New System.Drawing.Size(39, 50)
        Me.btnA23.TabIndex = 0
        Me.btnA23.Text = "Х"
        '
        'btnA24
        '
        Me.btnA24.Child = Nothing
        Me.btnA24.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA24.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA24.Image = Nothing
        Me.btnA24.Location = New System.Drawing.Point(48, 109)
        Me.btnA24.Name = "btnA24"
        Me.btnA24.Size = New System.Drawing.Size(39, 50)
        Me.btnA24.TabIndex = 0
        Me.btnA24.Text = "Ц"
        '
        'btnA25
        '
        Me.btnA25.Child = Nothing
        Me.btnA25.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA25.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA25.Image = Nothing
        Me.btnA25.Location = New System.Drawing.Point(93, 109)
        Me.btnA25.Name = "btnA25"
        Me.btnA25.Size = New System.Drawing.Size(39, 50)
        Me.btnA25.TabIndex = 0
        Me.btnA25.Text = "Ч"
        '
        'btnA26
        '
        Me.btnA26.Child = Nothing
        Me.btnA26.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA26.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA26.Image = Nothing
        Me.btnA26.Location = New System.Drawing.Point(138, 109)
        Me.btnA26.Name = "btnA26"
        Me.btnA26.Size = New System.Drawing.Size(39, 50)
        Me.btnA26.TabIndex = 0
        Me.btnA26.Text = "Ш"
        '
        'btnA27
        '
        Me.btnA27.Child = Nothing
        Me.btnA27.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA27.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA27.Image = Nothing
        Me.btnA27.Location = New System.Drawing.Point(183, 109)
        Me.btnA27.Name = "btnA27"
        Me.btnA27.Size = New System.Drawing.Size(39, 50)
        Me.btnA27.TabIndex = 0
        Me.btnA27.Text = "Щ"
        '
        'btnA28
        '
        Me.btnA28.Child = Nothing
        Me.btnA28.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA28.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA28.Image = Nothing
        Me.btnA28.Location = New System.Drawing.Point(228, 109)
        Me.btnA28.Name = "btnA28"
        Me.btnA28.Size = New System.Drawing.Size(39, 50)
        Me.btnA28.TabIndex = 0
        Me.btnA28.Text = "Ъ"
        '
        'btnA29
        '
        Me.btnA29.Child = Nothing
        Me.btnA29.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA29.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA29.Image = Nothing
        Me.btnA29.Location = New System.Drawing.Point(273, 109)
        Me.btnA29.Name = "btnA29"
        Me.btnA29.Size = New System.Drawing.Size(39, 50)
        Me.btnA29.TabIndex = 0
        Me.btnA29.Text = "Ы"
        '
        'btnA30
        '
        Me.btnA30.Child = Nothing
        Me.btnA30.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA30.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA30.Image = Nothing
        Me.btnA30.Location = New System.Drawing.Point(318, 109)
        Me.btnA30.Name = "btnA30"
        Me.btnA30.Size = New System.Drawing.Size(39, 50)
        Me.btnA30.TabIndex = 0
        Me.btnA30.Text = "Ь"
        '
        'btnA31
        '
        Me.btnA31.Child = Nothing
        Me.btnA31.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA31.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA31.Image = Nothing
        Me.btnA31.Location = New System.Drawing.Point(363, 109)
        Me.btnA31.Name = "btnA31"
        Me.btnA31.Size = New System.Drawing.Size(39, 50)
        Me.btnA31.TabIndex = 0
        Me.btnA31.Text = "Э"
        '
        'btnA32
        '
        Me.btnA32.Child = Nothing
        Me.btnA32.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA32.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA32.Image = Nothing
        Me.btnA32.Location = New System.Drawing.Point(408, 109)
        Me.btnA32.Name = "btnA32"
        Me.btnA32.Size = New System.Drawing.Size(39, 50)
        Me.btnA32.TabIndex = 0
        Me.btnA32.Text = "Ю"
        '
        'btnA33
        '
        Me.btnA33.Child = Nothing
        Me.btnA33.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnA33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnA33.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnA33.Image = Nothing
        Me.btnA33.Location = New System.Drawing.Point(453, 109)
        Me.btnA33.Name = "btnA33"
        Me.btnA33.Size = New System.Drawing.Size(41, 50)
        Me.btnA33.TabIndex = 0
        Me.btnA33.Text = "Я"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnQ28)
        Me.Panel1.Controls.Add(Me.btnQ20)
        Me.Panel1.Controls.Add(Me.btnQ18)
        Me.Panel1.Controls.Add(Me.btnQ15)
        Me.Panel1.Controls.Add(Me.btnQ32)
        Me.Panel1.Controls.Add(Me.btnQ5)
        Me.Panel1.Controls.Add(Me.btnQ27)
        Me.Panel1.Controls.Add(Me.btnQ19)
        Me.Panel1.Controls.Add(Me.btnQ3)
        Me.Panel1.Controls.Add(Me.btnQ21)
        Me.Panel1.Controls.Add(Me.btnQ31)
        Me.Panel1.Controls.Add(Me.btnQ23)
        Me.Panel1.Controls.Add(Me.btnQ10)
        Me.Panel1.Controls.Add(Me.btnQ17)
        Me.Panel1.Controls.Add(Me.btnQ6)
        Me.Panel1.Controls.Add(Me.btnQ2)
        Me.Panel1.Controls.Add(Me.btnQ13)
        Me.Panel1.Controls.Add(Me.btnQ26)
        Me.Panel1.Controls.Add(Me.btnQ25)
        Me.Panel1.Controls.Add(Me.btnQ29)
        Me.Panel1.Controls.Add(Me.btnQ24)
        Me.Panel1.Controls.Add(Me.btnQ8)
        Me.Panel1.Controls.Add(Me.btnQ9)
        Me.Panel1.Controls.Add(Me.btnQ14)
        Me.Panel1.Controls.Add(Me.btnQ1)
        Me.Panel1.Controls.Add(Me.btnQ12)
        Me.Panel1.Controls.Add(Me.btnQ30)
        Me.Panel1.Controls.Add(Me.btnQ16)
        Me.Panel1.Controls.Add(Me.btnQ4)
        Me.Panel1.Controls.Add(Me.btnQ33)
        Me.Panel1.Controls.Add(Me.btnQ22)
        Me.Panel1.Controls.Add(Me.btnQ11)
        Me.Panel1.Controls.Add(Me.btnQbackspace)
        Me.Panel1.Controls.Add(Me.btnQ7)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(497, 162)
        Me.Panel1.TabIndex = 6
        '
        'btnQ28
        '
        Me.btnQ28.Child = Nothing
        Me.btnQ28.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ28.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ28.Image = Nothing
        Me.btnQ28.Location = New System.Drawing.Point(456, 41)
        Me.btnQ28.Name = "btnQ28"
        Me.btnQ28.Size = New System.Drawing.Size(39, 39)
        Me.btnQ28.TabIndex = 0
        Me.btnQ28.Text = "Ъ"
        '
        'btnQ20
        '
        Me.btnQ20.Child = Nothing
        Me.btnQ20.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ20.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ20.Image = Nothing
        Me.btnQ20.Location = New System.Drawing.Point(251, 119)
        Me.btnQ20.Name = "btnQ20"
        Me.btnQ20.Size = New System.Drawing.Size(39, 39)
        Me.btnQ20.TabIndex = 0
        Me.btnQ20.Text = "Т"
        '
        'btnQ18
        '
        Me.btnQ18.Child = Nothing
        Me.btnQ18.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ18.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ18.Image = Nothing
        Me.btnQ18.Location = New System.Drawing.Point(233, 80)
        Me.btnQ18.Name = "btnQ18"
        Me.btnQ18.Size = New System.Drawing.Size(39, 39)
        Me.btnQ18.TabIndex = 0
        Me.btnQ18.Text = "Р"
        '
        'btnQ15
        '
        Me.btnQ15.Child = Nothing
        Me.btnQ15.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ15.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ15.Image = Nothing
        Me.btnQ15.Location = New System.Drawing.Point(222, 41)
        Me.btnQ15.Name = "btnQ15"
        Me.btnQ15.Size = New System.Drawing.Size(39, 39)
        Me.btnQ15.TabIndex = 0
        Me.btnQ15.Text = "Н"
        '
        'btnQ32
        '
        Me.btnQ32.Child = Nothing
        Me.btnQ32.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ32.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ32.Image = Nothing
        Me.btnQ32.Location = New System.Drawing.Point(368, 119)
        Me.btnQ32.Name = "btnQ32"
        Me.btnQ32.Size = New System.Drawing.Size(39, 39)
        Me.btnQ32.TabIndex = 0
        Me.btnQ32.Text = "Ю"
        '
        'btnQ5
        '
        Me.btnQ5.Child = Nothing
        Me.btnQ5.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ5.Image = Nothing
        Me.btnQ5.Location = New System.Drawing.Point(350, 80)
        Me.btnQ5.Name = "btnQ5"
        Me.btnQ5.Size = New System.Drawing.Size(39, 39)
        Me.btnQ5.TabIndex = 0
        Me.btnQ5.Text = "Д"
        '
        'btnQ27
        '
        Me.btnQ27.Child = Nothing
        Me.btnQ27.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ27.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ27.Image = Nothing
        Me.btnQ27.Location = New System.Drawing.Point(339, 41)
        Me.btnQ27.Name = "btnQ27"
        Me.btnQ27.Size = New System.Drawing.Size(39, 39)
        Me.btnQ27.TabIndex = 0
        Me.btnQ27.Text = "Щ"
        '
        'btnQ19
        '
        Me.btnQ19.Child = Nothing
        Me.btnQ19.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ19.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ19.Image = Nothing
        Me.btnQ19.Location = New System.Drawing.Point(134, 119)
        Me.btnQ19.Name = "btnQ19"
        Me.btnQ19.Size = New System.Drawing.Size(39, 39)
        Me.btnQ19.TabIndex = 0
        Me.btnQ19.Text = "С"
        '
        'btnQ3
        '
        Me.btnQ3.Child = Nothing
        Me.btnQ3.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ3.Image = Nothing
        Me.btnQ3.Location = New System.Drawing.Point(116, 80)
        Me.btnQ3.Name = "btnQ3"
        Me.btnQ3.Size = New System.Drawing.Size(39, 39)
        Me.btnQ3.TabIndex = 0
        Me.btnQ3.Text = "В"
        '
        'btnQ21
        '
        Me.btnQ21.Child = Nothing
        Me.btnQ21.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ21.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ21.Image = Nothing
        Me.btnQ21.Location = New System.Drawing.Point(105, 41)
        Me.btnQ21.Name = "btnQ21"
        Me.btnQ21.Size = New System.Drawing.Size(39, 39)
        Me.btnQ21.TabIndex = 0
        Me.btnQ21.Text = "У"
        '
        'btnQ31
        '
        Me.btnQ31.Child = Nothing
        Me.btnQ31.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ31.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ31.Image = Nothing
        Me.btnQ31.Location = New System.Drawing.Point(428, 80)
        Me.btnQ31.Name = "btnQ31"
        Me.btnQ31.Size = New System.Drawing.Size(39, 39)
        Me.btnQ31.TabIndex = 0
        Me.btnQ31.Text = "Э"
        '
        'btnQ23
        '
        Me.btnQ23.Child = Nothing
        Me.btnQ23.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ23.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ23.Image = Nothing
        Me.btnQ23.Location = New System.Drawing.Point(417, 41)
        Me.btnQ23.Name = "btnQ23"
        Me.btnQ23.Size = New System.Drawing.Size(39, 39)
        Me.btnQ23.TabIndex = 0
        Me.btnQ23.Text = "Х"
        '
        'btnQ10
        '
        Me.btnQ10.Child = Nothing
        Me.btnQ10.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ10.Image = Nothing
        Me.btnQ10.Location = New System.Drawing.Point(212, 119)
        Me.btnQ10.Name = "btnQ10"
        Me.btnQ10.Size = New System.Drawing.Size(39, 39)
        Me.btnQ10.TabIndex = 0
        Me.btnQ10.Text = "И"
        '
        'btnQ17
        '
        Me.btnQ17.Child = Nothing
        Me.btnQ17.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ17.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ17.Image = Nothing
        Me.btnQ17.Location = New System.Drawing.Point(194, 80)
        Me.btnQ17.Name = "btnQ17"
        Me.btnQ17.Size = New System.Drawing.Size(39, 39)
        Me.btnQ17.TabIndex = 0
        Me.btnQ17.Text = "П"
        '
        'btnQ6
        '
        Me.btnQ6.Child = Nothing
        Me.btnQ6.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ6.Image = Nothing
        Me.btnQ6.Location = New System.Drawing.Point(183, 41)
        Me.btnQ6.Name = "btnQ6"
        Me.btnQ6.Size = New System.Drawing.Size(39, 39)
        Me.btnQ6.TabIndex = 0
        Me.btnQ6.Text = "Е"
        '
        'btnQ2
        '
        Me.btnQ2.Child = Nothing
        Me.btnQ2.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ2.Image = Nothing
        Me.btnQ2.Location = New System.Drawing.Point(329, 119)
        Me.btnQ2.Name = "btnQ2"
        Me.btnQ2.Size = New System.Drawing.Size(39, 39)
        Me.btnQ2.TabIndex = 0
        Me.btnQ2.Text = "Б"
        '
        'btnQ13
        '
        Me.btnQ13.Child = Nothing
        Me.btnQ13.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ13.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ13.Image = Nothing
        Me.btnQ13.Location = New System.Drawing.Point(311, 80)
        Me.btnQ13.Name = "btnQ13"
        Me.btnQ13.Size = New System.Drawing.Size(39, 39)
        Me.btnQ13.TabIndex = 0
        Me.btnQ13.Text = "Л"
        '
        'btnQ26
        '
        Me.btnQ26.Child = Nothing
        Me.btnQ26.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ26.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ26.Image = Nothing
        Me.btnQ26.Location = New System.Drawing.Point(300, 41)
        Me.btnQ26.Name = "btnQ26"
        Me.btnQ26.Size = New System.Drawing.Size(39, 39)
        Me.btnQ26.TabIndex = 0
        Me.btnQ26.Text = "Ш"
        '
        'btnQ25
        '
        Me.btnQ25.Child = Nothing
        Me.btnQ25.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ25.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ25.Image = Nothing
        Me.btnQ25.Location = New System.Drawing.Point(95, 119)
        Me.btnQ25.Name = "btnQ25"
        Me.btnQ25.Size = New System.Drawing.Size(39, 39)
        Me.btnQ25.TabIndex = 0
        Me.btnQ25.Text = "Ч"
        '
        'btnQ29
        '
        Me.btnQ29.Child = Nothing
        Me.btnQ29.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ29.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ29.Image = Nothing
        Me.btnQ29.Location = New System.Drawing.Point(77, 80)
        Me.btnQ29.Name = "btnQ29"
        Me.btnQ29.Size = New System.Drawing.Size(39, 39)
        Me.btnQ29.TabIndex = 0
        Me.btnQ29.Text = "Ы"
        '
        'btnQ24
        '
        Me.btnQ24.Child = Nothing
        Me.btnQ24.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ24.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ24.Image = Nothing
        Me.btnQ24.Location = New System.Drawing.Point(66, 41)
        Me.btnQ24.Name = "btnQ24"
        Me.btnQ24.Size = New System.Drawing.Size(39, 39)
        Me.btnQ24.TabIndex = 0
        Me.btnQ24.Text = "Ц"
        '
        'btnQ8
        '
        Me.btnQ8.Child = Nothing
        Me.btnQ8.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ8.Image = Nothing
        Me.btnQ8.Location = New System.Drawing.Point(389, 80)
        Me.btnQ8.Name = "btnQ8"
        Me.btnQ8.Size = New System.Drawing.Size(39, 39)
        Me.btnQ8.TabIndex = 0
        Me.btnQ8.Text = "Ж"
        '
        'btnQ9
        '
        Me.btnQ9.Child = Nothing
        Me.btnQ9.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ9.Image = Nothing
        Me.btnQ9.Location = New System.Drawing.Point(378, 41)
        Me.btnQ9.Name = "btnQ9"
        Me.btnQ9.Size = New System.Drawing.Size(39, 39)
        Me.btnQ9.TabIndex = 0
        Me.btnQ9.Text = "З"
        '
        'btnQ14
        '
        Me.btnQ14.Child = Nothing
        Me.btnQ14.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ14.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ14.Image = Nothing
        Me.btnQ14.Location = New System.Drawing.Point(173, 119)
        Me.btnQ14.Name = "btnQ14"
        Me.btnQ14.Size = New System.Drawing.Size(39, 39)
        Me.btnQ14.TabIndex = 0
        Me.btnQ14.Text = "М"
        '
        'btnQ1
        '
        Me.btnQ1.Child = Nothing
        Me.btnQ1.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ1.Image = Nothing
        Me.btnQ1.Location = New System.Drawing.Point(155, 80)
        Me.btnQ1.Name = "btnQ1"
        Me.btnQ1.Size = New System.Drawing.Size(39, 39)
        Me.btnQ1.TabIndex = 0
        Me.btnQ1.Text = "А"
        '
        'btnQ12
        '
        Me.btnQ12.Child = Nothing
        Me.btnQ12.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ12.Image = Nothing
        Me.btnQ12.Location = New System.Drawing.Point(144, 41)
        Me.btnQ12.Name = "btnQ12"
        Me.btnQ12.Size = New System.Drawing.Size(39, 39)
        Me.btnQ12.TabIndex = 0
        Me.btnQ12.Text = "К"
        '
        'btnQ30
        '
        Me.btnQ30.Child = Nothing
        Me.btnQ30.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ30.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ30.Image = Nothing
        Me.btnQ30.Location = New System.Drawing.Point(290, 119)
        Me.btnQ30.Name = "btnQ30"
        Me.btnQ30.Size = New System.Drawing.Size(39, 39)
        Me.btnQ30.TabIndex = 0
        Me.btnQ30.Text = "Ь"
        '
        'btnQ16
        '
        Me.btnQ16.Child = Nothing
        Me.btnQ16.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ16.Image = Nothing
        Me.btnQ16.Location = New System.Drawing.Point(272, 80)
        Me.btnQ16.Name = "btnQ16"
        Me.btnQ16.Size = New System.Drawing.Size(39, 39)
        Me.btnQ16.TabIndex = 0
        Me.btnQ16.Text = "О"
        '
        'btnQ4
        '
        Me.btnQ4.Child = Nothing
        Me.btnQ4.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ4.Image = Nothing
        Me.btnQ4.Location = New System.Drawing.Point(261, 41)
        Me.btnQ4.Name = "btnQ4"
        Me.btnQ4.Size = New System.Drawing.Size(39, 39)
        Me.btnQ4.TabIndex = 0
        Me.btnQ4.Text = "Г"
        '
        'btnQ33
        '
        Me.btnQ33.Child = Nothing
        Me.btnQ33.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ33.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ33.Image = Nothing
        Me.btnQ33.Location = New System.Drawing.Point(56, 119)
        Me.btnQ33.Name = "btnQ33"
        Me.btnQ33.Size = New System.Drawing.Size(39, 39)
        Me.btnQ33.TabIndex = 0
        Me.btnQ33.Text = "Я"
        '
        'btnQ22
        '
        Me.btnQ22.Child = Nothing
        Me.btnQ22.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ22.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ22.Image = Nothing
        Me.btnQ22.Location = New System.Drawing.Point(38, 80)
        Me.btnQ22.Name = "btnQ22"
        Me.btnQ22.Size = New System.Drawing.Size(39, 39)
        Me.btnQ22.TabIndex = 0
        Me.btnQ22.Text = "Ф"
        '
        'btnQ11
        '
        Me.btnQ11.Child = Nothing
        Me.btnQ11.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ11.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ11.Image = Nothing
        Me.btnQ11.Location = New System.Drawing.Point(27, 41)
        Me.btnQ11.Name = "btnQ11"
        Me.btnQ11.Size = New System.Drawing.Size(39, 39)
        Me.btnQ11.TabIndex = 0
        Me.btnQ11.Text = "Й"
        '
        'btnQbackspace
        '
        Me.btnQbackspace.Child = Nothing
        Me.btnQbackspace.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQbackspace.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQbackspace.Image = Nothing
        Me.btnQbackspace.Location = New System.Drawing.Point(399, 2)
        Me.btnQbackspace.Name = "btnQbackspace"
        Me.btnQbackspace.Size = New System.Drawing.Size(95, 39)
        Me.btnQbackspace.TabIndex = 0
        Me.btnQbackspace.Text = "Backspace"
        '
        'btnQ7
        '
        Me.btnQ7.Child = Nothing
        Me.btnQ7.ColorSelected = System.Drawing.Color.CornflowerBlue
        Me.btnQ7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnQ7.Image = Nothing
        Me.btnQ7.Location = New System.Drawing.Point(2, 2)
        Me.btnQ7.Name = "btnQ7"
        Me.btnQ7.Size = New System.Drawing.Size(39, 39)
        Me.btnQ7.TabIndex = 0
        Me.btnQ7.Text = "Ё"
        '
        'tcBoard
        '
        Me.tcBoard.Controls.Add(Me.tpABCDE)
        Me.tcBoard.Controls.Add(Me.tpQWERTY)
        Me.tcBoard.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tcBoard.Location = New System.Drawing.Point(4, 109)
        Me.tcBoard.Name = "tcBoard"
        Me.tcBoard.SelectedIndex = 0
        Me.tcBoard.Size = New System.Drawing.Size(511, 197)
        Me.tcBoard.TabIndex = 7
        '
        'tpABCDE
        '
        Me.tpABCDE.Controls.Add(Me.TableLayoutPanel1)
        Me.tpABCDE.Location = New System.Drawing.Point(4, 24)
        Me.tpABCDE.Name = "tpABCDE"
        Me.tpABCDE.Padding = New System.Windows.Forms.Padding(3)
        Me.tpABCDE.Size = New System.Drawing.Size(503, 169)
        Me.tpABCDE.TabIndex = 0
        Me.tpABCDE.Text = "АБВГДЕ"
        Me.tpABCDE.UseVisualStyleBackColor = True
        '
        'tpQWERTY
        '
        Me.tpQWERTY.Controls.Add(Me.Panel1)
        Me.tpQWERTY.Location = New System.Drawing.Point(4, 24)
        Me.tpQWERTY.Name = "tpQWERTY"
        Me.tpQWERTY.Padding = New System.Windows.Forms.Padding(3)
        Me.tpQWERTY.Size = New System.Drawing.Size(503, 169)
        Me.tpQWERTY.TabIndex = 1
        Me.tpQWERTY.Text = "ЙЦУКЕН"
        Me.tpQWERTY.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(0, 106)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(516, 12)
        Me.Panel2.TabIndex = 8
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(0, 276)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(516, 22)
        Me.Panel3.TabIndex = 8
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(0, 109)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(12, 191)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Location = New System.Drawing.Point(506, 109)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 190)
        Me.Panel5.TabIndex = 8
        '
        'llblBoardChange
        '
        Me.llblBoardChange.AutoSize = True
        Me.llblBoardChange.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.llblBoardChange.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.llblBoardChange.LinkColor = System.Drawing.Color.MediumSlateBlue
        Me.llblBoardChange.Location = New System.Drawing.Point(423, 83)
        Me.llblBoardChange.Name = "llblBoardChange"
        Me.llblBoardChange.Size = New System.Drawing.Size(88, 20)
        Me.llblBoardChange.TabIndex = 9
        Me.llblBoardChange.TabStop = True
        Me.llblBoardChange.Text = "↑↓ ЙЦУКЕН"
        Me.llblBoardChange.VisitedLinkColor = System.Drawing.Color.MediumSlateBlue
        '
        'llblBoardShowHide
        '
        Me.llblBoardShowHide.AutoSize = True
        Me.llblBoardShowHide.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.llblBoardShowHide.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.llblBoardShowHide.LinkColor = System.Drawing.Color.MediumSlateBlue
        Me.llblBoardShowHide.Location = New System.Drawing.Point(5, 83)
        Me.llblBoardShowHide.Name = "llblBoardShowHide"
        Me.llblBoardShowHide.Size = New System.Drawing.Size(250, 20)
        Me.llblBoardShowHide.TabIndex = 9
        Me.llblBoardShowHide.TabStop = True
        Me.llblBoardShowHide.Text = "▼ Показать экранную клавиатуру"
        Me.llblBoardShowHide.VisitedLinkColor = System.Drawing.Color.MediumSlateBlue
        '
        'btnEnterW
        '
        Me.btnEnterW.BackColor = System.Drawing.Color.White
        Me.btnEnterW.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEnterW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnterW.Font = New System.Drawing.Font("Segoe UI", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnEnterW.ForeColor = System.Drawing.Color.MediumSlateBlue
        Me.btnEnterW.Image = My.Resources.Resources.tick
        Me.btnEnterW.Location = New System.Drawing.Point(437, 9)
        Me.btnEnterW.Name = "btnEnterW"
        Me.btnEnterW.Size = New System.Drawing.Size(67, 64)
        Me.btnEnterW.TabIndex = 10
        Me.btnEnterW.UseVisualStyleBackColor = False
        '
        'FrmAllLetters
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(517, 293)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEnterW)
        Me.Controls.Add(Me.llblBoardShowHide)
        Me.Controls.Add(Me.llblBoardChange)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.tcBoard)
        Me.Controls.Add(Me.txtLetters)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAllLetters"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Назвать слово целиком"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.tcBoard.ResumeLayout(False)
        Me.tpABCDE.ResumeLayout(False)
        Me.tpQWERTY.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents txtLetters As System.Windows.Forms.TextBox
    Friend WithEvents btnA1 As ButtonChrome
    Friend WithEvents btnA2 As ButtonChrome
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnA3 As ButtonChrome
    Friend WithEvents btnA4 As ButtonChrome
    Friend WithEvents btnA5 As ButtonChrome
    Friend WithEvents btnA6 As ButtonChrome
    Friend WithEvents btnA7 As ButtonChrome
    Friend WithEvents btnA8 As ButtonChrome
    Friend WithEvents btnA9 As ButtonChrome
    Friend WithEvents btnA10 As ButtonChrome
    Friend WithEvents btnA11 As ButtonChrome
    Friend WithEvents btnA12 As ButtonChrome
    Friend WithEvents btnA13 As ButtonChrome
    Friend WithEvents btnA14 As ButtonChrome
    Friend WithEvents btnA15 As ButtonChrome
    Friend WithEvents btnA16 As ButtonChrome
    Friend WithEvents btnA17 As ButtonChrome
    Friend WithEvents btnA18 As ButtonChrome
    Friend WithEvents btnA19 As ButtonChrome
    Friend WithEvents btnA20 As ButtonChrome
    Friend WithEvents btnA21 As ButtonChrome
    Friend WithEvents btnA22 As ButtonChrome
    Friend WithEvents btnA23 As ButtonChrome
    Friend WithEvents btnA24 As ButtonChrome
    Friend WithEvents btnA25 As ButtonChrome
    Friend WithEvents btnA26 As ButtonChrome
    Friend WithEvents btnA27 As ButtonChrome
    Friend WithEvents btnA28 As ButtonChrome
    Friend WithEvents btnA29 As ButtonChrome
    Friend WithEvents btnA30 As ButtonChrome
    Friend WithEvents btnA31 As ButtonChrome
    Friend WithEvents btnA32 As ButtonChrome
    Friend WithEvents btnA33 As ButtonChrome
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnQ28 As ButtonChrome
    Friend WithEvents btnQ20 As ButtonChrome
    Friend WithEvents btnQ18 As ButtonChrome
    Friend WithEvents btnQ15 As ButtonChrome
    Friend WithEvents btnQ32 As ButtonChrome
    Friend WithEvents btnQ5 As ButtonChrome
    Friend WithEvents btnQ27 As ButtonChrome
    Friend WithEvents btnQ19 As ButtonChrome
    Friend WithEvents btnQ3 As ButtonChrome
    Friend WithEvents btnQ21 As ButtonChrome
    Friend WithEvents btnQ31 As ButtonChrome
    Friend WithEvents btnQ23 As ButtonChrome
    Friend WithEvents btnQ10 As ButtonChrome
    Friend WithEvents btnQ17 As ButtonChrome
    Friend WithEvents btnQ6 As ButtonChrome
    Friend WithEvents btnQ2 As ButtonChrome
    Friend WithEvents btnQ13 As ButtonChrome
    Friend WithEvents btnQ26 As ButtonChrome
    Friend WithEvents btnQ25 As ButtonChrome
    Friend WithEvents btnQ29 As ButtonChrome
    Friend WithEvents btnQ24 As ButtonChrome
    Friend WithEvents btnQ8 As ButtonChrome
    Friend WithEvents btnQ9 As ButtonChrome
    Friend WithEvents btnQ14 As ButtonChrome
    Friend WithEvents btnQ1 As ButtonChrome
    Friend WithEvents btnQ12 As ButtonChrome
    Friend WithEvents btnQ30 As ButtonChrome
    Friend WithEvents btnQ16 As ButtonChrome
    Friend WithEvents btnQ4 As ButtonChrome
    Friend WithEvents btnQ33 As ButtonChrome
    Friend WithEvents btnQ22 As ButtonChrome
    Friend WithEvents btnQ11 As ButtonChrome
    Friend WithEvents btnQ7 As ButtonChrome
    Friend WithEvents btnQbackspace As ButtonChrome
    Friend WithEvents tcBoard As System.Windows.Forms.TabControl
    Friend WithEvents tpABCDE As System.Windows.Forms.TabPage
    Friend WithEvents tpQWERTY As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents llblBoardChange As System.Windows.Forms.LinkLabel
    Friend WithEvents llblBoardShowHide As System.Windows.Forms.LinkLabel
    Friend WithEvents btnEnterW As System.Windows.Forms.Button

End Class
