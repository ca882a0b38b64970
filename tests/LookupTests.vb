''' <summary>
''' The six lookups: picking an item of a list writes that item's explanation into the box below.
''' </summary>
Public Class LookupTests

    ''' <summary>Every list with the box that its handler fills.</summary>
    Private Shared ReadOnly Lookups As String(,) = {
        {"ComboBox5", "TextBox1"}, {"ComboBox2", "TextBox2"}, {"ComboBox3", "TextBox3"},
        {"ComboBox6", "TextBox3"}, {"ComboBox1", "TextBox5"}, {"ComboBox4", "TextBox4"}}

    ''' <summary>
    ''' Each case selects the first item of the list that starts with itemStart and checks that the
    ''' box contains the opening text. The match is exact from the item's start, so the double space
    ''' in "Ошибка  726" must match the item text.
    ''' </summary>
    <Theory>
    <InlineData("ComboBox5", "0x00000001 -0", "TextBox1", "Это внутренняя ошибка ядра (kernel)")>
    <InlineData("ComboBox2", "Ускорение меню Start", "TextBox2", "В ключе HKEY_CURRENT_USER")>
    <InlineData("ComboBox2", "Удаление пункта Избранное", "TextBox2", "NoFavoritesMenu")>
    <InlineData("ComboBox3", "Ошибка  726", "TextBox3", "726 При использовании протокола IPX")>
    <InlineData("ComboBox6", "Ошибка 800", "TextBox3", "Нет соединения с сервером")>
    <InlineData("ComboBox1", "Ошибка 10000", "TextBox5", "Решение: Есть по крайней мере")>
    <InlineData("ComboBox4", "Запуск средства Chkdsk", "TextBox4", "Проблема: ")>
    Public Sub PickingAnItemShowsItsExplanation(list As String, itemStart As String, box As String, opening As String)
        Using form As New Form1
            form.Show()
            Dim combo = Find(Of ComboBox)(form, list)
            ' First throws if no item starts with itemStart, so a renamed item fails the test
            ' here.
            combo.SelectedItem = combo.Items.Cast(Of String)().First(Function(item) item.StartsWith(itemStart))
            Assert.Contains(opening, Find(Of TextBox)(form, box).Text)
        End Using
    End Sub

    <Fact>
    Public Sub EveryItemOfEveryListFillsItsBox()
        Using form As New Form1
            form.Show()
            Dim silent As New List(Of String)
            For row = 0 To Lookups.GetUpperBound(0)
                Dim combo = Find(Of ComboBox)(form, Lookups(row, 0))
                Dim box = Find(Of TextBox)(form, Lookups(row, 1))
                For index = 0 To combo.Items.Count - 1
                    ' The box is cleared before each selection so that each item must write its
                    ' own text. Otherwise the previous item's text would hide an item that writes
                    ' nothing.
                    box.Text = ""
                    combo.SelectedIndex = index
                    ' Items that write nothing are collected rather than failing at the first, so
                    ' one failure lists all of them.
                    If box.Text = "" Then silent.Add(combo.Name & ": " & combo.Items(index).ToString())
                Next
            Next
            Assert.Empty(silent)
        End Using
    End Sub

    <Fact>
    Public Sub TextMatchingNoCaseLeavesTheBoxAsItWas()
        Using form As New Form1
            form.Show()
            Dim combo = Find(Of ComboBox)(form, "ComboBox1")
            Dim box = Find(Of TextBox)(form, "TextBox5")
            Dim notice = box.Text
            Assert.StartsWith("В данный момент здесь представлен только ознакомительный список", notice)
            ' Add returns the new item's index. Selecting that item hands the handler the
            ' placeholder text "Выбирать...", which matches no case.
            combo.SelectedIndex = combo.Items.Add(combo.Text)
            Assert.Equal("Выбирать...", combo.Text)
            Assert.Equal(notice, box.Text)
        End Using
    End Sub

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' The search includes nested containers. Single fails if the name is absent or repeated,
        ' and the cast fails on another control type.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function
End Class
