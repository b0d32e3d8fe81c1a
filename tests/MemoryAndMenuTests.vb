''' <summary>
''' The memories (only 4 and 5 work in the free version) and the File menu, through a shown frmMain.
''' </summary>
Public Class MemoryAndMenuTests

    ''' <summary>
    ''' This text is expected from the About item and from every Memory 4 key. The free-version
    ''' notice also ends with it.
    ''' </summary>
    Private Const Author = "Multi Calc Written by Jane Doe Northwind Labs 2006"

    ''' <summary>Store 2, Mem + 3, Mem- 1, Recall, then Swap with a typed 9, checking the label and display.</summary>
    Private Sub UseMemory(form As frmMain, label As String, memory As String, store As String, add As String,
                          subtract As String, recall As String, swap As String)
        ' Worked sequence: store 2; add 3 for 5; subtract 1 for 4; recall shows 4; swap with a
        ' typed 9 puts 9 in memory and 4 on the display.
        Press(form, "2")
        ClickNamed(form, store)
        Assert.Equal(memory & ": 2", LabelText(form, label))
        Press(form, "C\CA", "3")
        ClickNamed(form, add)
        Assert.Equal(memory & ": 5", LabelText(form, label))
        Press(form, "C\CA", "1")
        ClickNamed(form, subtract)
        Assert.Equal(memory & ": 4", LabelText(form, label))
        ' Two clears leave no pending operator or result before recall, so the display shows only
        ' the recalled 4.
        Press(form, "C\CA", "C\CA")
        ClickNamed(form, recall)
        Assert.Equal("4", LabelText(form))
        Press(form, "C\CA", "9")
        ClickNamed(form, swap)
        Assert.Equal(memory & ": 9", LabelText(form, label))
        Assert.Equal("4", LabelText(form))
    End Sub

    <Fact>
    Public Sub MemoryFiveStoresAddsSubtractsRecallsAndSwaps()
        Using form = ShownForm()
            UseMemory(form, "Label6", "Memory 5", "Button56", "Button58", "Button57", "Button55", "Button54")
            Assert.Equal("9", form.Mem_Value5)
        End Using
    End Sub

    <Fact>
    Public Sub MemoryFourDoesTheSameAfterItsMessageBox()
        Using form = ShownForm()
            ' Each of the five Memory 4 keys is expected to open one message box. MessagesDuring's
            ' timer closes each box, so every click returns and five texts are recorded.
            Dim shown = MessagesDuring(Sub() UseMemory(form, "Label5", "Memory 4", "Button50", "Button52", "Button51", "Button49", "Button48"))
            Assert.Equal(Enumerable.Repeat(Author, 5), shown)
            Assert.Equal("9", form.Mem_Value4)
        End Using
    End Sub

    <Fact>
    Public Sub MemoriesOneToThreeOnlyShowTheFreeVersionNotice()
        Using form = ShownForm()
            Press(form, "7")
            Dim buttons = {31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 42, 43, 44, 45, 46}
            ' All fifteen keys together must leave memories 1 to 3 at "0" and the typed 7 on the
            ' display, with one notice per key.
            Dim shown = MessagesDuring(Sub() ClickNamed(form, buttons.Select(Function(n) "Button" & n).ToArray()))
            Assert.Equal(Enumerable.Repeat("Only Memories 4 and 5 are active on the free version of " & Author, 15), shown)
            Assert.Equal({"0", "0", "0"}, {form.Mem_Value1, form.Mem_Value2, form.Mem_Value3})
            Assert.Equal({"7", "Memory 1:0", "Memory 2:0", "Memory 3:0"}, {"Label1", "Label2", "Label3", "Label4"}.Select(Function(l) LabelText(form, l)))
        End Using
    End Sub

    Private Function FileMenu(form As frmMain, item As String) As ToolStripItem
        ' Menu items are looked up by control name in the File menu's drop-down, not by caption.
        Return CType(form.MainMenuStrip.Items("FileToolStripMenuItem"), ToolStripMenuItem).DropDownItems(item)
    End Function

    <Fact>
    Public Sub AboutShowsTheAuthor()
        Using form = ShownForm()
            Dim shown = MessagesDuring(Sub() FileMenu(form, "AboutToolStripMenuItem").PerformClick())
            Assert.Equal({Author}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheForm()
        ' No Using here, because Quit itself closes the form. DoEvents lets the close be processed
        ' before Visible is checked.
        Dim form = ShownForm()
        FileMenu(form, "QuitToolStripMenuItem").PerformClick()
        Application.DoEvents()
        Assert.False(form.Visible)
    End Sub

End Class
