''' <summary>
''' Main window of the reference. Each of the five tab pages pairs a combo box (two on the dial-up
''' page) with a read-only multiline text box, and picking an item writes the matching explanation
''' into that box. The item lists are filled in InitializeComponent and the explanations live in the
''' Select Case blocks below. The two are joined only by the visible item text, so adding, renaming
''' or respelling an entry means editing both places with exactly the same string. Tabs appear in
''' the order the pages are added to TabControl1 (blue screen, registry, dial-up, sockets,
''' troubleshooting), not in the order of their TabIndex values or their numbers.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates every control and menu item. The Handles clauses in this class
    ''' attach as each WithEvents field is assigned inside that call. No control can be used before
    ''' it, and no handler here can run earlier.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor runs first, so the form's own state exists before
        ' InitializeComponent adds controls, menus and item lists to it. Code that touches a
        ' control belongs after the InitializeComponent call, because until then every WithEvents
        ' field is Nothing and no Handles clause has attached.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Handles the top-level "Файл" item, whose only child is "Выход". Windows opens the submenu
    ''' itself, not this handler.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    End Sub

    ''' <summary>
    ''' The "Выход" item under "Файл". The designer gives it Shortcut AltF4, so that key combination
    ''' runs this handler as a menu command.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Close raises FormClosing before the window goes away. This class handles neither
        ' FormClosing nor FormClosed, so nothing here can cancel the close.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The "О программе" item under "Помощь".
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' A fresh instance is created on every click, so the window always opens in its designer
        ' state. The local variable is the only reference to it; the window is disposed once it
        ' is closed.
        Dim aboutForm As System.Windows.Forms.Form = New Form2
        ' ShowDialog is modal: Form1 takes no input and this call does not return until the window
        ' is closed. A second click cannot open a second copy in the meantime.
        aboutForm.ShowDialog()
        ' A form shown with ShowDialog is only hidden when the user closes it, so this explicit
        ' Dispose releases its window and child controls. It runs only after ShowDialog has
        ' returned, and aboutForm is not used again after it.
        aboutForm.Dispose()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Wired to TabControl1.SelectedIndexChanged, which is raised on each tab switch. Nothing in
    ''' this class clears the text boxes, so each tab keeps its last explanation across switches.
    ''' Each page is 512 by 246 at (4, 22) inside the 520 by 272 control: 4 + 512 + 4 = 520 across
    ''' and 22 + 246 + 4 = 272 down, where 22 is the height of the tab header row.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The "Регистрация" item under "Помощь"; same pattern as the About handler above.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' A new instance on every click; no state carries over between openings through this
        ' reference.
        Dim registrationForm As System.Windows.Forms.Form = New Form4
        ' Modal, like the About window; Form1 waits on this line until the window is closed.
        registrationForm.ShowDialog()
        ' This is the same release step as the About window. Closing the dialog only hides it, so
        ' Dispose frees it once ShowDialog returns, and the next click builds a new Form4 rather
        ' than reusing this one.
        registrationForm.Dispose()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Raised only by clicks on the bare background of the blue-screen page. Clicks on ComboBox5 or
    ''' TextBox1 go to those controls instead.
    ''' </summary>
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Fills TextBox1 on the blue-screen tab. Each key is a stop code written as eight hex digits,
    ''' then a space, a hyphen and a number, exactly as in ComboBox5.Items. Nothing parses the code
    ''' or the suffix. The whole string is only a lookup key, so the suffix has to be copied along
    ''' with the code.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' Matching on Text rather than SelectedIndex means the designer list can be reordered
        ' freely. But a Case whose string differs from its item by one character, one space or one
        ' leading zero never runs. There is no Case Else. An unmatched item, or the placeholder
        ' "Выбирать..." set in the designer, leaves TextBox1 as it was, which is empty at start.
        Select Case ComboBox5.Text

            ' This key has to match the ComboBox5 item character for character, including the
            ' space before the hyphen and the digit after it. If either is dropped, this branch
            ' can no longer be reached from the list.
            Case "0x00000001 -0"
                ' Pieces joined only with "& _" are one source line broken for readability, and
                ' they display as one paragraph. TextBox1 wraps that paragraph to its 512-pixel
                ' width because WordWrap keeps its default and ScrollBars is Vertical only. A
                ' visible line break needs vbNewLine, which is CR+LF, the pair a Windows multiline
                ' text box needs to start a new line. The row of equals signs divides the
                ' related-codes header from the explanation. Entries without related codes, like
                ' this one, start straight with the divider.
                TextBox1.Text = "=================================================================================" & vbNewLine & _
                                "Это внутренняя ошибка ядра (kernel). " & _
                                "Ошибка может возникнуть из-за несовпадения KeEnterCricticalRegion и KeLeaveCriticalRegion в файловой системе. "
            ' Each related code is followed by vbNewLine, so they stack one per line. The extra
            ' vbNewLine after the last one leaves a blank line above the divider. The 0x00000049
            ' entry tells the reader to treat that stop like this one, so a change to the advice
            ' here may need the same change there.
            Case "0x0000000A -8"
                ' Related codes come first, one per line, then a blank line, the divider and the
                ' explanation. The Прим note starts on a new line because of the vbNewLine after
                ' the explanation, and the verifier path stays in the same paragraph as the note.
                TextBox1.Text = "Общие ошибки: 0x00000009" & vbNewLine & _
                                "0x00000008" & vbNewLine & _
                                "0x00000007" & vbNewLine & _
                                "0x00000006" & vbNewLine & _
                                "0x00000005" & vbNewLine & _
                                "0x00000004" & vbNewLine & _
                                "0x00000003" & vbNewLine & _
                                "0x00000002." & vbNewLine & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Была сделана попытка затронуть виртуальную память на внутреннем процессе IRQ уровня, который слишком высок. " & _
                                "Если kernel debugger доступен, вы можете отследить, где именно система запнулась. " & _
                                "Наиболее частая причина возникновения - драйвер устройства использует неверный адрес.  " & vbNewLine & _
                                  "Прим: Имейте ввиду, что эта ошибка возникает в 99% из-за <кривых> драйверов. Некоторые из них в Windows XP вы можете обнаружить используя утилиту verifier.exe: " & _
                                "Start (Пуск) -> Run (Выполнить) -> verifier.exe  "

            ' VB string literals have no escape sequences, so backslashes in paths such as
            ' NTOS\EX\EXLEVELS.H are shown as typed and need no doubling. The same holds for every
            ' registry and folder path in this file.
            Case "0x0000000D -2"
                ' The header puts the two related codes on separate lines, and the second one
                ' carries a leading space that shows as a small indent. The pair of vbNewLine
                ' before Параметры leaves a blank line, so the parameter list reads as its own
                ' block.
                TextBox1.Text = "Общие ошибки: 0x0000000B " & vbNewLine & _
                                " 0x0000000C." & vbNewLine & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                            "Попытайтесь установить взаимоисключения используя NTOS\EX\EXLEVELS.H файл заголовков. " & _
                            "Вы должны найти точки взаимодействия и определить, какие из них пытаются получить доступ " & _
                            "к этому уровню в неверной последовательности. " & vbNewLine & vbNewLine & _
                            "Параметры: 1 - настоящая нить уровня взаимодействия 2 - уровень взаимодействия пытающийся получить доступ "

            ' The related codes run over two continued source lines with no vbNewLine between
            ' them, so they display as one comma-separated list that wraps. Only after the closing
            ' full stop does vbNewLine move the divider onto its own line.
            Case "0x0000001E -9"
                ' A single vbNewLine after the list puts the divider directly under it with no
                ' blank line between them. The explanation then runs as one wrapped paragraph
                ' until the double vbNewLine that sets off its last two sentences.
                TextBox1.Text = "Общие ошибки: 0x0000000E, 0x0000000F, 0x00000010, 0x0000011, 0x0000012, 0x0000013, 0x0000014, 0x0000015, 0x0000016" & _
                                ", 0x0000017, 0x0000018, 0x0000019, 0x000001A, 0x000001B, 0x000001C, 0x000001D." & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Это очень часто встречающаяся ошибка. Обычно исключённый адрес указывает на " & _
                                "драйвер или функцию, которая вызвала стоп-экран. Всегда обращайте внимание не только на " & _
                                "указанный драйвер, но и на сам адрес или имидж, содержащий эту ошибку. " & _
                                "Обычно это код исключения 0x80000003. Эта ошибка означает, что точка прерывания или суждение " & _
                                "было достигнуто при обращении к памяти, но система загрузилась с /NODEBUG ключа. " & _
                                "Это ошибка не должна появляться слишком часто. Если ошибка появляется постоянно, " & _
                                "убедитесь, что отладчик (debugger) подключён и система загружается с /DEBUG switch. " & _
                                "На неИнтеловских системах, если адресс исключения 0XBFC0304, ошибка появляется вследствие " & _
                                "кеширования процессора. Если ошибка будет появляться снова, свяжитесь с производителями. " & vbNewLine & vbNewLine & _
                                "Как правило, требуется анализ второго параметра этого сообщения, " & _
                                "который указывает на адрес драйвера/функции, которая была причиной проблемы. "

            ' The text ends with vbNewLine, so the box shows a trailing empty line. This has no
            ' other effect: TextBox1 is ReadOnly and its whole Text is replaced on the next
            ' matching pick.
            Case "0x00000020 -1"
                ' The explanation splits into two paragraphs at the vbNewLine before the IRQL
                ' sentence. That second paragraph opens with a space, which shows as a
                ' one-character indent.
                TextBox1.Text = "Общие ошибки: 0x0000001F. " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Название ошибки указывает на повреждённый/отключённый APC счётчик. Если счётчик " & _
                                "показывает значение не равное нулю, то он и есть источник проблемы. " & _
                                "Отрицательное значение указывает на то, что файловая система вызывала FsRtlEnterFileSystem " & _
                                "большее количество раз чем FsRtlExitFileSystem. " & _
                                "Положительное значение указывает наоборот FsRtlExitFileSystem было вызвано большее количество раз чем FsRtlEnterFileSystem. " & _
                                "Если у вас такая ситуация, проверьте все файловые системы установленные на машине. Сторонние перенаправители более всего " & _
                                "подозреваются в сбое, так как они не были так тщательно протестированы, как NTFS, FAT, HPFS и RDR. " & vbNewLine & _
                                " Текущий IRQL должен быть равен 0. Если нет, то определённый порядок аннулирования драйверов может быть причиной возникновения " & _
                                "ошибки, возвращаясь на высоком уровне IRQ. Всегда пытайтесь заметить, что вы делали или какие приложения закрывали, какие драйвера были " & _
                                "установлены на момент возникновения синего экрана. Этот симптом указывает на серьёзную проблему в драйверах третьей стороны. " & vbNewLine

            ' Every key in this block is distinct, so the position of this Case among the others
            ' has no effect on which Case runs. Only the exact key text matters.
            Case "0x0000002A -9"
                ' The nine related codes are broken over two source lines, but they join into one
                ' wrapped line because no vbNewLine sits between the pieces. The single parameter
                ' line is set off by a blank line after the explanation.
                TextBox1.Text = "Общие ошибки: 0x00000029, 0x00000028, 0x00000027, 0x00000026, 0x00000025, 0x00000024, 0x00000023, 0x00000022, " & _
                                "0x00000021. " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "IRP неожиданно был обнаружен на несоответствующем состоянии; это когда поле или несколько полей были " & _
                                "несовместимы с сохранившемся состоянием IRP. Например, IRP, который был закончен указывался, как всё ещё " & _
                                "ждущий выполнения команд драйвера какого-либо устройства. " & vbNewLine & vbNewLine & _
                                "1 - адрес на котором IRP был найден в несоответствующем состоянии "

            ' This entry has no related codes, so its text begins straight with the divider row.
            Case "0x0000002B -0"
                ' Here the divider literal ends in a space, and vbNewLine is a separate continued
                ' piece. The result is the same as in the other entries: a divider line followed
                ' by the explanation paragraph.
                TextBox1.Text = "================================================================================= " & _
                                vbNewLine & _
                                "Эта ошибка указывает а то, что область стека ядра переполнено. Это может возникнуть, когда " & _
                                "драйвер ядра использует слишком много места в области стека. Это так же может случиться, когда " & _
                                "серьёзная ошибка в самом ядре. "

            ' This is the key for the memory-error entry, whose header names two related codes.
            Case "0x0000002E -2"
                ' The layout is related codes, divider, explanation, a blank line, and then the
                ' four numbered parameters as one wrapped line. The 0x8XXXXXXX in the text is
                ' literal wording; the code does not fill it in.
                TextBox1.Text = "Общие ошибки: 0x0000002D, 0x0000002C. " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Этот стоп чаще всего вызывается ошибкой в памяти системы. Так же это может " & _
                                "случиться, когда драйвер обращается к 0x8XXXXXXX адресу памяти, который не существует. " & vbNewLine & vbNewLine & _
                                "1 - адрес виртуальной памяти, который стал причиной ошибки, 2 - физический адрес причины ошибки," & _
                                " 3 - регистрация статуса процессора (PSR), 4 - регистрация инструкции ошибки (FIR) "

            ' This key is matched by string alone. A reordered or resorted ComboBox5 list still
            ' reaches it as long as the item text is unchanged.
            Case "0x00000031 -2"
                ' The text ends with vbNewLine, so as in the 0x00000020 entry the box shows an
                ' empty last line. That only affects how the text looks.
                TextBox1.Text = "Общие ошибки: 0x0000002F, 0x00000030. " & _
                                "=================================================================================" & vbNewLine & _
                                "Инициализация системы не прошла на ранней стадии. Нужно более детально установить " & _
                                "ошибку, так как этот код вам не говорит практический ни о чём. " & vbNewLine

            ' This key's text has only a header and parameters, with no explanation paragraph
            ' between the divider and the Параметры line.
            Case "0x00000032 -0"
                ' The header, the divider and then the parameter list follow each other directly,
                ' with no blank line before the list. The trailing vbNewLine leaves an empty line
                ' at the bottom.
                TextBox1.Text = "Общие ошибки: 0x00000033, 0x00000034 " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Параметры: 1 - код статуса системы, который описывает почему система решила, что " & _
                                "инициализация не прошла, 2 - указывает место внутри INIT.C, где ошибка инициализации фазы 1 произошла. " & vbNewLine

            ' This key has no related codes, so the text opens with the divider.
            Case "0x00000035 -0"
                ' The long explanation is one paragraph built from continued pieces. The only
                ' visible breaks are the one after the divider and the pair before the IRP
                ' parameter.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Драйвер высшего уровня пытался вызвать драйвер низшего уровня через IoCallDriver() " & _
                                "интерфейс, но в запасе не было свободного места в области стека, поэтому драйвер низшего уровня не сможет " & _
                                "достичь нужных параметров, так как для него вообще нет никаких параметров. Это гибельная ситуация, так как " & _
                                "драйвер высшего уровня считает, что заполнил параметры для драйвера низшего уровня (что-то он должен был " & _
                                "сделать, чтобы вызвать драйвер низшего уровня). Тем не менее, так как для последнего драйвера нет свободного " & _
                                "места в области стека, составитель аннулировал конец пакета. Это означает, что, скорее всего, какая-то другая " & _
                                "память была повреждена.  " & vbNewLine & vbNewLine & _
                                "Параметры: 1 - адрес IRP "

            ' This is the key for the device-object deletion entry, which has no related codes.
            Case "0x00000036 -0"
                ' The shape matches 0x00000035: divider, explanation paragraph, a blank line, then
                ' the single object-address parameter.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Драйвер устройства пытался удалить из системы одно из объектов его устройства, но " & _
                                "счётчик обращений этого объекта не был равен 0, означающий что для этого объекта всё ещё были невыполненные " & _
                                "задачи (счётчик указывает номер причин, почему данный объект на может быть удалён). " & _
                                "Это ошибка вызова драйвера. " & vbNewLine & vbNewLine & _
                                "Параметры: 1 - адрес объекта  "

            ' This key's header lists seven related codes, all on one line.
            Case "0x0000003E -7"
                ' There is no vbNewLine inside the related-code list, so the seven codes wrap as
                ' one line. The explanation after the divider is a single paragraph with no
                ' parameter block.
                TextBox1.Text = "Общие ошибки: 0x00000037, 0x00000038, 0x00000039, 0x0000003A, 0x0000003B, 0x0000003C, 0x0000003D " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Мультипроцессорная система не симметрична по отношению друг к другу. " & _
                                "Чтобы быть симметричными, процессоры должны быть одного типа и уровня. Например, попытка " & _
                                "использовать процессор уровня Pentium и 80486 вызовет ошибку. Кроме того, на х86 системах, " & _
                                "возможность вычислений с плавающей точкой должны быть на обоих процессорах или ни на одном "

            ' This is the key for the page-table-entry entry.
            Case "0x0000003F -0"
                ' The run of spaces before the debugger command is kept exactly as typed and
                ' separates the command from the sentence on screen.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Не хватает РТЕ (page file entries). Обычно причиной является драйвер, который плохо вычищает " & _
                                "файл подкачки (swap). Если отладчик ядра (kernel debugger) доступен проследите, где система запнулась " & _
                                "и введите следующую команду:     !sysptes(3)"

            ' Spaces inside a literal are shown as typed; a text box does not collapse runs of
            ' spaces. The wide gaps in the IoBuildPartialMdl signature further down stay exactly
            ' as written.
            Case "0x00000040 -0"
                ' The function signature is split over two continued pieces with no line break
                ' between them, so it shows as one wrapped line after the blank line.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Драйвер вызвал функцию IoBuildPartialMdl() и послал ей MDL, чтобы выявить часть источника " & _
                                "MDL, но цель MDL не достаточно большая, чтобы отобразить пределы требуемых адресов. " & _
                                "Это ошибка драйвера. Источник и цель MDL, так же как длинна линии адресов определения " & _
                                "являются аргументами IoBuildPartialMdl() функции:  " & vbNewLine & vbNewLine & _
                                "IoBuildPartialMdl(    IN PMDL SourceMdl,      IN OUT PMDL TargetMdl,  " & _
                                "IN PVOID VirtualAddress,       IN ULONG Length )  "

            ' This is the key for the nonpaged pool entry, which has no related codes.
            Case "0x00000041 -0"
                ' The two debugger values are numbered inside the paragraph itself rather than set
                ' off as a Параметры block after a blank line.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Если отладчик ядра (kernel debugger) доступен, команда Виртуальной Машины (VM) показывает " & _
                                "различные величины: 1 - величина запроса, который не может быть удовлетворён, " & _
                                "2 - номер страниц, которые были использованы из nonpaged pool  "

            ' This key's header lists three related codes.
            Case "0x00000048 -3"
                ' The text is a header, the divider and a one-paragraph explanation, with no
                ' parameter block after it.
                TextBox1.Text = "Общие ошибки: 0x00000045, 0x00000046, 0x00000047 " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Это ошибка указывает, что I/O Request Packet (IRP), который должен быть завершён, " & _
                                "имеет порядок отмены определённый в нём, означая, что пакет в таком положении, что может " & _
                                "быть отменен. Тем не менее, пакет не относиться более к драйверу, так как он уже вошёл в стадию завершения.  "

            ' Refers the reader to the 0x0000000A entry for handling, so the two texts need to
            ' stay in agreement.
            Case "0x00000049 -0"
                ' The cross-reference inside the text uses the short form 0x0A, which matches no
                ' key in this Select Case. It is meant for the reader; nothing looks it up.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Означает именно то, что пишет: ошибка страницы с выключенным прерыванием. " & _
                                "Рассматривайте эту ошибку, так же как 0x0A. "

            ' This is the key for the boot-time entry whose explanation walks through several
            ' sub-codes.
            Case "0x0000004C -1"
                ' Each sub-code paragraph (x218, x21A, x221) begins after a vbNewLine, so they
                ' stack as separate paragraphs. These x-values are text only; nothing in the form
                ' maps them to other Cases.
                TextBox1.Text = "Общие ошибки: 0x0000004B, 0x0000004C. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Если ошибка появиться во время загрузки NT, загрузка прервётся синим экраном. " & _
                                "Наиболее частые причины:  " & vbNewLine & _
                                " x218 - необходимая библиотека реестра не может быть загружена. Этот файл может " & _
                                "отсутствовать или быть повреждённым. Чтобы решить эту проблему, вам понадобиться эмерженси загрузочная дискета. " & vbNewLine & _
                                "Драйвер может иметь повреждённый ключ реестра во время загрузки в память, или память, в " & _
                                "которую происходила загрузка этого ключа, может быть и не память на самом деле. Особенно AST EISA машины с 16М и выше " & _
                                "памятью должны иметь доступ к памяти выше 16М, т.е. в утилите конфигурации EISA этот параметр должен быть ENABLED " & _
                                "(разрешён). Иначе файл, который загрузится в ту память, при чтении покажет - 0xffffffff. " & vbNewLine & _
                                "x21A - или Winlogon или CSRSS (Windows) (умерли) внезапно. Выходящий код может сказать больше. " & _
                                "Обычно это - c0000005, что говорит о том, что неподдерживаемое исключение рухнуло в том или другом процессе. " & _
                                "Здесь вы не так много можете сделать по этому поводу. " & vbNewLine & _
                                "x221 - означает, что драйвер повреждён или системная библиотека была распознана, как " & _
                                "повреждённая. NT делает всё, чтобы проверять нетронутость важных системных файлов. Синий экран показывает имя " & _
                                "повреждённого файла. Если такое случилось, загрузитесь в любую другую систему или, если таковых нет, " & _
                                "переустановите систему... Убедитесь, что версия файла, который был выявлен, как повреждённый, " & _
                                "совпадает с версией файла в дистрибутиве NT и если так, то замените его с диска. Постоянные ошибки " & _
                                "с разными именами файлов означают проблемы с железом в I/O пути драйвера. " & vbNewLine

            ' This is the key for the out-of-space entry, which has no related codes.
            Case "0x0000004D -0"
                ' The debugger commands are listed inline and separated by commas, all inside the
                ' one paragraph after the divider.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Нет больше свободного места, чтобы закончить операцию. Если отладчик (kernel debugger) доступен, печатайте следующие команды: " & _
                                "!process 0 7, !vm(), dd(mmpagingfiles), dd @$p  "

            ' This is the key for a short entry that has only a divider and one sentence.
            Case "0x0000004E -0"
                ' The divider and a single sentence with trailing spaces. The spaces add nothing
                ' visible to the wrapped text.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Причина - повреждённая/неисправная I/O структура драйвера  "

            ' This key's header lists one related code.
            Case "0x00000050 -1"
                ' The text is a header, the divider, the explanation, then a blank line and a
                ' single numbered parameter.
                TextBox1.Text = "Общие ошибки: 0x0000004F.  " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Появляется, когда запрошенная информация не была найдена в памяти. Система проверяет файл подкачки (page file), " & _
                                "но отсутствующая информация была обозначена, как невозможная для записи в файл подкачки (page file)." & _
                                "Если это случилось на Terminal Server, проверьте драйвера третьей стороны для принтера." & vbNewLine & vbNewLine & _
                                "Параметры: 1. указывает на адрес в памяти, который допустил ошибку.  "

            ' This is the key for the registry-failure entry.
            Case "0x00000051 -0"
                ' The angle-bracket phrase is plain text and shows as typed, because a text box
                ' applies no markup. One vbNewLine splits the explanation into two paragraphs.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Что-то случилось с реестром. Если отладчик (kernel debugger) доступен, отследите ошибку. Если он вам покажет, " & _
                                "что вы в ветке системы (CmpWorker будет присутствовать в перечне), введите следующие команды: " & _
                                "dd CmpRegistryMutex+18 L1, !thread <whatever value the above command printed out>. " & _
                                "Это выдаст вам ветку и место ошибки, которое обращалось к реестру. " & vbNewLine & _
                                "Эта ошибка так же может означать, что реестр получил ошибку I/O, когда пытался прочитать один из его файлов, " & _
                                "отсюда следует, что ошибка могла быть вызвана проблемой с оборудованием или что сама система повреждена. " & _
                                "Это так же может означать, что ошибка вызвана операцией обновления, которую использует только система безопасности " & _
                                "и это только когда ресурсы на исходе. Если такая ошибка появилась, проверьте, является ли машина PDC или BDC и " & _
                                "сколько аккаунтов в базе данных SAM (Менеджер Безопасности Аккаунтов), может ли это быть цель эхо и не заполнены " & _
                                "ли соответствующие библиотеки почти до конца.  "

            ' This key's header lists six related codes in one line.
            Case "0x00000058 -6"
                ' The text is a header, the divider and a two-sentence explanation, with no
                ' further line breaks.
                TextBox1.Text = "Общие ошибки: 0x00000052, 0x00000053, 0x00000054, 0x00000055, 0x00000056, 0x00000057. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Система загрузилась с восстановленной первичной партиции, поэтому библиотеки говорят, " & _
                                "что зеркало в порядке, но на самом деле это не так. Настоящие образы библиотек оттенены. Вам нужно загрузиться с них. "

            ' This key's related-code header spans two continued source lines.
            Case "0x00000067 -9"
                ' The nine related codes show as one list, followed by the divider and a
                ' one-paragraph explanation. That paragraph ends with a path shown with single
                ' backslashes, as typed.
                TextBox1.Text = "Общие ошибки: 0x0000005E, 0x0000005F, 0x00000060, 0x00000061, 0x00000062, 0x00000063, 0x00000064, 0x00000065, " & _
                                "0x00000066. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Это означает, что реестр не может создать место, необходимое для содержания файлов реестра. Это ошибка " & _
                                "не должна никогда появляться, так как процесс создания такого места происходит на ранней стадии загрузки " & _
                                "системы и поэтому должно быть достаточно места для создания басеина. Указывает на NTOS\CONFIG\CMSYSINI, " & _
                                "который потерпел неудачу. "

            ' This is the key for the I/O initialization entry, which has one related code.
            Case "0x00000069 -1"
                ' The text is a header, the divider and one paragraph. The closing piece ends in
                ' two spaces, which add only blank width.
                TextBox1.Text = "Общие ошибки: 0x00000068. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Инициализация I/O системы не удалась по каким-либо причинам. Больше, практически, " & _
                                "никакой информации нет. Такое могло случиться, если установка приняла не правильное решение по поводу инсталляции системы, " & _
                                "или пользователь переконфигурировал систему  "

            ' This key's header lists one related code.
            Case "0x0000006B -1"
                ' After the divider, the two numbered items share one paragraph, since no
                ' vbNewLine separates them.
                TextBox1.Text = "Общие ошибки: 0x0000006A. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "1. указывает на код статуса, который решил, что инициализация NT не прошла успешно. " & _
                                "2. указывает на место в NTOS\PS\PSINIT.C, где ошибка была обнаружена.  "

            ' This key's header lists five related codes.
            Case "0x00000071 -5"
                ' The parameter line is set off by a blank line. The extra spaces before its
                ' literal are source indentation outside the quotes and do not show in the box.
                TextBox1.Text = "Общие ошибки: 0x00000070, 0x0000006F, 0x0000006E, 0x0000006D, 0x0000006C. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Это коды кодов (SESSION1 - SESSION5) указывают место в NTOS\INIT\INIT.C, где была допущена ошибка. " & vbNewLine & vbNewLine & _
                                       "Параметры: 1. указывает код статуса, который решил, что инициализация NT не прошла успешно. "

            ' This is the key for the damaged-hive entry.
            Case "0x00000073 -1"
                ' The text is a header, the divider and a two-sentence explanation naming three
                ' hives.
                TextBox1.Text = "Общие ошибки: 0x00000072. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Указывает, что одна из системных библиотек повреждена или не читаема. " & _
                                "Эта библиотека может быть или SOFTWARE, или SECURITY, или SAM (Менеджера Безопасности Аккаунтов).  "

            ' This is the key for the SYSTEM hive entry, which has no related codes.
            Case "0x00000074 -0"
                ' After the divider the text is one paragraph. The recovery options it names are
                ' advice only, and the form performs none of them.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Эта ошибка может показывать то, что библиотека SYSTEM, загружаемая OSLOADER/NTLDR, повреждена. " & _
                                "Тем не менее, это практически невозможно, так как OSLOADER всегда проверяет библиотеки после загрузки " & _
                                "и убеждается, что они не повреждены. Эта ошибка так же может означать, что некоторые требуемые ключи реестра и " & _
                                "их параметры отсутствуют. Загрузка в LastKnownGood (Последней хорошей конфигурации) может решить проблему, или вам " & _
                                "придётся переустанавливать систему, или используйте Emergency Repair Disk.  "

            ' This is the key for the hive-space entry.
            Case "0x00000075 -0"
                ' The English phrase inside the Russian sentence is part of the literal and shows
                ' as typed. The whole text is one paragraph after the divider.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Эта ошибка может появиться, если файлы SYSTEM библиотеки (SYSTEM и SYSTEM.ALT) не могут достичь " & _
                                "accommodate additional data записанные в hive между инициализациями реестра и первой фазы " & _
                                "(когда файловые системы доступны). Эта ошибка обычно означает, что на диске нет свободного места, так же это может " & _
                                "произойти при попытке сохранить реестр на устройстве (только чтение).  "

            ' This key has no related codes.
            Case "0x00000076 -0"
                ' The two vbNewLine pieces sit on their own continued source line, but they still
                ' join this one assignment and put a blank line before Параметры.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Эта ошибка может возникнуть по причине драйвера, который не полностью вычищен после I/O операции.  " & _
                                 vbNewLine & vbNewLine & _
                                 "Параметры: 1. адрес(процесса), 2. число замкнутых страниц  "

            ' This is the key for the kernel page-read entry, which the 0x0000007A text refers
            ' back to.
            Case "0x00000077 -0"
                ' The status codes in brackets and parentheses are text only. The whole
                ' explanation is a single paragraph after the divider.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Запрошенная страница ядра не может быть прочтена. Причина ошибки может быть в плохом блоке файла виртуальной памяти " & _
                                "или ошибки контролера диска (очень редко, когда причиной может быть нехватка ресурсов, а конкретней, резерв nonpaged pool " & _
                                "(невиртуальной памяти) со статусом c0000009a [STATUS_INSUFFICIENT_RESOURCES]). Если первый и второй параметры кода ошибки " & _
                                "равны 0, означает, что место ошибки в ядре не было найдено. Значит, эта ошибка вызвана плохим оборудованием. " & _
                                "I/O статус c000009c (STATUS_DEVICE_DATA_ERROR) или C000016AL (STATUS_DISK_OPERATION_FAILED) обычно означает, что информация не может быть " & _
                                "прочитана из-за плохого блока в памяти. После перезагрузки автоматическая проверка диска попытается определить адрес плохого блока в памяти. " & _
                                "Если статус будет C0000185 (STATUS_IO_DEVICE_ERROR) и виртуальная память находиться на SCSI диске, то должно " & _
                                "быть проверено подключение и срок годности.  "

            ' This key's header lists one related code.
            Case "0x00000079 -1"
                ' The text is a header, the divider and one paragraph that names two system files
                ' as plain text.
                TextBox1.Text = "Общие ошибки: 0x00000078. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Уровень проверки HAL и тип конфигурации HAL не подходят ядру системы или типу машины. " & _
                                "Такая ошибка, скорее всего, вызвана тем, что пользователь вручную обновил либо NTOSKRNL.EXE " & _
                                "либо HAL.DLL. Или на машине мультипроцессорный HAL (MP) и юнипроцессорное ядро (UP), или наоборот.  "

            ' Refers the reader to the 0x00000077 entry; its advice is meant to be read together
            ' with that one.
            Case "0x0000007A -0"
                ' The cross-reference gives the full eight-digit form 0x00000077, but nothing
                ' moves the selection there. The reader has to pick that item from ComboBox5
                ' themselves.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Не может быть прочтена запрашиваемая ядром страница. Ошибка вызвана плохим блоком в памяти " & _
                                "или ошибкой контроллера диска. См. так же 0x00000077  "

            ' This is the key for the boot-device entry, which has no related codes.
            Case "0x0000007B -0"
                ' Everything after the divider is one paragraph. The field layout it quotes
                ' (USHORT Length and so on) is not broken into lines, so it wraps along with the
                ' prose.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "В процессе инсталляции I/O системы, драйвер загрузочного устройства, возможно, не смог инициализировать устройство, " & _
                                "с которого система пыталась загрузиться, или файловая система, которая должна была прочитать это устройство, " & _
                                "либо не смогла инициализироваться, либо просто не распознала информацию на устройстве, как структуру файловой " & _
                                "системы. В случае составителя, первый аргумент - это адрес уникодовой структуры информации, которая является " & _
                                "ARC именем устройства, с которого была попытка загрузиться. Во втором случае, первый аргумент - это адрес объекта " & _
                                "устройства, которое не может быть смонтировано. Если эта ошибка возникла при начальной инсталляции системы, " & _
                                "то она может означать, что система была установлена на диск или SCSI контроллер, которые ей не поддерживаются. " & _
                                "Имейте в виду, что некоторые контроллеры поддерживаются только драйверами из виндовских библиотек (WDL), которые " & _
                                "должны быть установлены выборочной установкой. Эта ошибка так же может произойти после установки нового SCSI " & _
                                "адаптера или контроллера или после изменений системной партиции. В этом случае, на x86 системах, нужно отредактировать " & _
                                "BOOT.INI; на ARC системах, нужно запустить Setup. Для большей информации, как должен быть изменён BOOT.INI, " & _
                                "смотрите Windows NT Advanced Server (Administrators Guide). Если аргумент указывает на ARC имя стринга (string), " & _
                                "формат первых двух (это только в этом случае) длинных слов будет: USHORT Length;  USHORT MaximumLength; " & _
                                "PVOID Buffer;  Например, если первое длинное слово содержит что-то типа 00800020, где 20 длина Уникодового стринга (Unicode string), " & _
                                "и следующее длинное слово будет содержать адрес буфера. Если аргумент указывает на объект устройства, " & _
                                "формат первого слова будет: USHORT Type; Значит, первое слово содержит 0003, где Type код всегда будет 0003.  "

            ' This key's header lists one related code.
            Case "0x0000007D -1"
                ' The text is a header, the divider and a single sentence about the memory needed.
                TextBox1.Text = "Общие ошибки: 0x0000007C. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Не хватает памяти, чтобы загрузить Windows NT (необходимо 5 MB).  "

            ' This is the key for the unexpected-trap entry, which has one related code.
            Case "0x0000007F -1"
                ' The text after the divider is one long paragraph. The debugger commands KB and
                ' !TRAP appear inline as text.
                TextBox1.Text = "Общие ошибки: 0x4000007E. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Эта ошибка означает, что произошло непредвиденное прерывание в режиме ядра, " & _
                                "или вид прерывания, которое ядро не разрешает иметь или получить (захват(a bound trap)), " & _
                                "или вид прерывания, которое влечёт за собой немедленную смерть (двойная ошибка(double fault)). " & _
                                "Первое число в интервалах кода бага - число прерывания (8 = double fault). Чтобы узнать больше, " & _
                                "что это за прерывание, обратитесь к мануалу Intel x86 семьи. Пользуясь отладчиком ядра (kernel debugger), " & _
                                "KB и !TRAP в подходящем фрейме (который будет EBP, что идёт вместе с процедурой " & _
                                "KiTrap--at минимум на x86 машинах) покажет, откуда прерывание взялось. В общем, баг появляется, " & _
                                "когда процессор допускает ошибку, с которой ядро не может справиться. Чаще всего возникает из-за плохого RAM, " & _
                                "так же из-за разгона процессора. Попробуйте отменить в BIOS - sync negotiation (синхронная передача данных).  "

            ' This is the key for the HAL entry, which has no related codes.
            Case "0x00000080 -0"
                ' The divider and one sentence of advice.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "HAL должен сообщить всю конкретную информацию, которую имеет, и предложить " & _
                                "пользователю обратиться к его поставщику оборудования за поддержкой.  "

            ' This key's header lists one related code.
            Case "0x00000085 -1"
                ' The note paragraph comes first, then a blank line, then items 1 and 2. Item 2
                ' starts on a new line because of the vbNewLine before it.
                TextBox1.Text = "Общие ошибки: 0x00000081 " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                " Примечание: текстовая форма setup'a больше не использует проверку багов (bugcheck), " & _
                                "чтобы выйти из серьёзных ошибок. Поэтому вы никогда не столкнётесь с 0x85. Все проверки " & _
                                "багов были заменены на более дружелюбные и (где возможно) более информативные сообщения об ошибках. " & _
                                "Тем не менее, некоторые составители ошибок просто были заменены нашими bugcheck экранами, и код для " & _
                                "этих состояний ошибок такой же, как и был. Они приведены ниже.) " & vbNewLine & vbNewLine & _
                                "1: Не прошла инициализация видео. Эта ошибка имеет собственный экран и пользователю предоставляется только 2" & _
                                " варианта. Это означает, что файл vga.sys (или другой драйвер, в зависимости от машины) повреждён, или то, " & _
                                "что мы не поддерживаем данное оборудование.   " & vbNewLine & _
                                "2. Инициализация клавиатуры провалилась. Теперь используются 2 разных экрана в зависимости от ошибок, " & _
                                "которые тут могли появиться. Это может означать, что диск, содержащий драйвера для клавиатуры (i8042prt.sys " & _
                                "или kbdclass.sys) повреждён или машина имеет клавиатуру, которую мы не поддерживаем. Так же это может означать, " & _
                                "что dll раскладки клавиатуры не может быть загружена.  "

            ' This is the key for the MBR checksum entry.
            Case "0x0000008B -0"
                ' The divider and one paragraph of advice, with no related codes or parameters.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Эта ошибка возникает в процессе загрузки, когда контрольная сумма MBR, которую посчитала система, " & _
                                "не совпадает с контрольной суммой загрузчика. Обычно это означает вирус. Некоторые вирусы не могут быть определены/найдены. " & _
                                "Загрузитесь с дискеты с вирус-сканером (убедитесь, что дискета защищена от записи!)  "

            ' Same wording as the 0x00000090 entry below. Nothing shares the string, so an edit
            ' has to be made in both.
            Case "0x0000008F -0"
                ' This text matches the 0x00000090 assignment below, down to its trailing spaces.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Это сообщение появляется, если инициализация фазы 1 менеджера Plug and Play не прошла на стадии инициализации " & _
                                "ядра (kernel-mode Plug and Play Manager failed). Вот здесь " & _
                                "происходят практический все инициализации, включая конфигурацию среды (реестр и т.д.) драйверов для вызова I/O впоследствии.  "

            ' Copy of the 0x0000008F text; change the two together.
            Case "0x00000090 -0"
                ' These are the same literal pieces as in 0x0000008F. The two Cases stay separate
                ' because each key has to match its own list item exactly.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Это сообщение появляется, если инициализация фазы 1 менеджера Plug and Play не прошла на стадии инициализации " & _
                                "ядра (kernel-mode Plug and Play Manager failed). Вот здесь " & _
                                "происходят практический все инициализации, включая конфигурацию среды (реестр и т.д.) драйверов для вызова I/O впоследствии.  "

            ' This is the key for the uniprocessor-driver entry.
            Case "0x00000092 -0"
                ' The divider and one sentence, with no related codes.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Этот баг появляется только когда UNIPROCESSOR драйвер загружается на систему, " & _
                                "в которой больше чем один активный процессор.  "

            ' This is the key for the invalid-handle entry.
            Case "0x00000093 -0"
                ' The divider and one sentence, which ends without a trailing vbNewLine.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Эта ошибка появляется, когда код ядра (kernel code), такой, как сервер, перенаправитель (redirector), " & _
                                "другие драйвера и так далее пытаются закрыть handle, который не является действительным. "

            ' This is the key for the kernel stack entry.
            Case "0x00000094 -0"
                ' The divider and a single sentence.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Это сообщение появляется, когда нить существует, в то время как её стак ядра помечен, как не swapable.  "

            ' This is the key for the queue entry, whose text lists four numbered parameters.
            Case "0x00000096 -0"
                ' Each of the four parameters begins after a vbNewLine, so items 1 to 4 stack one
                ' per line under the explanation. Item 3 wraps over two source pieces but stays on
                ' one displayed line.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "Это сообщение появляется, когда KeRemoveQueue удаляет очередь данных, flink или blink поле равно 0. " & _
                                "Это практический всегда вызывается неправильным применением кода работающей нити текущего объекта, но " & _
                                "неправильное применение любой очереди может привести к этому. Правило - ввод данных " & _
                                "в очередь может быть произведено только однажды. Когда предмет удаляется из очереди, его flink поле равно 0. " & _
                                "Этот баг возникает, когда происходит попытка удалить данные, flink или blink поля которых равны 0. " & _
                                "Для того, чтобы разрешить этот баг, вам необходимо выяснить очередь, на которую он ссылается. Если эта очередь " & _
                                "одна из ЕХ работающих очередей (ExWorkerQueue), тогда объект, который удаляется - WORK_QUEUE_ITEM. Этот баг " & _
                                "подразумевает, что это и есть причина. Параметры бага помогают выявить драйвер, который неправильно " & _
                                "использует очередь.  " & vbNewLine & _
                                "KeBugCheckEx(параметры) 1 - Адрес данных в очереди, flink/blink поле которых ноль. " & vbNewLine & _
                                "2 - Адрес на ссылающуюся очередь. Обычно это одна из ExWorkerQueues очередей. " & vbNewLine & _
                                "3 - Начальный адресс ExWorkerQueue массива. Это поможет выявить, если очередь в вопросе одна из ExWorkerQueue очередей и если так, " & _
                                "то офсет из этого параметра выявит очередь. " & vbNewLine & _
                                "4 - Если это ExWorkerQueue очередь (как это бывает обычно), это адрес работающей рутины, которая бы вызывалась, если работающий элемент " & _
                                "был бы действительным. Это может быть использовано, чтобы выявить драйвер, который неправильно использует рабочую очередь.  "

            ' This is the key for the bound-image entry. It is the last Case in the block.
            Case "0x00000097 -0"
                ' The divider and two sentences. A pick that reaches End Select without matching
                ' any key changes nothing in TextBox1.
                TextBox1.Text = "================================================================================= " & vbNewLine & _
                                "MmLoadSystemImage была вызвана, чтобы загрузить bound image. Это не поддерживается ядром. " & _
                                "Убедитесь, что bind.exe не был запушен на картинке. "

        End Select
    End Sub

    ''' <summary>
    ''' Fills TextBox3 on the dial-up tab from the general remote access list. Keys here have two
    ''' spaces between "Ошибка" and the number, matching ComboBox3.Items. ComboBox6 on the same tab
    ''' uses one space. So a code that appears in both lists (619, 630, 635, 691, 735, 738, 741)
    ''' reaches a different Case and shows a different text depending on which combo was used. A key
    ''' copied from one block to the other never matches.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' There is no Case Else. An item without a Case, or the placeholder text, leaves TextBox3
        ' as it was, which may be text written by ComboBox6. Select Case runs the first Case whose
        ' string equals the text. Since every key here is distinct, the order of the Cases has no
        ' effect on which one runs.
        Select Case ComboBox3.Text

            ' Each text here starts with its own code number and a space; the ComboBox6 texts do
            ' not. The wording "Произошла внутренняя ошибка..." recurs, nearly verbatim, in many
            ' later Cases (601, 603, 606, 607, 610, 613, 614, 616, 618, 626, 632, 635, 637, 638,
            ' 645, 695 to 697, 699, 705, 754, 757). No constant holds it, so a wording change has
            ' to be made in each Case separately.
            Case "Ошибка  600"
                ' The number at the start of the text repeats the key's code, so the box shows
                ' which error it explains. Nothing checks that the two numbers agree.
                TextBox3.Text = "600  Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу. "

            ' Keys in this block have two spaces between Ошибка and the number. A key written with
            ' one space would look like a ComboBox6 key and would never match here.
            Case "Ошибка  601"
                ' This is the same generic restart advice as 600; only the leading number differs.
                TextBox3.Text = "601 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' The same COM-port explanation forms the dial-up half of the 633 text. Keep the two
            ' in step.
            Case "Ошибка  602"
                ' Three continued pieces form one paragraph with no line breaks. The trailing
                ' spaces at the end add nothing visible.
                TextBox3.Text = "602 COM-порт, который должен быть использован сетевым соединением уже используется другим " & _
                                "другим активным сетевым соединением или процессом (например, программой мониторинга телефонной линии, " & _
                                "такой как факс-программой). Завершите работу с приложением, блокирующим COM-порт  "

            ' This is another key from the generic internal-error group listed in the comment
            ' above 600.
            Case "Ошибка  603"
                ' The generic restart text, ending in two spaces after the final full stop.
                ' Trailing spaces have no visible effect in the box.
                TextBox3.Text = "603 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу.  "

            ' This is the key for the first of the phone book entries.
            Case "Ошибка  604"
                ' Shortest form of the phone book text. 605, 608, 609 and 615 repeat it and add a
                ' sentence about deleting and recreating the connection.
                TextBox3.Text = "604 Возможно, файл телефонной книги удаленного доступа и текущая " & _
                                "конфигурация Удаленного Доступа к Сети несовместимы. Если вы заменили коммуникационное оборудование (последовательный " & _
                                "порт или модем), проверьте конфигурацию Удаленного Доступа к Сети. "

            ' This is the key for the longer phone book text. It is shared with 608, 609 and 615,
            ' apart from the leading number and the trailing space.
            Case "Ошибка  605"
                ' The four continued pieces join into one paragraph. The last sentence, about
                ' deleting and recreating the connection, is what sets it apart from the 604 text.
                TextBox3.Text = "605 Возможно, файл телефонной книги удаленного доступа и текущая " & _
                                "конфигурация Удаленного Доступа к Сети несовместимы. Если вы заменили коммуникационное оборудование (последовательный " & _
                                "порт или модем), проверьте конфигурацию Удаленного Доступа к Сети. Если эта ошибка будет возникать в дальнейшем, удалите и создайте " & _
                                "заново удаленное соединение к сети. "

            ' This is a generic internal-error key. Its text is edited in its own Case, like every
            ' other member of that group.
            Case "Ошибка  606"
                ' The generic restart advice, here with a single trailing space.
                TextBox3.Text = "606 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу. "

            ' This is a generic internal-error key.
            Case "Ошибка  607"
                ' The generic restart advice, with no trailing space after the last full stop.
                TextBox3.Text = "607 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is a phone book key from the group that shares the 605 wording.
            Case "Ошибка  608"
                ' The same four pieces as 605, with the same line breaks and a trailing space.
                TextBox3.Text = "608 Возможно, файл телефонной книги удаленного доступа и текущая " & _
                                "конфигурация Удаленного Доступа к Сети несовместимы. Если вы заменили коммуникационное оборудование (последовательный " & _
                                "порт или модем), проверьте конфигурацию Удаленного Доступа к Сети. Если эта ошибка будет возникать в дальнейшем, удалите и создайте " & _
                                "заново удаленное соединение к сети. "

            ' This is a phone book key whose text matches 605 apart from the number and the
            ' trailing space.
            Case "Ошибка  609"
                ' The phone book wording again, ending without a trailing space.
                TextBox3.Text = "609 Возможно, файл телефонной книги удаленного доступа и текущая " & _
                                "конфигурация Удаленного Доступа к Сети несовместимы. Если вы заменили коммуникационное оборудование (последовательный " & _
                                "порт или модем), проверьте конфигурацию Удаленного Доступа к Сети. Если эта ошибка будет возникать в дальнейшем, удалите и создайте " & _
                                "заново удаленное соединение к сети."

            ' This is a generic internal-error key.
            Case "Ошибка  610"
                ' The restart advice, split after "убедиться," exactly as in the other entries of
                ' the group.
                TextBox3.Text = "610 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 611, the first of the network-configuration entries.
            Case "Ошибка  611"
                ' 611, 612 and 620 share the opening "Вероятно, конфигурация сети неверна". 612
                ' adds a sentence about low resources.
                TextBox3.Text = "611 Вероятно, конфигурация сети неверна. Перегрузите компьютер для того " & _
                                "члобы убедиться, что все недавние изменения конфигурации вступили в силу. "

            ' This is the key for 612.
            Case "Ошибка  612"
                ' The same two sentences as 611, plus one about low resources. The added sentence
                ' is the only difference in wording.
                TextBox3.Text = "612 Вероятно, конфигурация сети неверна. Перегрузите компьютер для того " & _
                                "чтобы убедиться, что все недавние изменения конфигурации вступили в силу. " & _
                                "Эта ошибка также может произойти, если ваш компьютеру не хватает рабочих ресурсов."

            ' This is a generic internal-error key.
            Case "Ошибка  613"
                ' The generic restart advice, with no trailing space.
                TextBox3.Text = "613 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is a generic internal-error key.
            Case "Ошибка  614"
                ' The generic restart advice; it matches 613 apart from the number.
                TextBox3.Text = "614 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the last key in the phone book group that shares the 605 wording.
            Case "Ошибка  615"
                ' The same four pieces as 609, with no trailing space.
                TextBox3.Text = "615 Возможно, файл телефонной книги удаленного доступа и текущая " & _
                                "конфигурация Удаленного Доступа к Сети несовместимы. Если вы заменили коммуникационное оборудование (последовательный " & _
                                "порт или модем), проверьте конфигурацию Удаленного Доступа к Сети. Если эта ошибка будет возникать в дальнейшем, удалите и создайте " & _
                                "заново удаленное соединение к сети."

            ' This is a generic internal-error key.
            Case "Ошибка  616"
                ' The generic restart advice, with a trailing space.
                TextBox3.Text = "616 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу. "

            ' This is the key for 617.
            Case "Ошибка  617"
                ' A single instruction, with no restart or configuration advice.
                TextBox3.Text = "617 Дождитесь, пока Удаленный Доступ к Сети завершит соединение "

            ' This is a generic internal-error key.
            Case "Ошибка  618"
                ' The generic restart advice.
                TextBox3.Text = "618 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 619. ComboBox6 has its own 619 with a firewall explanation, and
            ' that text is reached only through ComboBox6.
            Case "Ошибка  619"
                ' The restart advice without the opening internal-error sentence that the generic
                ' entries use.
                TextBox3.Text = "619 Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 620, the third entry of the network-configuration group.
            Case "Ошибка  620"
                ' The wording is that of 611, split into three pieces at different points.
                TextBox3.Text = "620 Вероятно, конфигурация сети неверна. " & _
                                "Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for the first of the four Rasphone.pbk entries.
            Case "Ошибка  621"
                ' 621, 622, 624 and 625 all name Rasphone.pbk in \System32\Ras. A change to how
                ' that location is worded needs all four.
                TextBox3.Text = "621 Удаленный Доступ к Сети использует файл Rasphone.pbk, находящийся в директории " & _
                                "\System32\Ras. Убедитесь, что файл находится в этой директории, после чего перезапустите Удаленный Доступ к Сети "

            ' This is the key for 622.
            Case "Ошибка  622"
                ' The same advice as 621, broken across source lines at different points. On
                ' screen it differs only in the leading number and the missing trailing space.
                TextBox3.Text = "622 Удаленный Доступ к Сети использует файл Rasphone.pbk, находящийся в " & _
                                "директории \System32\Ras. Убедитесь, что файл находится в этой директории, после " & _
                                "чего перезапустите Удаленный Доступ к Сети"

            ' This is the key for 623.
            Case "Ошибка  623"
                ' One paragraph about a missing phone book entry. Unlike the neighbouring entries,
                ' it names no file.
                TextBox3.Text = "623 Удаленный Доступ к Сети нашел телефонную " & _
                                "книгу, но не может найти запись, соответствующую данному подключению. Эта ошибка не будет " & _
                                "происходить если только другое приложение не использует телефонную книгу Удаленного Доступа к Сети " & _
                                "и не укажет неверную запись подключения."

            ' This is the key for 624.
            Case "Ошибка  624"
                ' The file location is the same as in 621, but the advice is about disk space and
                ' permissions.
                TextBox3.Text = "624 Удаленный Доступ к Сети использует файл Rasphone.pbk, находящийся в " & _
                                "директории \System32\Ras. Убедитесь, что ваш диск не переполнен и у вас есть права для изменения этого файла."

            ' This is the key for 625.
            Case "Ошибка  625"
                ' It names the same file and folder. The path keeps its single leading backslash
                ' exactly as typed.
                TextBox3.Text = "625 Файл телефонной книги Rasphone.pbk может быть поврежден. Удалите этот " & _
                                "файл из директории \System32\Ras, после чего перезапустите Удаленный Доступ " & _
                                "к Сети для того члобы создать новую телефонную книгу."

            ' This is a generic internal-error key.
            Case "Ошибка  626"
                ' The generic restart advice.
                TextBox3.Text = "626 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 627.
            Case "Ошибка  627"
                ' Three pieces form one paragraph about configuration files and modem support.
                TextBox3.Text = "627 Возможно, один из конфигурационных файлов Удаленного " & _
                                "Доступа к Сети содержит неверную информацию. " & _
                                "Если вы используете модем, не поддерживаемый вашей версией Windows, установите поддерживаемый модем."

            ' This is the key for 628.
            Case "Ошибка  628"
                ' A vbNewLine separates the dial-up advice from the VPN advice, so each case
                ' starts its own paragraph.
                TextBox3.Text = "628 Если это подключение по телефонной линии, попробуйте передозвониться. " & _
                                "Если вы продолжаете получать это сообщение, понизьте начальную скорость модема и " & _
                                "отключите дополнительные настройки модема. Если эта проблема будет возникать в дальнейшем, " & _
                                "обратитесь к вашему системному администратору.  " & vbNewLine & _
                                "Если это подключение к виртуальной частной сети (VPN)," & _
                                " в доступе может быть отказано по причине политики удаленного доступа, " & _
                                "либо по иным причинам. Обратитесь к вашему системному администратору. "

            ' This is the key for 629.
            Case "Ошибка  629"
                ' The header and the four causes each end with vbNewLine, so the causes stack one
                ' per line. The advice after the last cause is one wrapped paragraph.
                TextBox3.Text = "629 Соединение разорвано по одной из следующих причин: " & vbNewLine & _
                                "Неисправимая ошибка телефонной линии.  " & vbNewLine & _
                                "Шумы в линии.   " & vbNewLine & _
                                "Отключение системным администратором.   " & vbNewLine & _
                                "Неудавшаяся попытка соединения с модемом сервера удаленного доступа на выбранной скорости.  " & vbNewLine & _
                                "Для того чтобы заново установить соединение, нажмите <Перенабрать>. " & _
                                "Вы также можете активировать автоматический передозвон в разделе Свойства для данного соединения. " & _
                                "Если эта ошибка будет возникать в дальнейшем, понизьте скорость подключения модема до 9600 bps, после чего " & _
                                "попробуйте передозвониться.  Вы можете попробовать подключиться к другому серверу, для того чтобы определить, " & _
                                "не связана ли эта проблема конкретно с севером, на который вы пытаетесь дозвониться. " & _
                                "Также, вы может попробовать подключиться к своему серверу с другой телефонной линии."

            ' This is the key for 630. ComboBox6 also lists 630, with a different one-sentence
            ' text.
            Case "Ошибка  630"
                ' The header, three causes, an instruction line and two checks each end with
                ' vbNewLine, so every item gets its own line.
                TextBox3.Text = "630 Соединение разорвано по одной из следующих причин: " & vbNewLine & _
                                "В вашем модеме (или в другом коммуникационном оборудовании) произошла неисправимая ошибка.  " & vbNewLine & _
                                "В вашем коммуникационном порту произошла неисправимая ошибка.  " & vbNewLine & _
                                "Кабель вашего модема отключен.  " & vbNewLine & _
                                "Для диагностики и решения проблемы проделайте следующее:  " & vbNewLine & _
                                "Убедитесь, что ваш модем включен и кабель надежно подключен.  " & vbNewLine & _
                                "Убедитесь, что ваш модем функционирует правильно.  "

            ' This is the key for 631.
            Case "Ошибка  631"
                ' A single sentence with no further advice.
                TextBox3.Text = "631 Из-за события, произошедшего на вашем компьютере соединение было разорвано. Перезвоните."

            ' This is a generic internal-error key.
            Case "Ошибка  632"
                ' The generic restart advice.
                TextBox3.Text = "632 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 633.
            Case "Ошибка  633"
                ' The dial-up clause and the VPN clause run together in one paragraph, with no
                ' vbNewLine between them.
                TextBox3.Text = "633 Если это подключение по телефонной линии, " & _
                                "COM-порт, который должен быть использован сетевым соединением уже используется другим " & _
                                "другим активным сетевым соединением или процессом (например, программой мониторинга телефонной линии, " & _
                                "такой как факс-программой). Завершите работу с приложением, блокирующим COM-порт. " & _
                                "Если это подключение к виртуальной частной сети (VPN)," & _
                                " Устройство VPN, которое должно быть использовано сетью, не может быть открыто. Если эта проблема " & _
                                "будет возникать в дальнейшем, обратитесь к вашему системному администратору "

            ' This is the key for 634.
            Case "Ошибка  634"
                ' One paragraph naming three protocols as text.
                TextBox3.Text = "634 Сервер удаленного доступа не может зарегистрировать имя вашего компьютера в сети. " & _
                                "Чаще такое возможно с протоколом NetBIOS, однако, также может происходить с TCP/IP или IPX протоколами. " & _
                                "Обычно, это происходит в случае, если адрес уже используется в сети. Обратитесь к вашему системному администратору. "

            ' This is the key for 635. ComboBox6 has a 635 entry about reinstalling the VPN
            ' client, and the two are never shown together.
            Case "Ошибка  635"
                ' The generic restart advice.
                TextBox3.Text = "635 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 636.
            Case "Ошибка  636"
                ' It closely follows the 604 wording, with the hardware configuration in place of
                ' the phone book file.
                TextBox3.Text = "636 Возможно, ваша аппаратная конфигурация и настройки конфигурации для вашего " & _
                                "подключения несовместимы друг с другом. Если вы заменили коммуникационное оборудование (последовательный " & _
                                "порт или модем), проверьте конфигурацию Удаленного Доступа к Сети."

            ' This is a generic internal-error key.
            Case "Ошибка  637"
                ' The generic restart advice.
                TextBox3.Text = "637 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is a generic internal-error key.
            Case "Ошибка  638"
                ' The generic restart advice; it matches 637 apart from the number.
                TextBox3.Text = "638 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 639.
            Case "Ошибка  639"
                ' This is the NetBIOS form of the restart advice. The opening sentence differs
                ' from the generic group.
                TextBox3.Text = "639 Возможно, ваша сеть NetBIOS неверно сконфигурирована. Перегрузите компьютер для того члобы " & _
                                "убедиться, что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 640.
            Case "Ошибка  640"
                ' One paragraph with three steps in order: lower the speed, turn off compression,
                ' then add the transport protocol.
                TextBox3.Text = "640 Модем не может установить соединение на указанной скорости. Понизьте начальную " & _
                                "скорость модема и перезвоните. Также, попробуйте отключить аппаратное и программное сжатие. " & _
                                "Если установить соединение все-таки не удается, попробуйте добавить NWLink IPX/SPX/NetBIOS Compatible Transport Protocol. "

            ' This is the key for 641.
            Case "Ошибка  641"
                ' These continued pieces are indented less than their neighbours. Source
                ' indentation outside the quotes has no effect on the text.
                TextBox3.Text = "641 Попросите вашего системного администратора увеличить емкость ресурса " & _
                            "сервера удаленного доступа, или используйте Services in Computer Management для остановки второстепенных сервисов на " & _
                            "вашем компьютере, таких как Messenger и Network DDE."

            ' This is the key for 642.
            Case "Ошибка  642"
                ' The first check stays on the same line as the introduction. Only the second
                ' check starts a new line, after the vbNewLine.
                TextBox3.Text = "642 Другой компьютер с таким же именем уже подключен к удаленной сети. " & _
                                "Каждый компьютер в этой сети должен быть зарегистрирован бод уникальным именем. Проверьте следующее:  " & _
                                "Не находится ли компьютер с каким же именем как ваш в сети к которой вы подключаетесь." & vbNewLine & _
                                "Не подключен ли физически ваш компьютер к сети, к которой вы пытаетесь подключиться."

            ' This is the key for 643.
            Case "Ошибка  643"
                ' A single sentence.
                TextBox3.Text = "643 Сообщите об ошибке вашему системному администратору."

            ' This is the key for 644.
            Case "Ошибка  644"
                ' Five sentences in one paragraph. The last one names products only to say they
                ' are not affected.
                TextBox3.Text = "644 Другой компьютер, уже подключенный к этой сети использует ваше имя " & _
                                "для получения сетевых сообщений. Адресуемые вам сообщения отправляются на этот компьютер. " & _
                                "Если вы хотите получать сообщения на вашу удаленную рабочую станцию, вам следует выйти из " & _
                                "вашего офисного компьютера до того как вы будете дозваниваться в сеть с следующий раз. " & _
                                "Эта ошибка не влияет на сообщения Microsoft Outlook, Microsoft Outlook Express, или Microsoft Exchange. "

            ' This is a generic internal-error key.
            Case "Ошибка  645"
                ' The generic restart advice.
                TextBox3.Text = "645 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 646.
            Case "Ошибка  646"
                ' One paragraph that ends without a full stop or trailing space.
                TextBox3.Text = "646 Ваша учетная запись сконфигурирована для доступа в сеть, ограниченного во " & _
                                "времени суток. Если вам необходимо войти в сеть во время суток, отличное от сконфигурированного на данный " & _
                                "момент, попросите вашего системного администратора изменить конфигурацию"

            ' This is the key for 647.
            Case "Ошибка  647"
                ' One paragraph listing the reasons an account may be turned off.
                TextBox3.Text = "647 Учетная запись пользователя отключена. Это могло произойти из-за " & _
                                "множественных повторяющихся неудачных попыток подключения, либо потому что системный администратор отключил " & _
                                "учетную запись из соображений безопастности (или за неуплату). Попросите вашего системого администратора включить вашу учетную запись"

            ' This is the key for 648.
            Case "Ошибка  648"
                ' The key sequence is written inline in parentheses as instruction text. The form
                ' itself handles no keystrokes here.
                TextBox3.Text = "648 Необходимо изменить пароль. Если вы подключаетесь через Удаленный Доступ к Сети, " & _
                                "вы автоматически получите запрос на изменение вашего пароля. Если вы подключаетесь, используя команду " & _
                                "rasdial, вы можете изменить пароль проделав следующее: Нажмите(CTRL + ALT + DEL.К)кликните <Изменить пароль>, " & _
                                "после чего следуйте инструкциям, появляющимся на экране. Если вы принадлежите к группе администраторов и срок действия " & _
                                "вашего пароля истек, другой администратор должен изменить ваш пароль. Вы не сможете изменить ваш пароль самостоятельно. "

            ' This is the key for 649.
            Case "Ошибка  649"
                ' Three groups of causes are separated by a vbNewLine after the first and after
                ' the second group, so the box shows three paragraphs.
                TextBox3.Text = "649 Учетная запись не имеет прав доступа на сервер по одной из следующих причин: " & _
                                "Ваша учетная запись на выбранном сервере действительна, но у вас нет прав удаленного доступа " & _
                                "к сети. Попросите вашего системного администратора установить разрешение на удаленный доступ " & _
                                "для вашей учетной записи, либо установить разрешение в Роутинге и Удаленном Доступе. " & _
                                "Срок действия вашей учетной записи истек и учетная запись была отключена, " & _
                                "либо ваш удаленный доступ был закрыт. Вы пытаетесь подключиться к серверу вне разрешенного времени суток, " & _
                                "количество попыток подключения превысило максимально допустимое число, " & _
                                "либо ваша учетная запись может не позволять удаленный вход.  " & vbNewLine & _
                                "Параметры вашей учетной записи могут предотвращать подключения. " & _
                                "Напимер, ваша учетная запись может разрешать подключения только с определенных телефонных номеров. " & _
                                "Удаленный компьютер может разрешать подключения только локальным учетным записям.  " & vbNewLine & _
                                "Возможно, ваш компьютер не поддерживает запрашиваемый протокол аутентификации, " & _
                                "либо ваш компьютер пытается использовать протокол, не допустимый удаленным компьютером. "

            ' This is the key for 650.
            Case "Ошибка  650"
                ' The introduction and each cause end with vbNewLine, so six causes follow the
                ' first line, each as its own paragraph.
                TextBox3.Text = "650 Ошибку может вызывать одно из перечисленного ниже: " & vbNewLine & _
                                "Сервер удаленного доступа не запущен. Обратитесь к вашему системному " & _
                                "администратору для того чтобы убедиться, что сервер запущен.  " & vbNewLine & _
                                "Линия может быть слишком зашумлена, либо вашему модему не удалось " & _
                                "корректно установить связь с модемом сервера удаленного доступа на " & _
                                "выбранной скорости. По обоим этим причинам, понизьте начальную скорость (bps) модема, " & _
                                "после чего перезвоните.  " & vbNewLine & _
                                "Проверьте Список Совместимого Оборудования чтобы убедиться, что ваш модем там указан. " & _
                                "Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com. " & _
                                "Если ваш модем есть в списке, свяжитесь с производителем модема для обновления драйверов.  " & vbNewLine & _
                                "Возможно, Последовательный кабель модема должен быть заменен.  " & vbNewLine & _
                                "Возможно, неверны аутентификационные настройки данного подключения. " & _
                                "Обратитесь к вашему системному администратору для того чтобы убедиться, " & _
                                "что ваши аутентификационные настройки соответствуют требованиям сервера " & _
                                "удаленного доступа.  " & vbNewLine & _
                                "Возможно, на сервере удаленного доступа одновременно включены программное и " & _
                                "аппаратное сжатие. Обычно, на серверах удаленного доступа включено программное " & _
                                "сжатие, а аппаратное отключено. "

            ' This is the key for 651.
            Case "Ошибка  651"
                ' One paragraph covering both the dial-up case and the VPN case.
                TextBox3.Text = "651 Ваш модем (либо другое устройство) сообщило об ошибке. Если вы " & _
                                "подключаетесь по телефонной линии и используете поддерживаемый внешний модем, выключите и затем " & _
                                "включите модем. Закройте и снова запустите Удаленный Доступ к Сети, " & _
                                "после чего перезвоните. Если ваш модем не поддерживается Удаленным Доступом к Сети, " & _
                                "переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com. " & _
                                "Убедитесь, что вы верно сконфигурировали ваш модем для работы с удаленным доступом. Если это подключение к " & _
                                "виртуальной частной сети (VPN), вы, возможно, неверно указали адрес TCP/IP в конфигурации сети, " & _
                                "либо сервер, к которому вы пытаетесь подключиться, может быть недоступен. Для того чтобы определить, " & _
                                "свободен ли сервер, обратитесь к вашему системному администратору "

            ' This is the key for 652.
            Case "Ошибка  652"
                ' The file names in parentheses are literal text; the form opens none of them.
                TextBox3.Text = "652 Ваш модем (либо другое устройство) выдал сообщение, отсутствующее в " & _
                                "одном из ваших скриптовых файлов (Pad.inf, Switch.inf или filename.scp). " & _
                                "Если вы используете поддерживаемый внешний модем, выключите и затем включите модем, " & _
                                "после чего перезвоните. Если эта проблема будет возникать в дальнейшем, попробуйте " & _
                                "подключиться на меньшей начальной скорости. Самый современный список поддерживаемых " & _
                                "модемов находится на сайте Microsoft www.microsoft.com."

            ' This is the key for 653, the first of the shared configuration-file group.
            Case "Ошибка  653"
                ' This wording is shared by 653 to 663, 667, 669 to 675 and 681, with small
                ' differences in where the source lines break. From 660 to 663 the first sentence
                ' ends with a full stop and no space before "Если". A find-and-replace over the
                ' shared text has to allow for both forms.
                TextBox3.Text = "653 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте " & _
                                "Microsoft www.microsoft.com.  "

            ' This is a configuration-file key; its text follows the wording noted at 653.
            Case "Ошибка  654"
                ' The shared wording, split at "Удаленным Доступом" rather than after "к Сети".
                TextBox3.Text = "654 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом " & _
                                "к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте " & _
                                "Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  655"
                ' The shared wording in four pieces; the line breaks differ from 653 but the
                ' displayed text reads the same.
                TextBox3.Text = "655 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом к Сети, " & _
                                "переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится " & _
                                "на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  656"
                ' The shared wording, with a different split that does not change the displayed
                ' text.
                TextBox3.Text = "656 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным " & _
                                "Доступом к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте " & _
                                "Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  657"
                ' The text starts with the number followed by two spaces. Spacing after the number
                ' varies in this block and only affects the display.
                TextBox3.Text = "657  Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным " & _
                                "Доступом к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте " & _
                                "Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  658"
                ' The shared wording in three pieces.
                TextBox3.Text = "658 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  659"
                ' Same three pieces as 658 apart from the number.
                TextBox3.Text = "659 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key from the form without a space after the first full
            ' stop.
            Case "Ошибка  660"
                ' The shared wording in that form.
                TextBox3.Text = "660 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию.Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  661"
                ' The same pieces as 660 apart from the number.
                TextBox3.Text = "661 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию.Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  662"
                ' The same pieces as 660 apart from the number.
                TextBox3.Text = "662 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию.Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is the last key of the form without a space after the first full stop.
            Case "Ошибка  663"
                ' The same pieces as 660 apart from the number.
                TextBox3.Text = "663 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию.Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is the key for 664.
            Case "Ошибка  664"
                ' Two spaces after the number, as in several other entries; only the display
                ' changes.
                TextBox3.Text = "664  Системе не хватает памяти. Закройте некоторые программы, после чего перезвоните."

            ' This is the key for 665.
            Case "Ошибка  665"
                ' Two sentences with two spaces after the number.
                TextBox3.Text = "665  Если устройство уже используется другим подключением, прервите то подключение. " & _
                                "Перенастройте подключение для использования другого устройства."

            ' This is the key for 666.
            Case "Ошибка  666"
                ' The header and four causes. Every line but the last ends with vbNewLine, so each
                ' cause has its own line.
                TextBox3.Text = "666 Ваш модем (либо другое устройство) не отвечает по одной из следующих причин: " & vbNewLine & _
                                "Внешний модем выключен.  " & vbNewLine & _
                                "Модем ненадежно подключен к компьютеру. Убедитесь, что кабель надежно подключен как к модему, так и к компьютеру.  " & vbNewLine & _
                                "Последовательный кабель не соответствует требованиям Удаленного Доступа к Сети.  " & vbNewLine & _
                                "Модем испытывает аппаратные проблемы. Выключите модем, подождите 20 секунд, и включите модем.  "

            ' This is a configuration-file key.
            Case "Ошибка  667"
                ' The shared wording, with two spaces after the number.
                TextBox3.Text = "667  Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом " & _
                                "к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is the key for 668.
            Case "Ошибка  668"
                ' One paragraph of mixed advice for modem and manual dialing.
                TextBox3.Text = "668 Передозвонитесь. Если вы будете продолжать получать это сообщение, " & _
                                "отмените начальную скорость модема и оключите дополнительные параметры модема, " & _
                                "такие как программное сжатие. Если эта проблема будет возникать в дальнейшем, " & _
                                "Обратитесь к вашему системному администратору. Также, вы должны убедиться, что модем " & _
                                "совместим. Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com. " & _
                                "Если вы дозваниваетесь вручную, убедитесь, что вы находитесь в состоянии подключения, " & _
                                "когда нажимаете Готово. Вы дозваниваетесь вручную, если вы выбрали Набор Номера через " & _
                                "Оператора в меню дополнительно папки Удаленный Доступ к Сети."

            ' This is a configuration-file key.
            Case "Ошибка  669"
                ' The shared wording in four pieces.
                TextBox3.Text = "669 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом к Сети, " & _
                                "переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов " & _
                                "находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  670"
                ' The same wording as 669, with the last break moved.
                TextBox3.Text = "670 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом к Сети, " & _
                                "переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится " & _
                                "на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  671"
                ' The shared wording, split as in 654.
                TextBox3.Text = "671 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом " & _
                                "к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте " & _
                                "Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  672"
                ' The shared wording in four pieces.
                TextBox3.Text = "672 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом " & _
                                "к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов " & _
                                "находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  673"
                ' The shared wording, split at "Удаленного Доступа".
                TextBox3.Text = "673 Возможно, один из конфигурационных файлов Удаленного Доступа " & _
                                "к Сети содержит недействительную информацию. Если ваш модем не поддерживается Удаленным " & _
                                "Доступом к Сети, переключитесь на поддерживаемый модем. Самый современный список " & _
                                "поддерживаемых модемов находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  674"
                ' The shared wording with yet another split; the displayed text is unchanged.
                TextBox3.Text = "674 Возможно, один из конфигурационных файлов Удаленного Доступа " & _
                                "к Сети содержит недействительную информацию. Если ваш модем не поддерживается Удаленным " & _
                                "Доступом к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых " & _
                                "модемов находится на сайте Microsoft www.microsoft.com."

            ' This is a configuration-file key.
            Case "Ошибка  675"
                ' The shared wording, ending with the site on its own continued piece.
                TextBox3.Text = "675 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети содержит " & _
                                "недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь " & _
                                "на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте Microsoft " & _
                                "www.microsoft.com."

            ' This is the key for 676.
            Case "Ошибка  676"
                ' The redial tip here also appears at the end of 679.
                TextBox3.Text = "676  Перенаберите номер. Вы можете автоматизировать перенабор на закладке Свойства в настройке срединения. " & _
                                "Если это подключение к виртуальной частной сети (VPN), проверьте имя или IP адрес сервера, к которому вы " & _
                                "подключаетесь и попробуйте подключиться снова. Кроме того, обратитесь к вашему системному администратору " & _
                                "для того чтобы проверить, работает ли удаленный сервер."

            ' This is the key for 677.
            Case "Ошибка  677"
                ' 677, 678 and 679 share the same first sentence, and 678 and 679 each add one
                ' more.
                TextBox3.Text = "677 Модем или другое устройство не снимает телефонную трубку. Проверьте номер и перенаберите " & _
                                "его снова. Если это подключение к виртуальной частной сети (VPN), проверьте имя или IP адрес сервера, к которому вы " & _
                                "подключаетесь и попробуйте подключиться снова."

            ' This is the key for 678.
            Case "Ошибка  678"
                ' The 677 text plus a sentence about the modem jack.
                TextBox3.Text = "678 Модем или другое устройство не снимает телефонную трубку. Проверьте номер и перенаберите " & _
                                "его снова. Если это подключение к виртуальной частной сети (VPN), проверьте имя или IP адрес сервера, к которому вы " & _
                                "подключаетесь и попробуйте подключиться снова. Также, убедитесь, что телефонная линия подключена в правильное гнездо модема."

            ' This is the key for 679.
            Case "Ошибка  679"
                ' The 677 wording with a sentence inserted about remote modems and the redial tip
                ' added at the end.
                TextBox3.Text = "679 Модем или другое устройство не снимает телефонную трубку. " & _
                                "Многие модемы выдают эту ошибку, если удаленный модем не снимает трубку. Проверьте номер и " & _
                                "перенаберите его снова. Если это подключение к виртуальной частной сети (VPN), проверьте имя или IP адрес " & _
                                "сервера, к которому вы подключаетесь и попробуйте подключиться снова. Вы можете автоматизировать перенабор на " & _
                                "закладке Свойства в настройке срединения."

            ' This is the key for 680.
            Case "Ошибка  680"
                ' One vbNewLine splits the line checks from the paragraph about long numbers. The
                ' digit limit mentioned is text, not a rule the form applies.
                TextBox3.Text = "680 Телефонная линия может быть неверно подключена к вашему модему, либо отключена от него. Возможно, " & _
                                "перед номером необходимо установить префикс, например 9, для выхода на внешнюю линию, либо номер мог оказаться " & _
                                "слишком длинным. Убедитесь, что телефонная линия подключена в правильное гнездо модема. Также, убедитесь, что для подключения " & _
                                "к внешней линии вы указали специальные номера доступа, например префикс 9 с последующей запятой. " & _
                                "Проверьте, отсутствует ли на вашей телефонной линии прерывистый тональный сигнал, соответствующий сообщению автоответчика.  " & vbNewLine & _
                                "Многие модемы не могут набрать более 34 цифр. После введения номера, превышающего эту длинну, " & _
                                "эти модемы разбивают его на две, либо более строк, из которых набирают только первую (незаконченную). " & _
                                "Это происходит модемами USRobotics и Multitech. Единственным известным решением этой проблемы является использование модемов других производителей. " & _
                                "Дополнительную информацию можно получить в Personal Support Center на сайте Microsoft www.microsoft.com."

            ' This is the last configuration-file key in the group.
            Case "Ошибка  681"
                ' The shared wording, split as in 654.
                TextBox3.Text = "681 Возможно, один из конфигурационных файлов Удаленного Доступа к Сети " & _
                                "содержит недействительную информацию. Если ваш модем не поддерживается Удаленным Доступом " & _
                                "к Сети, переключитесь на поддерживаемый модем. Самый современный список поддерживаемых модемов находится на сайте " & _
                                "Microsoft www.microsoft.com."

            ' This is the key for 691. Codes 682 to 690 have no Case in this block, so the
            ' numbering jumps from 681.
            Case "Ошибка  691"
                ' ComboBox6 has its own "Ошибка 691" with different advice. The two keys differ
                ' only in the number of spaces.
                TextBox3.Text = "691  Ваша учетная запись не зарегистрирована на указанном домене, срок действия " & _
                                "вашего пароля истек, либо вы неверно ввели информацию. Если вы не указывали домен, " & _
                                "сервер удаленного доступа пытается проверить ваши имя пользователя и пароль на домене, членом которого вы " & _
                                "являетесь. Внимательно перенаберите ваши имя пользователя, пароль и домен. Если вы не уверены в этой " & _
                                "информации, обратитесь к вашему системному администратору."

            ' This is the key for 692.
            Case "Ошибка  692"
                ' Each item begins with a bullet character. The first two bullets share the
                ' introduction's paragraph, and each later one starts a new line because a
                ' vbNewLine comes before it.
                TextBox3.Text = "692 Ваш модем (либо другое устройство) не отвечает по следующей причине: " & _
                                "• Модем выключен, функционирует не правильно, либо ненадежно подключен к компьютеру. " & _
                                "Для решения этой проблемы проделайте следующее: " & _
                                "• Сбросьте ваш модем. За дополнительной информацией обратитесь к документации аппаратного " & _
                                "обеспечения.  " & vbNewLine & _
                                "• Если вы используете внешний модем, убедитесь, что вы используете нужный последовательный кабель, " & _
                                "и что он недежно подключен. Вы можете попробовать заменить модемный кабель. Также, если для поключения " & _
                                "к последовательному порту вы используете адаптер, убедитесь что адаптер правильно подключен к модему. " & _
                                "Например 9-25 контактный адаптер для мыши будет неправильно работать с последовательным сетевым подключением.  " & vbNewLine & _
                                "• Протестируйте последовательный порт или мультипортовый адаптер, при необходимости замените их.  " & vbNewLine & _
                                "• Убедитесь, что параметры подтверждения установления связи содема указаны верно. За информацией о " & _
                                "параметрах подтверждения установления связи, возможных для вашего модема, обратитесь к документации модема.  " & vbNewLine & _
                                "• Если ваш модем не поддерживается Удаленным Доступом к Сети, переключитесь на поддерживаемый модем. " & _
                                "Самый современный список поддерживаемых модемов находится на сайте Microsoft www.microsoft.com.  " & vbNewLine & _
                                "• Проверьте, не использует ли этот коммуникационный порт другое приложение, например HyperTerminal. " & _
                                "Если порт используется, дольнейший запуск Удаленного Доступа к Сети может вызвать появление этого сообщения.  " & vbNewLine & _
                                "• Дополнительную информацию можно получить в Personal Support Center на сайте Microsoft www.microsoft.com. "

            ' This is a generic internal-error key.
            Case "Ошибка  695"
                ' The generic restart advice.
                TextBox3.Text = "695 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is a generic internal-error key.
            Case "Ошибка  696"
                ' The generic restart advice.
                TextBox3.Text = "696 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is a generic internal-error key.
            Case "Ошибка  697"
                ' The generic restart advice.
                TextBox3.Text = "697 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."


            ' This is a generic internal-error key. There is no Case for 698; the numbering goes
            ' from 697 to 699.
            Case "Ошибка  699"
                ' The generic restart advice.
                TextBox3.Text = "699 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 700.
            Case "Ошибка  700"
                ' The character count is advice text; the form enforces no limit.
                TextBox3.Text = "700 Команда скрипт-файла не модет превышать 265 символов. Разбейте команду на множество команд."

            ' This is the key for 701.
            Case "Ошибка  701"
                ' Two sentences in one paragraph.
                TextBox3.Text = "701 Ваш модем пытается подключиться на скорости, не поддерживаемой последовательным портом. " & _
                                "Сбросьте начальную скорость подключения до следующей низшей стандартной отметки."

            ' This is the key for 703.
            Case "Ошибка  703"
                ' One paragraph of five sentences.
                TextBox3.Text = "703 Сервер к которому вы пытаетесь подключиться требует взаимодействия с пользователем. " & _
                                "Команда rasdial, либо приложение, используемое вами для подключения, не поддерживает взаимодействие с пользователем. " & _
                                "Если это возможно, попробуйте подключиться, используя существующее подключение из папки Удаленного Доступа к Сети. " & _
                                "Если для подключения вы используете сценарий, попробуйте подключиться, используя соединение, сконфигурированное " & _
                                "на использование терминала. Окно терминала может сделать возможным требуемое взаимодействие с пользователем."

            ' This is the key for 704.
            Case "Ошибка  704"
                ' A single sentence.
                TextBox3.Text = "704 Указанный в программе номер callback не действителен."

            ' This is a generic internal-error key.
            Case "Ошибка  705"
                ' The generic restart advice.
                TextBox3.Text = "705 Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."


            ' This is the key for 707. There is no Case for 706 in this block.
            Case "Ошибка  707"
                ' Two sentences in one paragraph.
                TextBox3.Text = "707 Подключение X.25 сообщило об ошибке. Обратитесь к вашему провайдеру X.25 " & _
                                "для выяснения причин возникновения ошибки."

            ' This is the key for 708.
            Case "Ошибка  708"
                ' A single sentence.
                TextBox3.Text = "708 Попросите вашего системного администратора активизировать вашу учетную запись."

            ' This is the key for 709.
            Case "Ошибка  709"
                ' Two sentences in one paragraph.
                TextBox3.Text = "709 Попробуйте еще раз изменить ваш пароль. Если вы будете продолжать получать " & _
                                "это сообщение, обратитесь к вашему системному администратору."

            ' This is the key for 710.
            Case "Ошибка  710"
                ' A single sentence with no closing full stop.
                TextBox3.Text = "710 Понизьте начальную скорость модема (бит/сек.) и перезвоните"

            ' This is the key for 711.
            Case "Ошибка  711"
                ' One paragraph covering both the service and the hardware causes.
                TextBox3.Text = "711 Возможно служба Управления Подключениями Удаленного Доступа не запущена. Сконфигурируйте службу " & _
                                "для автоматического запуска. Перегрузите компьютер для того чтобы убедиться, что все недавние " & _
                                "изменения конфигурации вступили в силу. За дополнительной информацией обратитесь в Personal Support Center " & _
                                "на сайте Microsoft www.microsoft.com. Возможно проблема вызвана неисправностью вашего модема или модемного кабеля. " & _
                                "Убедитесь, что ваш модем поддерживается операционной системой. Самый современный список поддерживаемых модемов " & _
                                "находится на сайте Microsoft www.microsoft.com. Попробуйте заменить модемный кабель."

            ' This is the key for 712.
            Case "Ошибка  712"
                ' Three sentences in one paragraph.
                TextBox3.Text = "712 Эта ошибка может возникать при подключении, сконфигурированном для приема звонков " & _
                                "(двунаправленное подключение). Ошибка происходит когда вы производите исходящий звонок одновременно с инициализацией " & _
                                "сервером подключения для приема входящих звонков. Удаленный Доступ к Сети произведет повторный звонок через несколько секунд."

            ' This is the key for 713.
            Case "Ошибка  713"
                ' Three sentences of ISDN advice.
                TextBox3.Text = "713 Убедитесь, что ваша линия ISDN подключена правильно, и что согласующие резисторы правильно " & _
                                "установлены (смотрите документацию к вашей ISDN-карте), после чего переподключитесь. " & _
                                "Если вы будете продолжать получать это сообщение, обратитесь к продавцу ISDN-карты, либы в ISDN телефонную компанию."

            ' This is the key for 714.
            Case "Ошибка  714"
                ' One paragraph with two spaces after the number.
                TextBox3.Text = "714  Все доступные ISDN-каналы заняты. Обычно, ISDN на уровне BRI (Basic Rate Interface) обеспечивает " & _
                                "два канала, по которым можно совершать голосовые звонки и передавать данные. Если оба канала уже используются, " & _
                                "Удаленный Доступ к Сети не сможет произвести звонок. Освободите один канал, после чего переподключитесь"

            ' This is the key for 715.
            Case "Ошибка  715"
                ' Three sentences in one paragraph.
                TextBox3.Text = "715  Во время аутентификации в телефонной линии происходит слишком много асинхронных ошибок. " & _
                                "Попробуйте еще раз. Если эта проблема будет возникать в дальнейшем, понизьте скорость " & _
                                "двоичной передачи и отключите все установленные параметры модема."

            ' This is the key for 716.
            Case "Ошибка  716"
                ' One paragraph with two spaces after the number.
                TextBox3.Text = "716  Проблема в конфигурации TCP/IP сервера удаленного доступа. Например, " & _
                                "ваше соединение запрашивает TCP/IP-адрес с неиспользуемого сервера. Обратитесь к вашему системному администратору для " & _
                                "проверки настроек TCP/IP вашего сервера."

            ' This is the key for 717.
            Case "Ошибка  717"
                ' Two pieces joined into one paragraph.
                TextBox3.Text = "717 Попробуйте использовать IP-адрес, не вызывающий конфликтов в удаленной сети. Если это возможноIf possible, " & _
                                "используйте DHCP во избежание конфликтов адресации."

            ' This is the key for 718.
            Case "Ошибка  718"
                ' Two sentences about PPP timeouts.
                TextBox3.Text = "718 PPP-диалог начался, однако был завершен из-за отсутствия ответа удаленного компьютера " & _
                                "в течение определенного времени. Это могло быть вызвано низким качеством линии, либо проблемами на сервере."

            ' This is the key for 719.
            Case "Ошибка  719"
                ' Two sentences.
                TextBox3.Text = "719 PPP-диалог начался, однако был завершен по требованию удаленного компьютера. " & _
                                "Возможно, ошибка вызвана проблемами на сервере."

            ' This is the key for 720.
            Case "Ошибка  720"
                ' Three sentences in one paragraph.
                TextBox3.Text = "720 Отсутствуют сетевые протоколы управления PPP, сконфигурированные для вашего соединения, " & _
                                "либо соответствующий сетевой протокол не был установлен. Эта ошибка может происходить после изменения сетевого " & _
                                "протокола в процессе обновления программного обеспечения."

            ' This is the key for 721. The troubleshooting tab quotes the same error number in its
            ' VPN title, but that text is separate.
            Case "Ошибка  721"
                ' One paragraph of six sentences.
                TextBox3.Text = "721 Произошла попытка начать PPP-диалог, , однако удаленный компьютер не отвечает. " & _
                                "Данная ошибка возникает если сервер не поддерживает PPP (Windows NT 3.51 и более ранние серверы " & _
                                "удаленного доступа, либо SLIP сервер). Данная ошибка также может возникать, если сервер требует регистрацию с " & _
                                "использованием окна терминала перед запуском PPP. Если использование окна терминала для регистрации решает проблему, " & _
                                "для последующих подключений вы можете автоматизировать процесс регистрации, пользуясь сценариями Windows. Эта " & _
                                "ошибка также может указывать на аппаратные неисправности вашего компьютера, либо удаленного сервера."

            ' This is the key for 722.
            Case "Ошибка  722"
                ' One paragraph ending without a full stop.
                TextBox3.Text = "722 Полученный пакет PPP имеет неверный формат. Для решения данной проблемы вашему системному " & _
                                "администратору необходимо вести журнал учета событий PPP. Дополнительную информацию можно получить в Personal " & _
                                "Support Center на сайте Microsoft www.microsoft.com"
            ' This is the key for 723.
            Case "Ошибка  723"
                ' The character limit is advice; nothing here checks lengths.
                TextBox3.Text = "723 Максимальная длинна телефонного номера, включая префикс и суффикс не может превышать 128 символов. "

            ' This is the key for 726.
            Case "Ошибка  726"
                ' A single sentence.
                TextBox3.Text = "726 При использовании протокола IPX для набора номера дожет быть использовано только одно соединение."

            ' This is the key for 728.
            Case "Ошибка  728"
                ' The restart advice for TCP/IP, with two spaces after the number.
                TextBox3.Text = "728  Проблемы с конфигурацией TCP/IP. Перегрузите компьютер для того чтобы убедиться, " & _
                                "что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 729.
            Case "Ошибка  729"
                ' A single sentence.
                TextBox3.Text = "729  Проверьте, установлен ли протокол TCP/IP в Свойствах Сети."

            ' This is the key for 731.
            Case "Ошибка  731"
                ' Two sentences naming a utility as text.
                TextBox3.Text = "731 У несконфигурированного протокола управления PPP была запрошена специфическая информация. Для определения причины " & _
                                "возникновения проблемы, попросите вашего системного администратора включить PPP-регистрацию с использованием утилиты Netsh.exe."

            ' This is the key for 732.
            Case "Ошибка  732"
                ' Three sentences in one paragraph.
                TextBox3.Text = "732 Согласовать параметры PPP не удалось, потому что локальный и удаленный компьютер не договорились об общем наборе " & _
                                "параметров. Обратитесь к вашему системному администратору для уточнения конфигурации сетевых протоколов, таких как TCP/IP, IPX, или NetBEUI. " & _
                                "Также, ваш системный администратор может включить PPP-регистрацию с использованием утилиты Netsh.exe, это может помочь определить причины возникновения проблемы."

            ' This is the key for 733.
            Case "Ошибка  733"
                ' Three sentences ending with the same utility advice as 732.
                TextBox3.Text = "733 Сервер поддерживает PPP, однако не поддерживает сетевые протоколы для вашего соединения. Попросите вашего " & _
                                "системного администратора сконфигурировать соединение для использования сетевых протоколов, поддерживаемых вашим сервером. Также, ваш системный администратор " & _
                                "может включить PPP-регистрацию с использованием утилиты Netsh.exe, это может помочь определить причины возникновения проблемы."

            ' This is the key for 734.
            Case "Ошибка  734"
                ' Identical to the 736 text below; edit both together.
                TextBox3.Text = "734  Диалог протокола управления каналом PPP начался, однако был завершен по требованию удаленного компьютера. Возможно, ошибка вызвана проблемами на сервере. " & _
                                "Обратитесь к вашему системному администратору Также, ваш системный администратор может включить PPP-регистрацию с использованием утилиты Netsh.exe, " & _
                                "это может помочь определить причины возникновения проблемы."
            ' This is the key for 735. ComboBox6 has a one-space 735 with different advice.
            Case "Ошибка  735"
                ' One paragraph on requesting a fixed IP address.
                TextBox3.Text = "735  Ваше соединение сконфигурировано для запроса специфического IP-адреса. Сервер не сконфигурирован на разрешение " & _
                                "клиента запрашивать специфический IP-адрес, либо специфический IP-адрес уже используется другим клиентом. Если это возможно, используйте DHCP во избежание " & _
                                "конфликтов адресации."

            ' This is the key for 736.
            Case "Ошибка  736"
                ' Copy of the 734 text above; edit both together.
                TextBox3.Text = "736  Диалог протокола управления каналом PPP начался, однако был завершен по требованию удаленного компьютера. Возможно, ошибка вызвана проблемами на сервере. " & _
                                "Обратитесь к вашему системному администратору Также, ваш системный администратор может включить PPP-регистрацию с использованием утилиты Netsh.exe, " & _
                                "это может помочь определить причины возникновения проблемы."

            ' This is the key for 737.
            Case "Ошибка  737"
                ' One paragraph of four sentences.
                TextBox3.Text = "737  Локальный и удаленный компьютеры, участвующие в PPP-диалоге являются одним и тем же компьютером. Обычно это означает, что устройство " & _
                                "(например модем) на линке возвращает символы обратно. Попробуйте пересбросить эти устройства. Для серверов других производителей (не Microsoft) это может означать, " & _
                                "что удаленный компьютер перед подключением пытается запустить терминал TTY. Вы можете сконфигурировать соединение на открытие окна терминала после подключения " & _
                                "на закладке Безопасность."

            ' This is the key for 738. ComboBox6 also has a 738 entry with its own text.
            Case "Ошибка  738"
                ' One paragraph ending with the DHCP advice also used in 717 and 735.
                TextBox3.Text = "738 Сервер не может назначить вашему компьютеру IP-адрес из пула доступных адресов. Попросите вашего системного администратора " & _
                                "сконфигурировать соединение для использования клиентом специфического IP-адреса, не конфликтующего с удаленной сетью. Либо, если это возможно, используйте DHCP во " & _
                                "избежание конфликтов адресации."

            ' This is the key for 739.
            Case "Ошибка  739"
                ' Two sentences in one paragraph.
                TextBox3.Text = "739  Данная ошибка возникает только во время установки PPP-соединения с сервером производства не Microsoft. Стандартные протоколы аутентификации PPP, используемых " & _
                                "для взаимодействия с другими серверами, требуют, чтобы пароль был доступен в формате <только текст>, однако Windows из соображений безопасности хранит пароль только в зашифрованном виде."
            ' This is the key for 740.
            Case "Ошибка  740"
                ' Three sentences in one paragraph.
                TextBox3.Text = "740  Устройства TAPI, сконфигурированные для работы с Удаленным Доступом к Сети не смогли перейти в начальное состояние, либо были " & _
                                "неправильно установлены. Перегрузите компьютер для того члобы убедиться, что все недавние изменения конфигурации вступили в силу. Если эта ошибка " & _
                                "будет возникать в дальнейшем, обратитесь к журналу событий для выяснения причин ее возникновения."
            ' This is the key for 741. ComboBox6 also lists 741 with a one-sentence text.
            Case "Ошибка  741"
                ' One paragraph. The 14-character figure is advice only; the form checks no
                ' password.
                TextBox3.Text = "741  Выбран чекбокс Требовать Шифрование Данных (отключаться если отсутствует) на закладке Безопасность, однако ваше соединение не имеет возможности кодирования. " & _
                                "Очистите этот чекбокс для использования нешифрованного соединения, или обратитесь к вашему системному администратору. " & _
                                "Эта ошибка может также возникать, если ваш пароль длиннее 14 символов, вы выбрали чекбокс Требовать Шифрование Данных (отключаться если отсутствует) на закладке Безопасность, " & _
                                "и вы выбрали Требовать Шифрование Пароля в Подтверждении Моей Идентификации. Используйте пароль короче 14 символов, очистите чекбокс Требовать Шифрование Данных " & _
                                "(отключаться если отсутствует) и выберете Разрешить Нешифрованную Передачу Пароля в Подтверждении Моей Идентификации."
            ' This is the key for 742.
            Case "Ошибка  742"
                ' One paragraph on encryption levels.
                TextBox3.Text = "742  Запрашиваемый уровень шифрования не поддерживается на удаленном компьютере. Один из компьютеров, вероятно, использует 128-битное " & _
                                "шифрование, тогда как другой -- 40-битное, или 56-битное. Обратитесь к вашему системному администратору для того чтобы определить ваш уровень шифрования " & _
                                "и убедиться, что сервер использует такой же уровень шифрования. 128-битное шифрование доступно без расширения североамериканским пользователям Windows 2000, " & _
                                "Windows NT 4.0 с Service Pack 3, и клиентам Windows 9x, использующим dial-up networking 1.2 и выше. Вам необходимо отдельно заказать поддерживающие " & _
                                "128-битное шифрование версии каждого из этих продуктов."
            ' This is the key for 743.
            Case "Ошибка  743"
                ' A single sentence with three spaces after the number.
                TextBox3.Text = "743   Сервер удаленного доступа требует шифрование, однако в вашем соединении шифрование не включено."

            ' This is the key for 751.
            Case "Ошибка  751"
                ' The allowed characters are listed as text; the form validates no number.
                TextBox3.Text = "751  Неверный номер callback. В номере допустимы только следующие символы: цифры от 0 до 9, T, P, W, (, ), -, @ и пробел. Ведите верный номер и перезвоните."

            ' This is the key for 752.
            Case "Ошибка  752"
                ' A single sentence.
                TextBox3.Text = "752  Во время обработки скрипта была обнаружена синтаксическая ошибка."

            ' This is the key for 753.
            Case "Ошибка  753"
                ' Two sentences.
                TextBox3.Text = "753  Это соединение используется Роутингом и Удаленным Доступом. Используйте Роутинг и службу Удаленного Доступа для разрыва соединения. " & _
                                "Соединение появится либо в списке интерфейсов маршрутизации, либо в списке клиентов удаленного доступа."

            ' This is a generic internal-error key.
            Case "Ошибка  754"
                ' The generic restart advice on one source line, with two spaces after the number.
                TextBox3.Text = "754  Произошла внутренняя ошибка. Перегрузите компьютер для того члобы убедиться, что все недавние изменения конфигурации вступили в силу."

            ' This is the key for 755.
            Case "Ошибка  755"
                ' 755, 766, 772, 776 and 777 all show only a request to contact the administrator.
                ' 755 and 766 end with a full stop and the others do not.
                TextBox3.Text = "755 Обратитесь к вашему системному администратору."

            ' This is the key for 756.
            Case "Ошибка  756"
                ' 756 and 771 share this text.
                TextBox3.Text = "756 Подождите и попробуйте еще раз позже."
            ' This is a generic internal-error key.
            Case "Ошибка  757"
                ' The generic restart advice, with two spaces after the number.
                TextBox3.Text = "757  Произошла внутренняя ошибка. Перегрузите компьютер для того чтобы убедиться, что все недавние изменения конфигурации вступили в силу."
            ' This is the key for 758.
            Case "Ошибка  758"
                ' Three sentences.
                TextBox3.Text = "758 Эта ошибка может возникать если приложение включает Совместное Использование Подключения к Интернету в то время, как открыты " & _
                                "свойства соединения, и вы пытаетесь включить это же свойство. Закройте и снова откройте свойства соединения. " & _
                                "Должен быть выбран чекбокс Разрешить Совместное Использование Подключения к Интернету."
            ' This is the key for 760.
            Case "Ошибка  760"
                ' Two sentences.
                TextBox3.Text = "760  Во время попытки включения роутинга произошла внутренняя ошибка. Обратитесь к вашему системному администратору."
            ' This is the key for 761.
            Case "Ошибка  761"
                ' Two sentences.
                TextBox3.Text = "761  Во время включения Совместного Использования Подключения к Интернету произошла внутренняя ошибка. Обратитесь к вашему системному администратору."
            ' This is the key for 763.
            Case "Ошибка  763"
                ' Three instructions in one paragraph.
                TextBox3.Text = "763 Закройте и снова откройте свойства соединения. Должен быть выбран чекбокс Разрешить Совместное Использование Подключения " & _
                                "к Интернету. Выбирете из списка Подключение по Локальной Сети."

            ' This is the key for 764.
            Case "Ошибка  764"
                ' A single instruction.
                TextBox3.Text = "764 Установите устройство считывания смарт-карт."

            ' This is the key for 765.
            Case "Ошибка  765"
                ' Three sentences.
                TextBox3.Text = "765  Совместное Использование Подключения к Интернету конфигурирует локальное сетевое подключение домашних сетей, или " & _
                                "малых офисных сетей со статическим адресом. В системе существует другой сетевой адаптер, сконфигурированный " & _
                                "с тем же адресом. Измените статический адрес сетевого адаптера перед включением Совместного использования подключения к интернету."

            ' This is the key for 766.
            Case "Ошибка  766"
                ' The contact-administrator text, ending with a full stop.
                TextBox3.Text = "766 Обратитесь к вашему системному администратору."


            ' This is the key for 767.
            Case "Ошибка  767"
                ' A single sentence.
                TextBox3.Text = "767 Удалите дополнительный статический IP-адрес, или переконфигурируйте подключение по локальной сети для DHCP."
            ' This is the key for 768.
            Case "Ошибка  768"
                ' A single sentence.
                TextBox3.Text = "768 Если необходимость в кодировании отсутствует, отключите шифрование и попробуйте еще раз."

            ' This is the key for 769.
            Case "Ошибка  769"
                ' Two sentences.
                TextBox3.Text = "769 Указанный вами адрес не верен, либо ваш сервер удаленного доступа недоступен. Проверьте адрес и попробуйте еще раз."

            ' This is the key for 770.
            Case "Ошибка  770"
                ' A single sentence.
                TextBox3.Text = "770 Возможно, удаленный компьютер отказывает вам в подключении из-за настроек вызывающей программы, или иных аппаратных настроек."

            ' This is the key for 771.
            Case "Ошибка  771"
                ' The same text as 756 apart from the number.
                TextBox3.Text = "771 Подождите и попробуйте еще раз позже."

            ' This is the key for 772.
            Case "Ошибка  772"
                ' The contact-administrator text, without a full stop.
                TextBox3.Text = "772 Обратитесь к вашему системному администратору"

            ' This is the key for 773.
            Case "Ошибка  773"
                ' A single instruction.
                TextBox3.Text = "773 Введите верный номер и попробуйте еще раз."

            ' This is the key for 774.
            Case "Ошибка  774"
                ' Two sentences.
                TextBox3.Text = "774 Подождите и попробуйте еще раз позже. Эта ошибка может быть следствием истечения времени, либо проблем с удаленным компьютером."

            ' This is the key for 775.
            Case "Ошибка  775"
                ' One paragraph.
                TextBox3.Text = "775 Возможно, удаленный компьютер блокирует ваше подключение из-за настроек вызывающей программы, политики распределения, " & _
                                "разрешающей доступ только в течение определенного времени, или иных параметров."

            ' This is the key for 776.
            Case "Ошибка  776"
                ' The contact-administrator text, without a full stop.
                TextBox3.Text = "776 Обратитесь к вашему системному администратору"

            ' This is the key for 777.
            Case "Ошибка  777"
                ' The same as 776 apart from the number.
                TextBox3.Text = "777 Обратитесь к вашему системному администратору"
            ' This is the key for 778.
            Case "Ошибка  778"
                ' Two sentences.
                TextBox3.Text = "778 В процессе аутентификации сервер идентифицировал ваш компьютер, а ваш компьютер идентифицировал сервер. " & _
                                "Эта ошибка произошла из-за того, что ваш ваш компьютер не распознал сервер."

            ' This is the key for 779.
            Case "Ошибка  779"
                ' A single instruction.
                TextBox3.Text = "779 Установите смарт-карту."


            ' This is the key for 780.
            Case "Ошибка  780"
                ' Three sentences.
                TextBox3.Text = "780 Произошла внутренняя ошибка. Обратитесь к вашему системному администратору. Возможно, необходимо сконфигурировать соединение для EAP."

            ' This is the key for 781, the last Case of the block.
            Case "Ошибка  781"
                ' A single phrase. After it End Select is reached, and an unmatched key leaves
                ' TextBox3 unchanged.
                TextBox3.Text = "781 Запрос сертификата."
        End Select

    End Sub

    ''' <summary>
    ''' Fills TextBox2 on the registry tab. The texts only describe keys and values; nothing in this
    ''' form reads or writes the registry. A wrong path here misleads the reader but changes no
    ''' system state.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Keys are the titles from ComboBox2.Items, and some mix in Latin words such as Start,
        ' Find, Run and My Computer. Keep those letter for letter. A Latin letter and a Cyrillic
        ' letter that look alike are different characters, and a key containing the wrong one
        ' never matches.
        Select Case ComboBox2.Text
            ' This is the key for the first registry title.
            Case "Ускорение меню Start"
                ' The key path, value name, type and value are instructions for the reader to
                ' apply by hand.
                TextBox2.Text = "В ключе HKEY_CURRENT_USER\Сontrol Panel\desktop создайте переменную " & _
                                "MenuShowDelay типа String. Присвойте ей значение (0). "

            ' The NoFind value is also described under "Удаление пункта найти" further down. Keep
            ' the two texts consistent.
            Case "Отмена пунктов меню Find и Run в меню Start"
                ' This key joins two menu names in one title, and the text covers both values.
                TextBox2.Text = "В ключе HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion" & _
                                "\Policies\Explorer создайте переменные NoFind для отмены Find и NoRun для " & _
                                "отмены Run типа DWORD. Присвойте переменным значение 1. "

            ' This is the key for the desktop icons title.
            Case "Отмена вывода всех пиктограмм на рабочий стол"
                ' The same Policies\Explorer key as the Find/Run and Network Neighborhood entries;
                ' only the value name differs.
                TextBox2.Text = "В ключе HKEY_CURRENT_USER\Software\Microsoft " & _
                                "\Windows\CurrentVersion\Policies\Explorer создайте переменную NoDesktop типа" & _
                                " DWORD. Присвойте переменной NoDesktop значение 1. "

            ' This is the key for the drive list title.
            Case "Отмена просмотра списка дисков в My Computer"
                ' The hex value is copied as text for the reader; the form does not convert or
                ' apply it.
                TextBox2.Text = "В ключе HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion" & _
                                "\Policies\Explorer создайте переменную NoDrives типа DWORD. Присвойте переменной " & _
                                "NoDrives значение 3FFFFFF."

            ' This is the key for the window animation title.
            Case "Выключение анимации для окон"
                ' One paragraph giving both the off value and the on value.
                TextBox2.Text = "В ключе HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics создайте " & _
                                "переменную MinAnimate типа String. Значение MinAnimate (0) выключает " & _
                                "анимацию, (1) включает."

            ' This is the key for the MTU title.
            Case "Изменение значения MTU для определенного сетевого интерфейса"
                ' The 000n in the path is a placeholder the reader replaces, as the text explains.
                ' The form does no substitution.
                TextBox2.Text = "В ключе HKEY_LOCAL_MACHINE\System\CurrentControlset\Services\Class" & _
                                "\NetTrans\000n, где n - номер сетевого интерфейса, создайте переменную" & _
                                " MaxMTU типа String. Введите нужное значение, по умолчанию MaxMTU=(1500)."

            ' This is the key for the TCP/IP packet size title.
            Case "Изменение размера пакета TCP/IP в Windows"
                ' The value is left for the reader to choose, so the text gives no number.
                TextBox2.Text = "В ключе HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\VxD" & _
                                "\MSTCP создайте переменную DefaultRcvWindow типа String. Присвойте ей нужное " & _
                                "значение "

            ' This is the key for the Network Neighborhood title.
            Case "Запрет появления Network Neighborhood"
                ' The same Policies\Explorer key as the desktop icons entry.
                TextBox2.Text = "В ключе HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion" & _
                                "\Policies\Explorer создайте переменную NoNetHood типа DWORD. Присвойте переменной " & _
                                "значение 1 для отмены появления Network Neighborhood."

            ' This is the key for the Telnet buffer title.
            Case "Изменение размера буфера прокрутки для Windows Telnet"
                ' One sentence naming the value to change.
                TextBox2.Text = "В ключе HKEY_CURRENT_USER\Software\Microsoft \Telnet измение " & _
                                "параметр Rows на значение которое Вам подходит."

            ' This is the key for the modem timeout title.
            Case "Увеличение тайм-аута для модема"
                ' The XXXX in the path is a placeholder for the modem number; the form substitutes
                ' nothing.
                TextBox2.Text = "В ключе HKEY_LOCAL_MACHINE\System\CurrentControlSet\" & _
                                "Services\Class\Modem\XXXX\Settings, где XXXX - номер нужного " & _
                                "модема, измените значение Inactivity Timeout"

            ' This is the key for the sharing title.
            Case "Отмена распределенного доступа к файлам и принтерам"
                ' Two value names under one Policies\Network key.
                TextBox2.Text = "В ключе HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows" & _
                                "\CurrentVersion\Policies\Network создайте переменные NoPrintSharing," & _
                                " для отмены распределенного доступа к принтерам, и NoFileSharing, для отмены " & _
                                "распределенного доступа к файлам системы, типа DWORD. Присвойте переменным значения 1."

            ' This is the key for the password caching title.
            Case "Выключение кэширования паролей"
                ' The same Policies\Network key as the sharing entry.
                TextBox2.Text = "В ключе HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows" & _
                                "\CurrentVersion\Policies\Network создайте переменную DisablePwdCaching типа Boolean." & _
                                " Значение DisablePwdCaching - 1 выключает кэширование паролей, 0 включает."

            ' This is the key for the version lookup title.
            Case "Получение версии Windows"
                ' It describes where a value is read from; nothing here reads it.
                TextBox2.Text = "Откройте ключ HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion." & _
                                " Переменная типа String VersionNumber содержит версию Windows."

            ' This is the key for the system folders title.
            Case "Получение путей к системным каталогам"
                ' Six value names under one key, listed in one paragraph.
                TextBox2.Text = "Откройте ключ HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion. " & _
                                "Путь к каталогу Program Files содержиться в переменной ProgramFilesDir. Путь к " & _
                                "каталогу Common Files содержиться в переменной CommonFilesDir. Путь к каталогу Windows" & _
                                " содержиться в переменной SystemRoot. Путь к каталогу Media содержиться в переменной" & _
                                " MediaPath. Путь к каталогу Config содержиться в переменной ConfigPath. Путь к каталогу " & _
                                "INF содержиться в переменной DevicePath."

            ' This is the key for the fonts title.
            Case "Получение списка шрифтов и путей к ним"
                ' Two sentences describing the key's layout.
                TextBox2.Text = "Откройте ключ HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Fonts. " & _
                                "Каждая переменная этого ключа представляет собой имя шрифта. Значение переменной представляет собой путь к шрифту. "

            ' This is the key for the shared libraries title.
            Case "Получение списка shared библиотек"
                ' Three sentences describing the key's contents.
                TextBox2.Text = "Откройте ключ HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\ShardDLLs. " & _
                                "Каждая переменная этого ключа представляет собой путь к shared библиотеке. Значение переменной означает количество программ, " & _
                                "которые используют эту библиотеку."

            ' This is the key for the Add/Remove title.
            Case "Уничтожение программ из списка Add/Remove Programs"
                ' Two sentences.
                TextBox2.Text = "Откройте ключ HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall. " & _
                                "Уничтожайте любую программу которая вам нужна."

            ' This is the key for the run-once title.
            Case "Добавление программ для одного запуска во время загрузки Windows"
                ' One paragraph; the full-stop-then-letter join inside it shows as typed.
                TextBox2.Text = "Откройте ключ HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\RunOnce, " & _
                                "если вы хотите, что бы программа запустилась один раз при загрузке Windows, после запуска " & _
                                "сетевых сервисов. Добавьте переменную с любым именем и значением типа String.В значении " & _
                                "переменной напишите полный путь к программе. "

            ' This is the key for the Favorites title.
            Case "Удаление пункта Избранное"
                ' Two vbNewLine split the instruction, the effect after a restart and the undo
                ' note into three paragraphs.
                TextBox2.Text = "Если вы хотите удалить пункт Избранное из меню кнопки Пуск, то откройте раздел HKEY_CURRENT_USER\ " & _
                                "Software\Microsoft\Windows\CurrentVersion\ Policies\Explorer и создайте параметр NoFavoritesMenu " & _
                                "типа DWORD со значением, равным 1. " & vbNewLine & _
                                "После перезагрузки пункт Избранное исчезнет из меню кнопки Пуск " & vbNewLine & _
                                "Удаление параметра или установка в 0 возвращает пункт в меню "

            ' This is the key for the Documents title.
            Case "Удаление пункта Документы"
                ' The same three-paragraph shape as the Favorites entry, with a different value
                ' name.
                TextBox2.Text = "Если вы хотите удалить пункт Документы из меню кнопки Пуск, то откройте раздел HKEY_CURRENT_USER\ " & _
                                "Software\Microsoft\Windows\CurrentVersion\ Policies\Explоrer и создайте параметр NoRecentDocsMenu " & _
                                "типа DWORD со значением, равным 1. " & vbNewLine & _
                                "После перезагрузки пункт Документы исчезнет из меню кнопки Пуск " & _
                                 vbNewLine & _
                                 "Удаление параметра или установка в 0 возвращает пункт в меню "

            ' This is the key for the recent documents count title.
            Case "Управление количеством запоминаемых документов"
                ' The range is quoted text; the form neither reads nor checks such a value.
                TextBox2.Text = "Windows помнит список из 15 последних открытых документов, " & _
                                "доступ к которому можно получить через Пуск-Документы. Если вы хотите изменить " & _
                                "это значение по умолчанию, то то откройте раздел HKEY_CURRENT_USER\ " & _
                                "Software\Microsoft\Windows\CurrentVersion\ Policies\Explоrer и создайте параметр " & _
                                "MaxRecentDocs типа DWORD со значением от 0x0 - 0xFFFFFFFF (0xF = 15 документам)). "

            ' This is the key for the clear-on-exit title.
            Case "Автоматическое очищение списка недавно открытых документов"
                ' This text gives a value name and type but no key path.
                TextBox2.Text = "Чтобы очищать список недавно открытых документов каждый раз " & _
                                "при выключении компьютера, добавьте ключ ClearRecentDocsOnExit типа " & _
                                "DWORD со значением 1.  "

            ' This is the key for the no-history title.
            Case "Не запоминать открываемые документы"
                ' Like the previous entry, it gives no key path.
                TextBox2.Text = "Если Вы хотите, чтобы открываемые Вами документы не запоминались в этом списке, " & _
                                "надо добавить ключ NoRecentDocsHistory типа DWORD со значением 1. "


            ' This is the key for the Settings submenu title.
            Case "Скрытие пунктов подменю из меню Настройка"
                ' There is no vbNewLine, so the second sentence runs straight after the full stop.
                TextBox2.Text = "Если вы хотите скрыть пункты Панель управления, Принтеры, " & _
                                "Удаленный доступ к сети и др. из меню Настройка, то откройте раздел HKEY_CURRENT_USER\ " & _
                                "Software\Microsoft\Windows\CurrentVersion\ Policies\Explоrer и создайте параметр NoSetFolder " & _
                                "типа DWORD со значением, равным 1." & _
                                "Установка этого ключа также удалит эти папки из окна (Мой компьютер) "


            ' This is the key for the Find removal title.
            Case "Удаление пункта найти"
                ' One long paragraph on the effects, then an undo note on its own line.
                TextBox2.Text = "Если вы хотите удалить пункт Поиск (Найти) из меню кнопки Пуск, то откройте раздел HKEY_CURRENT_USER\ " & _
                                "Software\Microsoft\Windows\CurrentVersion\ Policies\Explоrer и создайте параметр NoFind типа DWORD со значением, равным 1." & _
                                "После перезагрузки пункт Поиск исчезнет из меню кнопки Пуск, а также исчезнет команда Найти из контекстного меню кнопки Пуск " & _
                                "при нажатии на нее правой кнопкой. Также не будет работать клавиша F3, используемая для поиска. Кроме того, в Проводнике не будет работать " & _
                                "кнопка Поиск (хотя сама кнопка будет на месте) " & vbNewLine & _
                                "Удаление параметра или установка в 0 возвращает пункт в меню "

            ' This is the key for the shutdown title.
            Case "Выключить компьютер можно двумя способами"
                ' "•" followed by vbTab gives a bullet with a gap. A multiline text box draws
                ' vbTab up to its next tab stop, so the indent depends on the box's tab stops
                ' rather than on a count of spaces.
                TextBox2.Text = "•" & vbTab & "Используя команду Завершение работы меню кнопки Пуск " & vbNewLine & _
                                "•" & vbTab & "Открывая окно Завершение работы программы нажатием кнопок Ctrl+Alt+Del и нажимая кнопку Завершить работу " & vbNewLine & _
                                " Windows позволяет запретить выключение этими способами для текущего пользователя" & _
                                 " Для этого откройте раздел HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\Explоrer и создайте параметр NoClose " & _
                                "типа DWORD со значением, равным 1." & _
                                " Кнопка Завершить работу в окне Завершение работы программы станет недоступной сразу же после изменения в реестре." & _
                                " После перезагрузки пункт Завершение работы исчезнет из меню кнопки Пуск " & vbNewLine & _
                                "Удаление параметра или установка в 0 возвращает пункт в меню "

            ' This is the key for the Log Off title.
            Case "Удаление пункта Завершение сеанса из меню кнопки Пуск"
                ' The value is written as four bytes rather than a single number. The text has
                ' three paragraphs: instruction, restart note and undo.
                TextBox2.Text = "Если вы хотите удалить пункт Завершение сеанса из меню кнопки Пуск, то откройте раздел HKEY_CURRENT_USER\ Software\Microsoft\Windows\CurrentVersion\ Policies\Explоrer и создайте параметр NoLogOff типа DWORD со значением, равным 01 00 00 00, - и пункт Завершение сеанса исчезнет " & vbNewLine & _
                                " Изменения вступят в силу после перезагрузки " & vbNewLine & _
                                "Удаление параметра или установка его в 00 00 00 00 возвращает команду "

            ' This is the key for the Start context menu title.
            Case "Контекстное меню кнопки Пуск"
                ' The instruction, the restart note and the undo note each get their own line.
                TextBox2.Text = "Если вы хотите запретить контекстное меню кнопки Пуск, позволяющее удалять, переименовывать и т.д., а также возможность перемещения пунктов меню методом drag-n-drop, то откройте раздел " & _
                                " HKEY_CURRENT_USER\ Software\Microsoft\Windows\CurrentVersion\Policies\Explоrer и создайте параметр NoChangeStartMenu типа DWORD со значением, равным 1." & vbNewLine & _
                                " После перезагрузки установки вступят в силу " & vbNewLine & _
                                " Удаление параметра или установка в 0 возвращает прежнее поведение "

            ' This is the key for the Folder Options title, the last Case.
            Case "Свойства папки"
                ' It has the same three-paragraph shape as the other Policies\Explorer entries.
                TextBox2.Text = "Если вы хотите удалить пункт Свойства папки из меню Проводника, " & _
                                "а также из Панели управления, то откройте раздел HKEY_CURRENT_USER\Software\Microsoft\" & _
                                "Windows\CurrentVersion\Policies\Explоrer и создайте параметр NoFolderOptions типа DWORD со значением, " & _
                                "равным 1. " & vbNewLine & _
                                "После перезагрузки пункт Свойства папки исчезнет из меню Проводника и из Панели управления " & vbNewLine & _
                                "Удаление параметра или установка в 0 возвращает пункт в меню и в Панель управления"

        End Select
    End Sub

    ''' <summary>
    ''' Raised when the ComboBox4 handler assigns TextBox4.Text. No other handler writes TextBox4,
    ''' so code here responds only to the troubleshooting tab. It runs after the new text is already
    ''' in place.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    ''' <summary>
    ''' Fills TextBox4 on the troubleshooting tab. Each key is a whole problem title. In
    ''' ComboBox4.Items several titles are split with "&amp;" at arbitrary points, some inside
    ''' words. The key here must equal the joined string, not any one piece. The titles also contain
    ''' the « and » quotation marks, which have to be the same characters in both places.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' There is no Case Else. The placeholder or an unmatched title leaves TextBox4 unchanged.
        Select Case ComboBox4.Text
            ' This title fits in one literal, but it still has to equal the ComboBox4 item in
            ' full.
            Case "Запуск средства Chkdsk при загрузке системы вызывает появление сообщения об ошибке «Не удается открыть том для прямого доступа»"
                ' The Problem, Cause and Solution sections are separated by the same divider line.
                ' Each heading is followed by vbNewLine, so each section starts on its own line.
                TextBox4.Text = "Проблема: " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Если средство Chkdsk настроено на автоматический запуск при загрузке системы, " & _
                                "то при загрузке компьютера может появляться сообщение об ошибке следующего вида: " & vbNewLine & _
                                "                   Не удается открыть том для прямого доступа. Тип файловой системы: NTFS. " & vbNewLine & _
                                "IFSUTIL: Не удается открыть диск. Состояние = c0000043.  Windows завершила проверку диска.  " & vbNewLine & _
                                "            " & vbNewLine & _
                                "Решение " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Чтобы решить эту проблему, установите последний пакет обновления для " & _
                                "Microsoft Windows XP. "

            ' This is the key for the SirCam title.
            Case "Не удается запускать программы, если компьютер заражен вирусом SirCam"
                ' The text is the Cause section, the steps and the registry note, then a run of
                ' spaces and the Решение section. Only step 1 starts a new line; steps 2 and 3
                ' follow inline.
                TextBox4.Text = "Причина " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Возможно, эта проблема вызвана деятельностью вируса W32.Sircam.Worm@mm. Вирус W32/Sircam распространяется по " & _
                                "электронной почте или через незащищенные общие сетевые файлы и способен разглашать и удалять информацию. " & _
                                "Для обнаружения вирусов этого типа выполните следующие действия. " & _
                                 vbNewLine & _
                                 "1." & vbTab & "Перезапустите компьютер, нажмите клавишу F8 для вызова меню запуска Windows XP и выберите пункт Безопасный режим с поддержкой командной строки. " & _
                                 "2.В командной строке введите regedit и нажмите клавишу ВВОД. 3." & vbTab & "Если в следующем разделе реестра содержится строка" & _
                                 " C:\recycled\sirc32.exe (%1) %*, значит компьютер заражен вирусом " & _
                                 "W32/SirCam: " & vbNewLine & _
                                 " HKEY_CLASSES_ROOT\exefile\shell\open\command Примечание. Если в этом разделе реестра содержится значение, отличное от  (%1) %* , то компьютер, возможно, заражен другим вирусом." & _
                                 "                                                                      " & vbNewLine & _
                                 "Решение " & vbNewLine & _
                                 "=================================================================================" & vbNewLine & _
                                 "Корпорация Майкрософт не поставляет программного обеспечения для обнаружения и удаления компьютерных вирусов. " & _
                                 "Если вы подозреваете или уверены, что компьютер заражен вирусом, установите антивирусное программное обеспечение последней версии. "

            ' Sub-steps a to f each end with vbNewLine, so they list one per line. The leading
            ' spaces before each letter are shown as typed and are the only indent.
            Case "Ошибки дисковода для чтения компакт-дисков или DVD-дисков могут привести к неожиданному завершению работы программы в Windows XP"
                ' The Cause section comes first, then the workaround section with step 1,
                ' sub-steps a to f and step 2, each on its own line.
                TextBox4.Text = "Причина " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Эта проблема возникает, когда операционной системе Windows XP не удается получить доступ к файлу из-за неполадок с дисководом для чтения компакт-дисков или DVD-дисков либо из-за " & _
                                "неполадок с драйверами этих дисководов. В этом случае операционная система Windows XP прекращает работу программы." & vbNewLine & _
                                "Временное решение " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Чтобы решить эту проблему, выполните следующие действия. " & vbNewLine & _
                                "1." & vbTab & "Определите файл, который не удалось открыть. Чтобы определить файл, необходимо выполнить следующие действия.  " & vbNewLine & _
                                "  a.Нажмите кнопку Пуск, выберите команду Выполнить, введите командную строку EVENTVWR и нажмите кнопку ОК. " & vbNewLine & _
                                " b.В окне «Просмотр событий» выберите Журнал приложений.  " & vbNewLine & _
                                "  c.Щелкните заголовок столбца Источник, чтобы упорядочить список и вывести все источники ошибок приложения в верхней части списка. " & vbNewLine & _
                                "    d.Найдите событие с источником «Ошибка приложения» и кодом события 1005. " & vbNewLine & _
                                "   e.Дважды щелкните это событие.  " & vbNewLine & _
                                "   f.Файл, который не удалось открыть, приведен в поле «Описание». Запомните имя файла и закройте окно Свойства: Событие. " & vbNewLine & _
                                "2.Попытайтесь снова открыть файл. Данная проблема может быть временной и не появиться при следующем запуске программы."

            ' This is the key for the SP2 reboot title.
            Case "После установки пакета обновления 2 (SP2) для Windows XP компьютер начинает непрерывно перезагружаться"
                ' No vbNewLine comes before the Решение heading, so it follows the problem
                ' paragraph on the same line after a run of spaces.
                TextBox4.Text = "Проблема " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "После установки пакета обновления 2 (SP2) для " & _
                                "Windows XP появляется предложение перезагрузить компьютер. В процессе загрузки компьютер начинает непрерывно " & _
                                "перезагружаться, не позволяя пользователю войти в систему. " & _
                                "           Решение " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Чтобы устранить проблему, запустите компьютер в безопасном " & _
                                "режиме, удалите драйвер UMAX, а затем удалите и переустановите пакет обновления 2 (SP2) для Windows XP. "

            ' This is the key for the VPN client title.
            Case "После установки пакета обновления клиенту VPN не удается подключиться к сети предприятия"
                ' There are three sections. The quoted error 721 is text only and is not linked to
                ' the 721 entry of ComboBox3.
                TextBox4.Text = "Проблема " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Не удается установить с помощью клиента PPTP на " & _
                                "компьютере под управлением Windows XP или Windows 2000 подключение по виртуальной частной сети (VPN) к сети " & _
                                "предприятия, и появляется следующее сообщение об ошибке.  " & _
                                "Ошибка 721: Удаленный адрес PPP не отвечает. " & vbNewLine & _
                                "Причина" & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Такое поведение наблюдается, когда клиент PPTP на компьютере под управлением Windows XP с пакетом обновления 1 (SP1) или Windows 2000 с " & _
                                "пакетом обновления 3 (SP3) пытается установить подключение VPN к серверу под управлением Windows 2000, который входит в состав кластера, использующего виртуальный IP-адрес на " & _
                                "TCP-порте 1723. Отправляя в ответ пакеты GRE (Generic Routing Encapsulation), сервер использует исходный IP-адрес первого IP-адреса, который связан с сетевым адаптером. Однако он не " & _
                                "соответствует виртуальному IP-адресу, запрошенному клиентом Windows XP. Клиент Windows XP игнорирует полученные пакеты, поскольку адрес их отправления не совпадает с IP-адресом, по " & _
                                "которому выполняется подключение.                                                                                                              " & vbNewLine & _
                                "Решение " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Для решения этой проблемы необходимо установить последний " & _
                                "пакет обновления для Windows 2000."


            ' This title contains a stop code, but it is matched only in this block. Picking it
            ' never touches TextBox1.
            Case "При выключении компьютера появляется сообщение об ошибке 0x000000D1"
                ' The stop line with its four parameters is quoted text inside the Problem
                ' section.
                TextBox4.Text = "Проблема " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "При завершении работы компьютера, к которому " & _
                                "подключено одно или несколько устройств USB возможно появление в окне с синим фоном " & _
                                "следующего сообщения об ошибке:  " & _
                                "Stop 0x000000D1 (0x00000040, 0x00000002, 0x00000000, 0xfc96a9dc)                                                      " & vbNewLine & _
                                "Причина " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Проблема возникает потому, что конечная точка OHCI не находит в списке дескриптор перемещения.                                                                                                                                        " & vbNewLine & _
                                "Решение " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Чтобы решить эту проблему, получите последний пакет " & _
                                "обновления для Windows XP. "

            ' This key contains the « » quotes, which must match the list item exactly.
            Case "При попытке завершить работу компьютера появляется сообщение «Теперь питание компьютера можно отключить»"
                ' Four bullet causes follow the Cause heading. Each is a bullet, a vbTab and the
                ' text, with vbNewLine between them.
                TextBox4.Text = "Проблема " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "При попытке завершить работу компьютера под управлением Microsoft Windows XP или Microsoft Windows 2000 компьютер перестает отвечать," & _
                                " а на экране появляется следующее сообщение:  " & _
                                "Теперь питание компьютера можно отключить                                                       " & vbNewLine & _
                                "Причина " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Подобная проблема возникает при выполнении как минимум одного из следующих условий. " & vbNewLine & _
                                "•" & vbTab & "Компьютер поддерживает функцию автоматического управления питанием, но совместимая с интерфейсом ACPI (Advanced Configuration and Power Interface) базовая система ввода-вывода (BIOS) настроена неправильно и не позволяет операционной системе отключать питание. " & vbNewLine & _
                                "•" & vbTab & "При обновлении операционной системы Windows не удалось обнаружить поддержку компьютером интерфейса ACPI. " & vbNewLine & _
                                "•" & vbTab & "На компьютере установлена служба или драйвер устройства независимого поставщика вычислительной техники (OEM), не позволяющие компьютеру корректно завершать работу. " & vbNewLine & _
                                "•" & vbTab & "Компьютер не поддерживает интерфейс ACPI."

            ' Inside a VB string literal, "" stands for one quotation mark and the last " closes
            ' the literal. So this key ends with a question mark followed by a quotation mark. The
            ' matching entry in ComboBox4.Items ends the same way. If the doubled quote is dropped
            ' on either side, that pick stops matching and TextBox4 keeps its previous text.
            Case "Сообщение об ошибке Корзина на диске С:\ повреждена. Выполнить очистку Корзины на этом диске?"""
                ' This text has Problem and Cause sections only, with no Решение heading.
                TextBox4.Text = "Проблема " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "При удалении файла или папки появляется следующее сообщение об ошибке: " & _
                                " (Корзина) на диске <буква диска>:\ повреждена. Выполнить очистку (Корзины) на этом диске? " & _
                                "Появление такой проблемы наиболее вероятно, если на компьютере имеются логические диски, созданные утилитой Subst.exe.                                                                                                                " & vbNewLine & _
                                "Причина " & vbNewLine & _
                                "=================================================================================" & vbNewLine & _
                                "Данная проблема может проявляться в случае, если на " & _
                                "диске с файловой структурой NTFS, на который ссылается логический диск, произошла ошибка операции сравнения прав доступа.  "

        End Select
    End Sub

    ''' <summary>
    ''' This event is also raised for ComboBox4 picks. All of the text work stays in the
    ''' SelectedIndexChanged handler, so nothing is needed here to keep TextBox4 correct.
    ''' </summary>
    Private Sub ComboBox4_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedValueChanged

    End Sub

    ''' <summary>
    ''' Fills TextBox3 from the VPN list beside ComboBox3 on the same tab. ComboBox3 spans x 8 to
    ''' 248 and ComboBox6 spans x 256 to 504 on the 512-pixel page, which leaves 8 pixels at the
    ''' left, between them and at the right. Both handlers write the same box, so it shows text from
    ''' whichever combo was used last. The notice the designer puts in TextBox3 is replaced by the
    ''' first matching pick from either list and is not shown again. Keys here use one space after
    ''' "Ошибка", and the texts do not start with their code number.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' There is no Case Else. An unmatched item or the "VPN..." placeholder leaves whatever
        ' ComboBox3 last wrote to TextBox3.
        Select Case ComboBox6.Text
            ' This is the key for 800, which has no counterpart in ComboBox3.
            Case "Ошибка 800"
                ' These steps are tied to one provider's VPN server, which the text names. They do
                ' not apply to other networks.
                TextBox3.Text = "Нет соединения с сервером. Проверить в свойствах соединения адрес сервера vpn.provider.example ( 10.60.1.12 ). " & _
                                "Пропинговать (Пуск -> Выполнить -> В окне Открыть: набрать cmd для Windows XP и выше, command для Windows 98 -> в коммандной строке набираете ping vpn.provider.example (Должен пойти обмен пакетами).  " & _
                                 "Проверить, есть ли соединение со свичем (горят ли лампочки сетевой карты на задней панели ПК), проверить, включено ли соединение по локальной сети. " & _
                                 "Проверить, работает ли сетевая карта? Выдаеться ли правильный IP-адрес? "
            ' The key has one space, so it is reached only from ComboBox6. ComboBox3's 735 uses
            ' two spaces.
            Case "Ошибка 735"
                ' As with all ComboBox6 texts, there is no leading code number, so the box does
                ' not show which code is explained.
                TextBox3.Text = "В свойствах VPN соединения у IP протокола адрес задан явным образом, а должен стоять Получить IP адрес автоматически. "
            ' This is the key for 738 from the VPN list.
            Case "Ошибка 738"
                ' Causes 1 and 2 run inline in one paragraph.
                TextBox3.Text = "Серверу не удаеться выдать IP адрес. Соединение с таким логином и паролем уже установлено. Обратиться к Администратору. " & _
                                "1. Возможно, злоумышленники украли логин и пароль.  " & _
                                "2. (Подвисла) VPN сессия. Необходимо подождать 5 минут. "
            ' This is the key for 741 from the VPN list.
            Case "Ошибка 741"
                ' A single sentence.
                TextBox3.Text = "В Windows XP ( в других версиях возможен другой код ошибки ) возникает, если Вы не отключили обязательное шифрование данных. "
            ' This is the key for 789, which has no counterpart in ComboBox3.
            Case "Ошибка 789"
                ' A single instruction.
                TextBox3.Text = "В свойствах VPN - соединения откройте вкладку Сеть - в списке Тип VPN: выберете PPTP VPN, попробуйте подключиться. "
            ' This is the key for 619 from the VPN list.
            Case "Ошибка 619"
                ' A single paragraph about firewalls.
                TextBox3.Text = "Firewall (Kaspersky, Anti Spyware, и т. д.) блокирует подключение к VPN серверу. Отключите или корректно настройте Firewall."
            ' This is the key for 691 from the VPN list.
            Case "Ошибка 691"
                ' Two numbered causes that share one paragraph.
                TextBox3.Text = "1. Не правильно указано имя пользователя и пароль - проверить раскладку.  " & _
                                "2. Учетная запись заблокирована сервером - попытаться войти в статистику и посмотреть статус блокировки."
            ' This is the key for 635 from the VPN list.
            Case "Ошибка 635"
                ' One paragraph in two pieces.
                TextBox3.Text = "Эта ошибка возникает из-за проблем VPN - клиента на компьютере - он или испорчен или установлен неправильно. Как правило, такая проблема может возникнуть на старых ОС Windows 95/98. Для решения проблемы требуеться переустановить " & _
                                "VPN - клиент (другое название - Виртуальная частная сеть) или ОС Windows "
            ' This is the key for 630, the last VPN Case.
            Case "Ошибка 630"
                ' A single sentence. Unmatched items fall through to End Select and leave TextBox3
                ' as it was.
                TextBox3.Text = "Необходимо переустановит драйвера сетевого адаптера."

        End Select
    End Sub

    ''' <summary>
    ''' Fills TextBox5 on the sockets tab. ComboBox1.Items lists the codes as 10000, 10013, 10048,
    ''' 10049, 10047, 10037, 10009, 10053, and the Cases follow that order. Matching is by string,
    ''' so sorting either list numerically changes nothing as long as each key stays identical.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' There is no Case Else. The notice the designer puts in TextBox5 stays until the first
        ' matching pick and is not restored afterwards.
        Select Case ComboBox1.Text
            ' This is the key for 10000, the first item in the list.
            Case "Ошибка 10000"
                ' There is only a solution paragraph. Unlike the other socket entries, it has no
                ' Проблема heading and no divider.
                TextBox5.Text = "Решение: Есть по крайней мере одно выполнение WinSock, которое будет иногда подводить функцию и сообщать об этом как ошибочное значение, " & _
                                "даже при том, что функция преуспела. Вы должны просто игнорировать эту ошибку, если это происходит.  "


            ' This is the key for 10013.
            Case "Ошибка 10013"
                ' A problem line, the divider, the Решение heading on its own line, then one
                ' paragraph.
                TextBox5.Text = "Проблема: Отказ в доступе. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Решение: " & vbNewLine & _
                                "Была сделана попытка обратиться к файлу, права доступа к тоторому не позволяют обращаться к файлу. " & _
                                "Эта ошибка показывает, что была сделана поптыка обращения к файлу или каталогу, на которые установленны " & _
                                "права доступа, запрещаюшие подобные вызовы. Например, подобная ошибка возникнет, если произвести попытку чтения из неоткрытого фала, или произвести запись в файл с тарибутом (Только чтение). Для операционных " & _
                                "систем MS-DOS 3.0 и выше, эта ошибка вощникает при нарушении прав совместного лоступа. " & _
                                "Ошибка может также произойтипри попытке переименовании файла, или каталога и при попытке удаления каталога. "

            ' This is the key for 10048.
            Case "Ошибка 10048"
                ' The WinSock description ends with vbNewLine, so the user advice starts on a new
                ' line.
                TextBox5.Text = "Проблема:Адрес уже используется. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Решение: " & vbNewLine & _
                                "Данную начальную точку может в один момент времени использовать только одно приложение " & _
                                " Описание в WinSock: (начальная точка - это адресс сокета на локальной машине, который состоит из названия протокола, номера порта и IP адреса.  " & vbNewLine & _
                                "Для пользователя: " & _
                                "Если у Вас есть возможность выбрать номер порта в программе, то попробуйте изменить его. Используйте номера портов в диапазоне от 100 до 32000. " & _
                                "Нежелательно использовать номера портов меньше 100, поскольку часто они заняты стандартными приложениями (Например: 21 - FTP, 80 - HTTP, 25 - SMTP) "

            ' This is the key for 10049.
            Case "Ошибка 10049"
                ' After the heading, each of the four sentences ends with vbNewLine except the
                ' last.
                TextBox5.Text = "Проблема:Невозможно назначить требуемый адрес. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Решение: " & vbNewLine & _
                                "Обычно следствия попытки создания начальной точки с адресом не на локальной машине.  " & vbNewLine & _
                                "Описание вWinSock: начальная точка - это сокет на локальной машине, которому сопоставленны тип протокола, порт и адрес. " & vbNewLine & _
                                "Эта ошибка происходит, когда значение sin_port - равно 0 в структуре sockaddr_in для методов bind или sendto. " & vbNewLine & _
                                "Эта ошибка также происходит, когда Вы пробуете создать локальный сокет методом bind, но Windows Sokets не может выполнить функцию по низвестной причине."

            ' This is the key for 10047.
            Case "Ошибка 10047"
                ' The Решение heading shares its line with the explanation here.
                TextBox5.Text = "Проблема: Данный адрес не поддерживатеся протоколом. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Решение: используется адрес, несовместимый с данным протоколом. Например, вы не должны использовать NS netbios адрес в AF_INET протоколах. "

            ' This is the key for 10037.
            Case "Ошибка 10037"
                ' The Описание label runs inline after the first sentence, then the two WinSock
                ' notes each start a new line.
                TextBox5.Text = "Проблема: Операция уже в процессе. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Решение: " & vbNewLine & _
                                "Была произведена попытка выполнить операцию, на неблокируемом объекте, который уже выполнял какую либо операцию." & _
                                " Описание вWinSock: " & vbNewLine & _
                                "WSAEALREADY означает, что асинхронная операция, которую Вы попытались отменить, была уже отменена. " & vbNewLine & _
                                "Однако, есть небольшое различие между WSAEALREADY и WSAEINVAL, так как WinSock DLL не может определить " & _
                                "разницу между асинхронной операцией, которая была отменена и неверной операцией.  "

            ' This is the key for 10009.
            Case "Ошибка 10009"
                ' The solution sentence and the WinSock description are separated by a vbNewLine.
                TextBox5.Text = "Проблема: Неверный описатель файла " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Решение: параметр описателя файла вне диапазона или не указывает на открытый файл.  " & vbNewLine & _
                                "Описание WinSock: Нет эквивалента в WinSock. Однако, потому что сокеты в BSD системах " & _
                                "эквивалентны описателю файла, некоторые реализации сокетов Windows обеспечивают " & _
                                "некоторую эквивалентность описателя файла и сокета. В этом случае, ошибка WSAEBADF могла бы " & _
                                "означать то же самое как ошибка WSAENOTSOCK.  "


            ' This is the key for 10053, the last Case.
            Case "Ошибка 10053"
                ' Three paragraphs follow the heading: the host cause, the WinSock description and
                ' the TCP/IP scenario.
                TextBox5.Text = "Проблема: Программное обеспечение вызвало отмену подключения. " & vbNewLine & _
                                "================================================================================= " & vbNewLine & _
                                "Решение: " & vbNewLine & _
                                "Данная ошибка вызывается хостом, у которого переполнена очередь обработки запросов на подключение. " & _
                                "Программное обеспечение вызвало аварийное прекращение работы подключения, потому что " & _
                                "нет никакого пространства на очереди гнезда, и гнездо не может получить дальнейшие подключения. " & vbNewLine & _
                                "Описание WinSock: ошибка может произойти, когда местная сетевая система прерывает подключение. " & _
                                "Это произошло бы, если WinSock прерывает установленное подключение после того, как повторная передача " & _
                                "данных терпит неудачу (получатель никогда не признает данные, посланные на datastream гнезде). " & _
                                "Сценарий TCP/IP: подключение будет время ожидания, если местная система не будет получать (ACK) nowledgement " & _
                                "для посланных данных. Это также время ожидания, если (ФИНАНСОВЫЙ) пакет TCP выхода не будет ACK'd (и даже " & _
                                "если ФИНАНСОВЫМ будет ACK'd, то это будет в конечном счете время ожидания, если ФИНАНСОВОЕ не будет возвращено). "

        End Select
    End Sub

    ''' <summary>
    ''' Raised by every assignment to TextBox3. Two handlers write that box: ComboBox3 for the
    ''' general dial-up list and ComboBox6 for the VPN list. Code added here runs for picks from
    ''' both lists and cannot tell them apart from the event alone.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub
End Class
