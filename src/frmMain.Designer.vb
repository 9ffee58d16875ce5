<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnClear = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtSource = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtRapport = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnCalc_1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblPrintRes_1 = New System.Windows.Forms.Label
        Me.txtPricePaper = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtWidthPaper = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtLongPaper = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLong = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblPrintRes_3 = New System.Windows.Forms.Label
        Me.txtHeigth3 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnClear3 = New System.Windows.Forms.Button
        Me.btnCalc3 = New System.Windows.Forms.Button
        Me.txtWidthKafel2 = New System.Windows.Forms.TextBox
        Me.txtLongKafel2 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtWidth3 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtLong3 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblPrintRes_2 = New System.Windows.Forms.Label
        Me.btnClear_2 = New System.Windows.Forms.Button
        Me.btnCalc_2 = New System.Windows.Forms.Button
        Me.txtWidthKafel = New System.Windows.Forms.TextBox
        Me.txtLong_Kafel = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtWidth_2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtLong_2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.btnAbout = New System.Windows.Forms.Button
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(294, 401)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnClear)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.txtSource)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtRapport)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.btnCalc_1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.txtPricePaper)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtWidthPaper)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtLongPaper)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtHeight)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtWidth)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtLong)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(286, 375)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Количество обоев"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(152, 336)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 10
        Me.btnClear.Text = "Очистить"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 152)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'txtSource
        '
        Me.txtSource.Location = New System.Drawing.Point(152, 152)
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(120, 20)
        Me.txtSource.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(168, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Запас на резку"
        '
        'txtRapport
        '
        Me.txtRapport.Location = New System.Drawing.Point(152, 112)
        Me.txtRapport.Name = "txtRapport"
        Me.txtRapport.Size = New System.Drawing.Size(120, 20)
        Me.txtRapport.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(144, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Шаг орнамента (раппорт)"
        '
        'btnCalc_1
        '
        Me.btnCalc_1.Location = New System.Drawing.Point(64, 336)
        Me.btnCalc_1.Name = "btnCalc_1"
        Me.btnCalc_1.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc_1.TabIndex = 9
        Me.btnCalc_1.Text = "Рассчитать"
        Me.btnCalc_1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPrintRes_1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 100)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Расчет"
        '
        'lblPrintRes_1
        '
        Me.lblPrintRes_1.Location = New System.Drawing.Point(8, 16)
        Me.lblPrintRes_1.Name = "lblPrintRes_1"
        Me.lblPrintRes_1.Size = New System.Drawing.Size(248, 80)
        Me.lblPrintRes_1.TabIndex = 14
        '
        'txtPricePaper
        '
        Me.txtPricePaper.Location = New System.Drawing.Point(152, 192)
        Me.txtPricePaper.Name = "txtPricePaper"
        Me.txtPricePaper.Size = New System.Drawing.Size(120, 20)
        Me.txtPricePaper.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(168, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Цена рулона"
        '
        'txtWidthPaper
        '
        Me.txtWidthPaper.Location = New System.Drawing.Point(152, 72)
        Me.txtWidthPaper.Name = "txtWidthPaper"
        Me.txtWidthPaper.Size = New System.Drawing.Size(120, 20)
        Me.txtWidthPaper.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(168, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Ширина рулона"
        '
        'txtLongPaper
        '
        Me.txtLongPaper.Location = New System.Drawing.Point(152, 32)
        Me.txtLongPaper.Name = "txtLongPaper"
        Me.txtLongPaper.Size = New System.Drawing.Size(120, 20)
        Me.txtLongPaper.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(168, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Длина рулона"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(8, 112)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(120, 20)
        Me.txtHeight.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Высота комнаты"
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(8, 72)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(120, 20)
        Me.txtWidth.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Ширина комнаты"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Длина комнаты"
        '
        'txtLong
        '
        Me.txtLong.Location = New System.Drawing.Point(8, 32)
        Me.txtLong.Name = "txtLong"
        Me.txtLong.Size = New System.Drawing.Size(120, 20)
        Me.txtLong.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(286, 375)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Количество кафеля"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.lblPrintRes_3)
        Me.GroupBox3.Controls.Add(Me.txtHeigth3)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.btnClear3)
        Me.GroupBox3.Controls.Add(Me.btnCalc3)
        Me.GroupBox3.Controls.Add(Me.txtWidthKafel2)
        Me.GroupBox3.Controls.Add(Me.txtLongKafel2)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.txtWidth3)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtLong3)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(272, 200)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Настенный кафель"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(184, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'lblPrintRes_3
        '
        Me.lblPrintRes_3.Location = New System.Drawing.Point(56, 144)
        Me.lblPrintRes_3.Name = "lblPrintRes_3"
        Me.lblPrintRes_3.Size = New System.Drawing.Size(208, 24)
        Me.lblPrintRes_3.TabIndex = 14
        '
        'txtHeigth3
        '
        Me.txtHeigth3.Location = New System.Drawing.Point(8, 72)
        Me.txtHeigth3.Name = "txtHeigth3"
        Me.txtHeigth3.Size = New System.Drawing.Size(120, 20)
        Me.txtHeigth3.TabIndex = 9
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(122, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Высота стен  комнаты"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(8, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Расчет:"
        '
        'btnClear3
        '
        Me.btnClear3.Location = New System.Drawing.Point(152, 168)
        Me.btnClear3.Name = "btnClear3"
        Me.btnClear3.Size = New System.Drawing.Size(75, 23)
        Me.btnClear3.TabIndex = 13
        Me.btnClear3.Text = "Очистить"
        Me.btnClear3.UseVisualStyleBackColor = True
        '
        'btnCalc3
        '
        Me.btnCalc3.Location = New System.Drawing.Point(32, 168)
        Me.btnCalc3.Name = "btnCalc3"
        Me.btnCalc3.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc3.TabIndex = 12
        Me.btnCalc3.Text = "Рассчитать"
        Me.btnCalc3.UseVisualStyleBackColor = True
        '
        'txtWidthKafel2
        '
        Me.txtWidthKafel2.Location = New System.Drawing.Point(144, 112)
        Me.txtWidthKafel2.Name = "txtWidthKafel2"
        Me.txtWidthKafel2.Size = New System.Drawing.Size(120, 20)
        Me.txtWidthKafel2.TabIndex = 11
        '
        'txtLongKafel2
        '
        Me.txtLongKafel2.Location = New System.Drawing.Point(8, 112)
        Me.txtLongKafel2.Name = "txtLongKafel2"
        Me.txtLongKafel2.Size = New System.Drawing.Size(120, 20)
        Me.txtLongKafel2.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(160, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Ширина кафеля"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Длина кафеля"
        '
        'txtWidth3
        '
        Me.txtWidth3.Location = New System.Drawing.Point(144, 32)
        Me.txtWidth3.Name = "txtWidth3"
        Me.txtWidth3.Size = New System.Drawing.Size(120, 20)
        Me.txtWidth3.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(160, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Ширина комнаты"
        '
        'txtLong3
        '
        Me.txtLong3.Location = New System.Drawing.Point(8, 32)
        Me.txtLong3.Name = "txtLong3"
        Me.txtLong3.Size = New System.Drawing.Size(120, 20)
        Me.txtLong3.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Длина комнаты"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.lblPrintRes_2)
        Me.GroupBox2.Controls.Add(Me.btnClear_2)
        Me.GroupBox2.Controls.Add(Me.btnCalc_2)
        Me.GroupBox2.Controls.Add(Me.txtWidthKafel)
        Me.GroupBox2.Controls.Add(Me.txtLong_Kafel)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtWidth_2)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtLong_2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 160)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Напольный кафель"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Location = New System.Drawing.Point(8, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Расчет:"
        '
        'lblPrintRes_2
        '
        Me.lblPrintRes_2.Location = New System.Drawing.Point(56, 104)
        Me.lblPrintRes_2.Name = "lblPrintRes_2"
        Me.lblPrintRes_2.Size = New System.Drawing.Size(208, 24)
        Me.lblPrintRes_2.TabIndex = 10
        '
        'btnClear_2
        '
        Me.btnClear_2.Location = New System.Drawing.Point(152, 128)
        Me.btnClear_2.Name = "btnClear_2"
        Me.btnClear_2.Size = New System.Drawing.Size(75, 23)
        Me.btnClear_2.TabIndex = 6
        Me.btnClear_2.Text = "Очистить"
        Me.btnClear_2.UseVisualStyleBackColor = True
        '
        'btnCalc_2
        '
        Me.btnCalc_2.Location = New System.Drawing.Point(32, 128)
        Me.btnCalc_2.Name = "btnCalc_2"
        Me.btnCalc_2.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc_2.TabIndex = 5
        Me.btnCalc_2.Text = "Рассчитать"
        Me.btnCalc_2.UseVisualStyleBackColor = True
        '
        'txtWidthKafel
        '
        Me.txtWidthKafel.Location = New System.Drawing.Point(144, 72)
        Me.txtWidthKafel.Name = "txtWidthKafel"
        Me.txtWidthKafel.Size = New System.Drawing.Size(120, 20)
        Me.txtWidthKafel.TabIndex = 4
        '
        'txtLong_Kafel
        '
        Me.txtLong_Kafel.Location = New System.Drawing.Point(8, 72)
        Me.txtLong_Kafel.Name = "txtLong_Kafel"
        Me.txtLong_Kafel.Size = New System.Drawing.Size(120, 20)
        Me.txtLong_Kafel.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(160, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Ширина кафеля"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Длина кафеля"
        '
        'txtWidth_2
        '
        Me.txtWidth_2.Location = New System.Drawing.Point(144, 32)
        Me.txtWidth_2.Name = "txtWidth_2"
        Me.txtWidth_2.Size = New System.Drawing.Size(120, 20)
        Me.txtWidth_2.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(160, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Ширина комнаты"
        '
        'txtLong_2
        '
        Me.txtLong_2.Location = New System.Drawing.Point(8, 32)
        Me.txtLong_2.Name = "txtLong_2"
        Me.txtLong_2.Size = New System.Drawing.Size(120, 20)
        Me.txtLong_2.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Длина комнаты"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnAbout)
        Me.TabPage3.Controls.Add(Me.txtHelp)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(286, 375)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Помощь"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(184, 344)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(91, 23)
        Me.btnAbout.TabIndex = 1
        Me.btnAbout.Text = "О программе"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'txtHelp
        '
        Me.txtHelp.Location = New System.Drawing.Point(8, 8)
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Size = New System.Drawing.Size(272, 328)
        Me.txtHelp.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 395)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Расчет - обоев и кафеля"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLong As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtPricePaper As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtWidthPaper As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLongPaper As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCalc_1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrintRes_1 As System.Windows.Forms.Label
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtRapport As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtWidth_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtLong_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtWidthKafel As System.Windows.Forms.TextBox
    Friend WithEvents txtLong_Kafel As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblPrintRes_2 As System.Windows.Forms.Label
    Friend WithEvents btnClear_2 As System.Windows.Forms.Button
    Friend WithEvents btnCalc_2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrintRes_3 As System.Windows.Forms.Label
    Friend WithEvents txtHeigth3 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnClear3 As System.Windows.Forms.Button
    Friend WithEvents btnCalc3 As System.Windows.Forms.Button
    Friend WithEvents txtWidthKafel2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLongKafel2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtWidth3 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtLong3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox

End Class
