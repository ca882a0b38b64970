Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Требуется переменная конструктора форм.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Освободить все используемые ресурсы.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Windows Form Designer generated code"

    ''' <summary>
    ''' Обязательный метод для поддержки конструктора - не изменяйте
    ''' содержимое данного метода при помощи редактора кода.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6})
        Me.MenuItem1.Text = "Файл"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Shortcut = System.Windows.Forms.Shortcut.AltF4
        Me.MenuItem6.Text = "Выход"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4})
        Me.MenuItem2.Text = "Помощь"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "О программе"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "Регистрация"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 272)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage1.Controls.Add(Me.ComboBox5)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(512, 246)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Ошибки синего экрана"
        '
        'ComboBox5
        '
        Me.ComboBox5.ItemHeight = 13
        Me.ComboBox5.Items.AddRange(New Object() {"0x00000001 -0", "0x0000000A -8", "0x0000000D -2", "0x0000001E -9", "0x00000020 -1", "0x0000002A -9", "0x0000002B -0", "0x0000002E -2", "0x00000031 -2", "0x00000032 -0", "0x00000035 -0", "0x00000036 -0", "0x0000003E -7", "0x0000003F -0", "0x00000040 -0", "0x00000041 -0", "0x00000048 -3", "0x00000049 -0", "0x0000004C -1", "0x0000004D -0", "0x0000004E -0", "0x00000050 -1", "0x00000051 -0", "0x00000058 -6", "0x00000067 -9", "0x00000069 -1", "0x0000006B -1", "0x00000071 -5", "0x00000073 -1", "0x00000074 -0", "0x00000075 -0", "0x00000076 -0", "0x00000077 -0", "0x00000079 -1", "0x0000007A -0", "0x0000007B -0", "0x0000007D -1", "0x0000007F -1", "0x00000080 -0", "0x00000085 -1", "0x0000008B -0", "0x0000008F -0", "0x00000090 -0", "0x00000092 -0", "0x00000093 -0", "0x00000094 -0", "0x00000096 -0", "0x00000097 -0"})
        Me.ComboBox5.Location = New System.Drawing.Point(120, 8)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(256, 21)
        Me.ComboBox5.TabIndex = 10
        Me.ComboBox5.Text = "Выбирать..."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 32)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(512, 216)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = ""
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage5.Controls.Add(Me.ComboBox1)
        Me.TabPage5.Controls.Add(Me.TextBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(512, 246)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Ошибки с сокетами"
        '
        'ComboBox1
        '
        Me.ComboBox1.ItemHeight = 13
        Me.ComboBox1.Items.AddRange(New Object() {"Ошибка 10000", "Ошибка 10013", "Ошибка 10048", "Ошибка 10049", "Ошибка 10047", "Ошибка 10037", "Ошибка 10009", "Ошибка 10053"})
        Me.ComboBox1.Location = New System.Drawing.Point(120, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(256, 21)
        Me.ComboBox1.TabIndex = 12
        Me.ComboBox1.Text = "Выбирать..."
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(0, 32)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(512, 216)
        Me.TextBox5.TabIndex = 11
        Me.TextBox5.Text = "В данный момент здесь представлен только ознакомительный список ошибок. Это и мн" & _
            "огое другое, будет доступно только зарегистрированным пользователям."
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Me.ComboBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(512, 246)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Поиск и устранение неисправностей "
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 32)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(512, 216)
        Me.TextBox4.TabIndex = 10
        Me.TextBox4.Text = ""
        '
        'ComboBox4
        '
        Me.ComboBox4.ItemHeight = 13
        Me.ComboBox4.Items.AddRange(New Object() {"Запуск средства Chkdsk при загрузке системы вызывает появление сообщения об ошибке «Не уда" & _
                    "ется открыть том для прямого доступа»", "Не удается запускать программы, если компьютер заражен вирусом SirCam", "Ошибки дисковода для чтения компакт-дисков или DVD-дисков могут привести к неожидан" & _
                    "ному завершению работы программы в Windows XP", "После установки пакета обновления 2 (SP2) для Windows XP компьютер начинает непрерывно пе" & _
                    "резагружаться", "После установки пакета обновления клиенту VPN не удается подключиться к сети предпри" & _
                    "ятия", "При выключении компьютера появляется сообщение об ошибке 0x000000D1", "При попытке завершить работу компьютера появляется сообщение «Теперь питание компьютера " & _
                    "можно отключить»", "Сообщение об ошибке Корзина на диске С:\ повреждена. Выполнить очистку Корзины на этом ди" & _
                    "ске?"""})
        Me.ComboBox4.Location = New System.Drawing.Point(120, 8)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(256, 21)
        Me.ComboBox4.TabIndex = 1
        Me.ComboBox4.Text = "Выбирать..."
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(512, 246)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Работа с реестром"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 32)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(512, 216)
        Me.TextBox2.TabIndex = 10
        Me.TextBox2.Text = ""
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"Ускорение меню Start", "Отмена пунктов меню Find и Run в меню Start", "Отмена вывода всех пиктограмм на рабочий стол", "Отмена просмотра списка дисков в My Computer", "Выключение анимации для окон", "Изменение значения MTU для определенного сетевого интерфейса", "Изменение размера пакета TCP/IP в Windows", "Запрет появления Network Neighborhood", "Изменение размера буфера прокрутки для Windows Telnet", "Увеличение тайм-аута для модема", "Отмена распределенного доступа к файлам и принтерам", "Выключение кэширования паролей", "Получение версии Windows", "Получение путей к системным каталогам", "Получение списка шрифтов и путей к ним", "Получение списка shared библиотек", "Уничтожение программ из списка Add/Remove Programs", "Добавление программ для одного запуска во время загрузки Windows", "Удаление пункта Избранное", "Удаление пункта Документы", "Управление количеством запоминаемых документов", "Автоматическое очищение списка недавно открытых документов", "Не запоминать открываемые документы", "Скрытие пунктов подменю из меню Настройка", "Удаление пункта найти", "Выключить компьютер можно двумя способами", "Удаление пункта Завершение сеанса из меню кнопки Пуск", "Контекстное меню кнопки Пуск", "Свойства папки"})
        Me.ComboBox2.Location = New System.Drawing.Point(120, 8)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(256, 21)
        Me.ComboBox2.TabIndex = 1
        Me.ComboBox2.Text = "Выбирать..."
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TabPage3.Controls.Add(Me.ComboBox6)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Controls.Add(Me.ComboBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(512, 246)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Ошибки при дозвоне в интернет"
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"Ошибка 800", "Ошибка 735", "Ошибка 738", "Ошибка 741", "Ошибка 789", "Ошибка 619", "Ошибка 691", "Ошибка 635", "Ошибка 630"})
        Me.ComboBox6.Location = New System.Drawing.Point(256, 8)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(248, 21)
        Me.ComboBox6.TabIndex = 11
        Me.ComboBox6.Text = "VPN..."
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(0, 32)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(512, 216)
        Me.TextBox3.TabIndex = 10
        Me.TextBox3.Text = "К сожаленью в данное  время в  разделе VPN  описан не полный список ошибок."
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {"Ошибка  600", "Ошибка  601", "Ошибка  602", "Ошибка  603", "Ошибка  604", "Ошибка  605", "Ошибка  606", "Ошибка  607", "Ошибка  608", "Ошибка  609", "Ошибка  610", "Ошибка  611", "Ошибка  612", "Ошибка  613", "Ошибка  614", "Ошибка  615", "Ошибка  616", "Ошибка  617", "Ошибка  618", "Ошибка  619", "Ошибка  620", "Ошибка  621", "Ошибка  622", "Ошибка  623", "Ошибка  624", "Ошибка  625", "Ошибка  626", "Ошибка  627", "Ошибка  628", "Ошибка  629", "Ошибка  630", "Ошибка  631", "Ошибка  632", "Ошибка  633", "Ошибка  634", "Ошибка  635", "Ошибка  636", "Ошибка  637", "Ошибка  638", "Ошибка  639", "Ошибка  640", "Ошибка  641", "Ошибка  642", "Ошибка  643", "Ошибка  644", "Ошибка  645", "Ошибка  646", "Ошибка  647", "Ошибка  648", "Ошибка  649", "Ошибка  650", "Ошибка  651", "Ошибка  652", "Ошибка  653", "Ошибка  654", "Ошибка  655", "Ошибка  656", "Ошибка  657", "Ошибка  658", "Ошибка  659", "Ошибка  660", "Ошибка  661", "Ошибка  662", "Ошибка  663", "Ошибка  664", "Ошибка  665", "Ошибка  666", "Ошибка  667", "Ошибка  668", "Ошибка  669", "Ошибка  670", "Ошибка  671", "Ошибка  672", "Ошибка  673", "Ошибка  674", "Ошибка  675", "Ошибка  676", "Ошибка  677", "Ошибка  678", "Ошибка  679", "Ошибка  680", "Ошибка  681", "Ошибка  691", "Ошибка  692", "Ошибка  695", "Ошибка  696", "Ошибка  697", "Ошибка  699", "Ошибка  700", "Ошибка  701", "Ошибка  703", "Ошибка  704", "Ошибка  705", "Ошибка  707", "Ошибка  708", "Ошибка  709", "Ошибка  710", "Ошибка  711", "Ошибка  712", "Ошибка  713", "Ошибка  714", "Ошибка  715", "Ошибка  716", "Ошибка  717", "Ошибка  718", "Ошибка  719", "Ошибка  720", "Ошибка  721", "Ошибка  722", "Ошибка  723", "Ошибка  726", "Ошибка  728", "Ошибка  729", "Ошибка  731", "Ошибка  732", "Ошибка  733", "Ошибка  734", "Ошибка  735", "Ошибка  736", "Ошибка  737", "Ошибка  738", "Ошибка  739", "Ошибка  740", "Ошибка  741", "Ошибка  742", "Ошибка  743", "Ошибка  751", "Ошибка  752", "Ошибка  753", "Ошибка  754", "Ошибка  755", "Ошибка  756", "Ошибка  757", "Ошибка  758", "Ошибка  760", "Ошибка  761", "Ошибка  763", "Ошибка  764", "Ошибка  765", "Ошибка  766", "Ошибка  767", "Ошибка  768", "Ошибка  769", "Ошибка  770", "Ошибка  771", "Ошибка  772", "Ошибка  773", "Ошибка  774", "Ошибка  775", "Ошибка  776", "Ошибка  777", "Ошибка  778", "Ошибка  779", "Ошибка  780", "Ошибка  781"})
        Me.ComboBox3.Location = New System.Drawing.Point(8, 8)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(240, 21)
        Me.ComboBox3.TabIndex = 1
        Me.ComboBox3.Text = "Выбирать..."
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(522, 275)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Errorer v2.1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox

#End Region

End Class
