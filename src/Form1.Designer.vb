<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.МенюToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.УстановитьСертификатыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОПрограммеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ВыходToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ВЭтуПапкуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ВДругуюПапкуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.МенюToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.УстановитьСартификатыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОПрограммеToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВыходToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВЭтуПапкуToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВДругуюПапкуToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.МенюToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.УстановитьСартификатыToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ОПрограммеToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВыходToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВЭтуПапкуToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВДругуюПапкуToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.МенюToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.УстановитьСертификатыToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВЭтуПапкуToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВДругуюToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ПропатчитьApkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОПрограммеToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ВыходToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ATE = New System.Windows.Forms.ToolStripMenuItem
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Button11 = New System.Windows.Forms.Button
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Proverka = New System.Windows.Forms.Label
        Me.proverkacer = New System.Windows.Forms.Label
        Me.FolderBrowserDialog3 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog
        Me.Textcurdir = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(394, 12)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(508, 101)
        Me.TextBox3.TabIndex = 5
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Apk|*.apk|Zip|*.zip"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(394, 119)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(260, 20)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(45, 296)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(242, 124)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'МенюToolStripMenuItem
        '
        Me.МенюToolStripMenuItem.Name = "МенюToolStripMenuItem"
        Me.МенюToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.МенюToolStripMenuItem.Text = "Меню"
        '
        'УстановитьСертификатыToolStripMenuItem
        '
        Me.УстановитьСертификатыToolStripMenuItem.Name = "УстановитьСертификатыToolStripMenuItem"
        Me.УстановитьСертификатыToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.УстановитьСертификатыToolStripMenuItem.Text = "Установить сертификаты"
        '
        'ОПрограммеToolStripMenuItem
        '
        Me.ОПрограммеToolStripMenuItem.Name = "ОПрограммеToolStripMenuItem"
        Me.ОПрограммеToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ОПрограммеToolStripMenuItem.Text = "О программе"
        '
        'ВыходToolStripMenuItem
        '
        Me.ВыходToolStripMenuItem.Name = "ВыходToolStripMenuItem"
        Me.ВыходToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ВыходToolStripMenuItem.Text = "Выход"
        '
        'ВЭтуПапкуToolStripMenuItem
        '
        Me.ВЭтуПапкуToolStripMenuItem.Name = "ВЭтуПапкуToolStripMenuItem"
        Me.ВЭтуПапкуToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ВЭтуПапкуToolStripMenuItem.Text = "В эту папку"
        '
        'ВДругуюПапкуToolStripMenuItem
        '
        Me.ВДругуюПапкуToolStripMenuItem.Name = "ВДругуюПапкуToolStripMenuItem"
        Me.ВДругуюПапкуToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ВДругуюПапкуToolStripMenuItem.Text = "В другую папку"
        '
        'МенюToolStripMenuItem1
        '
        Me.МенюToolStripMenuItem1.Name = "МенюToolStripMenuItem1"
        Me.МенюToolStripMenuItem1.Size = New System.Drawing.Size(53, 20)
        Me.МенюToolStripMenuItem1.Text = "Меню"
        '
        'УстановитьСартификатыToolStripMenuItem
        '
        Me.УстановитьСартификатыToolStripMenuItem.Name = "УстановитьСартификатыToolStripMenuItem"
        Me.УстановитьСартификатыToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.УстановитьСартификатыToolStripMenuItem.Text = "Установить сартификаты"
        '
        'ОПрограммеToolStripMenuItem1
        '
        Me.ОПрограммеToolStripMenuItem1.Name = "ОПрограммеToolStripMenuItem1"
        Me.ОПрограммеToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.ОПрограммеToolStripMenuItem1.Text = "О программе"
        '
        'ВыходToolStripMenuItem1
        '
        Me.ВыходToolStripMenuItem1.Name = "ВыходToolStripMenuItem1"
        Me.ВыходToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.ВыходToolStripMenuItem1.Text = "Выход"
        '
        'ВЭтуПапкуToolStripMenuItem1
        '
        Me.ВЭтуПапкуToolStripMenuItem1.Name = "ВЭтуПапкуToolStripMenuItem1"
        Me.ВЭтуПапкуToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.ВЭтуПапкуToolStripMenuItem1.Text = "В эту папку"
        '
        'ВДругуюПапкуToolStripMenuItem1
        '
        Me.ВДругуюПапкуToolStripMenuItem1.Name = "ВДругуюПапкуToolStripMenuItem1"
        Me.ВДругуюПапкуToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.ВДругуюПапкуToolStripMenuItem1.Text = "В другую папку"
        '
        'МенюToolStripMenuItem2
        '
        Me.МенюToolStripMenuItem2.Name = "МенюToolStripMenuItem2"
        Me.МенюToolStripMenuItem2.Size = New System.Drawing.Size(53, 20)
        Me.МенюToolStripMenuItem2.Text = "Меню"
        '
        'УстановитьСартификатыToolStripMenuItem1
        '
        Me.УстановитьСартификатыToolStripMenuItem1.Name = "УстановитьСартификатыToolStripMenuItem1"
        Me.УстановитьСартификатыToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.УстановитьСартификатыToolStripMenuItem1.Text = "Установить сартификаты"
        '
        'ОПрограммеToolStripMenuItem2
        '
        Me.ОПрограммеToolStripMenuItem2.Name = "ОПрограммеToolStripMenuItem2"
        Me.ОПрограммеToolStripMenuItem2.Size = New System.Drawing.Size(212, 22)
        Me.ОПрограммеToolStripMenuItem2.Text = "О программе"
        '
        'ВыходToolStripMenuItem2
        '
        Me.ВыходToolStripMenuItem2.Name = "ВыходToolStripMenuItem2"
        Me.ВыходToolStripMenuItem2.Size = New System.Drawing.Size(212, 22)
        Me.ВыходToolStripMenuItem2.Text = "Выход"
        '
        'ВЭтуПапкуToolStripMenuItem2
        '
        Me.ВЭтуПапкуToolStripMenuItem2.Name = "ВЭтуПапкуToolStripMenuItem2"
        Me.ВЭтуПапкуToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.ВЭтуПапкуToolStripMenuItem2.Text = "В эту папку"
        '
        'ВДругуюПапкуToolStripMenuItem2
        '
        Me.ВДругуюПапкуToolStripMenuItem2.Name = "ВДругуюПапкуToolStripMenuItem2"
        Me.ВДругуюПапкуToolStripMenuItem2.Size = New System.Drawing.Size(159, 22)
        Me.ВДругуюПапкуToolStripMenuItem2.Text = "В другую папку"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.МенюToolStripMenuItem3, Me.ATE})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(333, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'МенюToolStripMenuItem3
        '
        Me.МенюToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem, Me.УстановитьСертификатыToolStripMenuItem1, Me.ПропатчитьApkToolStripMenuItem, Me.ОПрограммеToolStripMenuItem3, Me.ВыходToolStripMenuItem3})
        Me.МенюToolStripMenuItem3.Name = "МенюToolStripMenuItem3"
        Me.МенюToolStripMenuItem3.Size = New System.Drawing.Size(53, 20)
        Me.МенюToolStripMenuItem3.Text = "Меню"
        '
        'ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem
        '
        Me.ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem.Name = "ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem"
        Me.ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem.Text = "Проверить наличие сертификатов в папке"
        '
        'УстановитьСертификатыToolStripMenuItem1
        '
        Me.УстановитьСертификатыToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ВЭтуПапкуToolStripMenuItem3, Me.ВДругуюToolStripMenuItem})
        Me.УстановитьСертификатыToolStripMenuItem1.Name = "УстановитьСертификатыToolStripMenuItem1"
        Me.УстановитьСертификатыToolStripMenuItem1.Size = New System.Drawing.Size(308, 22)
        Me.УстановитьСертификатыToolStripMenuItem1.Text = "Скачать и установить сертификаты"
        Me.УстановитьСертификатыToolStripMenuItem1.Visible = False
        '
        'ВЭтуПапкуToolStripMenuItem3
        '
        Me.ВЭтуПапкуToolStripMenuItem3.Name = "ВЭтуПапкуToolStripMenuItem3"
        Me.ВЭтуПапкуToolStripMenuItem3.Size = New System.Drawing.Size(159, 22)
        Me.ВЭтуПапкуToolStripMenuItem3.Text = "В эту папку"
        '
        'ВДругуюToolStripMenuItem
        '
        Me.ВДругуюToolStripMenuItem.Name = "ВДругуюToolStripMenuItem"
        Me.ВДругуюToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ВДругуюToolStripMenuItem.Text = "В другую папку"
        '
        'ПропатчитьApkToolStripMenuItem
        '
        Me.ПропатчитьApkToolStripMenuItem.Name = "ПропатчитьApkToolStripMenuItem"
        Me.ПропатчитьApkToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.ПропатчитьApkToolStripMenuItem.Text = "Пропатчить XML (A2SD)"
        Me.ПропатчитьApkToolStripMenuItem.Visible = False
        '
        'ОПрограммеToolStripMenuItem3
        '
        Me.ОПрограммеToolStripMenuItem3.Name = "ОПрограммеToolStripMenuItem3"
        Me.ОПрограммеToolStripMenuItem3.Size = New System.Drawing.Size(308, 22)
        Me.ОПрограммеToolStripMenuItem3.Text = "О программе"
        '
        'ВыходToolStripMenuItem3
        '
        Me.ВыходToolStripMenuItem3.Name = "ВыходToolStripMenuItem3"
        Me.ВыходToolStripMenuItem3.Size = New System.Drawing.Size(308, 22)
        Me.ВыходToolStripMenuItem3.Text = "Выход"
        '
        'ATE
        '
        Me.ATE.Image = CType(resources.GetObject("ATE.Image"), System.Drawing.Image)
        Me.ATE.Name = "ATE"
        Me.ATE.Size = New System.Drawing.Size(174, 20)
        Me.ATE.Text = "Android Translation Editor"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Tag = "Выберете папку в которую будут перемещены файлы"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(433, 145)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 50)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "TestButton"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(524, 146)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(85, 50)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "TestButton"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(332, 263)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(324, 237)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Подписать"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Имя подписанного файла"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Имя файла"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Путь к файлу"
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(150, 117)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(155, 20)
        Me.TextBox5.TabIndex = 18
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(92, 91)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(213, 20)
        Me.TextBox2.TabIndex = 17
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(92, 65)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ShortcutsEnabled = False
        Me.TextBox1.Size = New System.Drawing.Size(213, 20)
        Me.TextBox1.TabIndex = 16
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(6, 144)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(312, 50)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Подписать"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 37)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Обзор"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.RadioButton2)
        Me.TabPage2.Controls.Add(Me.RadioButton1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(324, 237)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Распаковать / Запаковать"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(208, 125)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(108, 30)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Обзор папки"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(8, 171)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(310, 43)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Выполнить"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(8, 125)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(194, 30)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "Перенести файл в папку с " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сертификатами и подписать его."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(221, 70)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Обзор"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(221, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Обзор"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(8, 99)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(308, 20)
        Me.TextBox7.TabIndex = 3
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(8, 35)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(308, 20)
        Me.TextBox6.TabIndex = 2
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(8, 76)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(109, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Запоковать APK"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(8, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(115, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Распоковать APK"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox15)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.TextBox14)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(324, 237)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "dex2jar"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(88, 94)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(219, 20)
        Me.TextBox15.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Путь к файлу"
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(8, 137)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(309, 48)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "Декомпилировать dex в jar"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(50, 68)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(257, 20)
        Me.TextBox14.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Файл"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(3, 15)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 35)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "Обзор"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(433, 201)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(85, 50)
        Me.Button7.TabIndex = 17
        Me.Button7.Text = "TestButton"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "APK|*.apk"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(604, 268)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(79, 20)
        Me.TextBox8.TabIndex = 18
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(604, 294)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(79, 20)
        Me.TextBox9.TabIndex = 19
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(433, 294)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(79, 20)
        Me.TextBox10.TabIndex = 21
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(433, 268)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(79, 20)
        Me.TextBox11.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(538, 271)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Имя"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(538, 297)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Путь"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Filter = "apktool file|apktool.yml"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(604, 336)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(79, 20)
        Me.TextBox12.TabIndex = 24
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(523, 334)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 25
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(604, 362)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(79, 20)
        Me.TextBox13.TabIndex = 26
        '
        'FolderBrowserDialog2
        '
        Me.FolderBrowserDialog2.Description = "Выберите папку с сертификатами."
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(437, 334)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 27
        Me.Button11.Text = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 1
        '
        'Timer4
        '
        Me.Timer4.Interval = 1
        '
        'Proverka
        '
        Me.Proverka.AutoSize = True
        Me.Proverka.Location = New System.Drawing.Point(315, 407)
        Me.Proverka.Name = "Proverka"
        Me.Proverka.Size = New System.Drawing.Size(13, 13)
        Me.Proverka.TabIndex = 29
        Me.Proverka.Text = "0"
        Me.Proverka.Visible = False
        '
        'proverkacer
        '
        Me.proverkacer.AutoSize = True
        Me.proverkacer.Location = New System.Drawing.Point(315, 394)
        Me.proverkacer.Name = "proverkacer"
        Me.proverkacer.Size = New System.Drawing.Size(13, 13)
        Me.proverkacer.TabIndex = 30
        Me.proverkacer.Text = "0"
        Me.proverkacer.Visible = False
        '
        'FolderBrowserDialog3
        '
        Me.FolderBrowserDialog3.ShowNewFolderButton = False
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.Filter = "Apk|*.apk"
        '
        'Textcurdir
        '
        Me.Textcurdir.Location = New System.Drawing.Point(486, 391)
        Me.Textcurdir.Name = "Textcurdir"
        Me.Textcurdir.Size = New System.Drawing.Size(168, 20)
        Me.Textcurdir.TabIndex = 31
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(333, 428)
        Me.Controls.Add(Me.Textcurdir)
        Me.Controls.Add(Me.proverkacer)
        Me.Controls.Add(Me.Proverka)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SmartApkTool "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents МенюToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents УстановитьСертификатыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОПрограммеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыходToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВЭтуПапкуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВДругуюПапкуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents МенюToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents УстановитьСартификатыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВЭтуПапкуToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВДругуюПапкуToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОПрограммеToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыходToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents МенюToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents УстановитьСартификатыToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВЭтуПапкуToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВДругуюПапкуToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОПрограммеToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыходToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents МенюToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents УстановитьСертификатыToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВЭтуПапкуToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВДругуюToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОПрограммеToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВыходToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ATE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ПропатчитьApkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Proverka As System.Windows.Forms.Label
    Friend WithEvents ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents proverkacer As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog3 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Textcurdir As System.Windows.Forms.TextBox
End Class
