' The Windows Forms tests share one UI library state under Mono, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The start and the three menu items, through a new Form1 as the program starts it.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub StartShowsIconFromResourcesAndFiveTabsInOrder()
        Using form As New Form1
            form.Show()
            Dim resourceIcon = CType(New System.Resources.ResourceManager(GetType(Form1)).GetObject("$this.Icon"), System.Drawing.Icon)
            Assert.Equal(resourceIcon.Size, form.Icon.Size)
            Dim tabs = CType(form.Controls.Find("TabControl1", True)(0), TabControl)
            Dim titles = tabs.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text.Trim()).ToArray()
            Assert.Equal({"Ошибки синего экрана", "Работа с реестром", "Ошибки при дозвоне в интернет",
                          "Ошибки с сокетами", "Поиск и устранение неисправностей"}, titles)
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        Dim form As New Form1
        form.Show()
        Dim fileMenu = form.Menu.MenuItems(0)
        Assert.Equal("Файл", fileMenu.Text)
        Assert.Equal("Выход", fileMenu.MenuItems(0).Text)
        fileMenu.MenuItems(0).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpAboutOpensForm2ModallyUntilOk()
        Dim shownText As String = Nothing
        Dim dialog = ClickAndCloseDialog("О программе", shownText)
        Assert.IsType(Of Form2)(dialog)
        Assert.Contains("Errorer v2.1", shownText)
    End Sub

    <Fact>
    Public Sub HelpRegistrationOpensForm4ModallyUntilOk()
        Dim dialog = ClickAndCloseDialog("Регистрация", Nothing)
        Assert.IsType(Of Form4)(dialog)
        Assert.Equal("Регистрация", dialog.Text)
    End Sub

    ''' <summary>
    ''' Clicks the Помощь item with the given text. A timer started first sees the modal window that
    ''' the click opens, keeps the text of its controls and presses its OK button; should the
    ''' window stay open, a later tick closes it so that the test fails instead of hanging.
    ''' </summary>
    Private Function ClickAndCloseDialog(itemText As String, ByRef shownText As String) As Form
        Using form As New Form1, timer As New Timer With {.Interval = 200}
            form.Show()
            Dim dialog As Form = Nothing
            Dim text As String = Nothing
            Dim okLeftItOpen = False
            AddHandler timer.Tick,
                Sub()
                    Dim open = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                    If open Is Nothing Then Return
                    If open Is dialog Then
                        okLeftItOpen = True
                        open.Close()
                    Else
                        dialog = open
                        text = String.Join(" ", open.Controls.Cast(Of Control)().Select(Function(c) c.Text))
                        open.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                    End If
                End Sub
            timer.Start()
            form.Menu.MenuItems(1).MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = itemText).PerformClick()
            timer.Stop()
            Assert.NotNull(dialog)
            Assert.False(okLeftItOpen, "OK did not close the window")
            Assert.False(dialog.Visible)
            shownText = text
            Return dialog
        End Using
    End Function
End Class
