''' <summary>
''' Clicks the main window's editing menu items and toolbar buttons on the default Form1 and checks
''' the rich text box: undo, clipboard, search, font, bold and red. Each test uses a fresh Diary
''' folder, and a Modal is started before any click that raises a dialog.
''' </summary>
Public Class EditTest

    <Fact>
    Public Sub UndoTakesBackTheLatestChangeWithItsFormatting()
        Using d As New Diary
            d.Page("2025年01月", "01日", "one {\b two} three")
            d.Page("2025年01月", "02日", "second")
            d.Form1.Show()
            d.Form1.ComboBox1.SelectedIndex = d.Form1.ComboBox1.FindString("2025年01月")
            Dim box = d.Form1.RichTextBox1
            Dim undo = d.Form1.元に戻すToolStripMenuItem

            ' Pasting "X " at 4 and then one undo must restore the line, and the bold on "two"
            ' must come back with it.
            Clipboard.SetText("X ")
            box.Select(4, 0)
            d.Form1.貼り付けToolStripMenuItem.PerformClick()
            undo.PerformClick()
            Assert.Equal({"one two three"}, box.Lines)
            box.Select(4, 3)
            Assert.True(box.SelectionFont.Bold)

            ' Selection 7,6 is " three"; cutting it and pasting at 0 gives " threeone two", so two
            ' undos are needed to get back.
            box.Select(7, 6)
            d.Form1.切り取りToolStripMenuItem.PerformClick()
            box.Select(0, 0)
            d.Form1.貼り付けToolStripMenuItem.PerformClick()
            undo.PerformClick()
            undo.PerformClick()
            Assert.Equal({"one two three"}, box.Lines)

            ' Red goes on "one", then "!" is typed; one undo removes only the "!" and leaves the
            ' red.
            box.Select(0, 3)
            d.Form1.赤字にするToolStripMenuItem.PerformClick()
            box.Select(box.TextLength, 0)
            box.SelectedText = "!"
            undo.PerformClick()
            Assert.Equal({"one two three"}, box.Lines)
            box.Select(0, 3)
            Assert.Equal(Color.Red.ToArgb(), box.SelectionColor.ToArgb())

            ' Moving to "02日" and answering No to the dialog loads "second"; undo must not bring
            ' back the previous page.
            Using m As New Modal("No")
                d.Form1.ListBox1.SelectedIndex = 1
            End Using
            undo.PerformClick()
            Assert.Equal({"second"}, box.Lines)
        End Using
    End Sub

    <Fact>
    Public Sub CutCopyPasteAndSelectAll()
        Using d As New Diary
            d.Form1.Show()
            Dim box = d.Form1.RichTextBox1
            box.Text = "hello world"

            ' With an empty selection, both コピーToolStripMenuItem1 and ToolStripButton7 must leave
            ' the clipboard untouched.
            Clipboard.SetText("kept")
            box.Select(3, 0)
            d.Form1.コピーToolStripMenuItem1.PerformClick()
            d.Form1.ToolStripButton7.PerformClick()
            Assert.Equal("kept", Clipboard.GetText())

            box.Select(0, 5)
            d.Form1.コピーToolStripMenuItem.PerformClick()
            Assert.Equal("hello", Clipboard.GetText())
            Assert.Equal("hello world", box.Text)

            ' Cutting "world" leaves "hello "; pasting at 0 gives "worldhello ".
            box.Select(6, 5)
            d.Form1.切り取りToolStripMenuItem.PerformClick()
            Assert.Equal("hello ", box.Text)
            box.Select(0, 0)
            d.Form1.貼り付けToolStripMenuItem.PerformClick()
            Assert.Equal({"worldhello "}, box.Lines)

            ' "world" is cut again, then ToolStripButton8 and 貼り付けToolStripMenuItem1 each paste at
            ' the end: "hello " plus two copies.
            box.Select(0, 5)
            d.Form1.切り取りToolStripMenuItem1.PerformClick()
            box.Select(6, 0)
            d.Form1.ToolStripButton8.PerformClick()
            d.Form1.貼り付けToolStripMenuItem1.PerformClick()
            Assert.Equal({"hello worldworld"}, box.Lines)

            d.Form1.全て選択ToolStripMenuItem.PerformClick()
            Assert.Equal(box.Text, box.SelectedText)
        End Using
    End Sub

    <Fact>
    Public Sub SearchFindsTheCharacterAfterTheCaretAndThenTheNext()
        Using d As New Diary
            d.Form1.Show()
            Dim box = d.Form1.RichTextBox1
            box.Text = "abcabc"
            ' With empty search text, the click selects nothing and the search dialog stays open.
            box.Select(0, 0)
            d.Form1.検索ToolStripMenuItem.PerformClick()
            Dim search = 日記帳.My.MyProject.Forms.Form_Search
            search.Btn_Search.PerformClick()
            Assert.Equal(0, box.SelectionLength)
            Assert.False(search.IsDisposed)

            search.TextBox1.Text = "z"
            Using m As New Modal("OK")
                search.Btn_Search.PerformClick()
                Assert.Equal({"zは見つかりません"}, m.Said)
            End Using

            ' Searching starts after the caret: "b" is found at 1, then next-search finds the one
            ' at 4.
            search.TextBox1.Text = "b"
            search.Btn_Search.PerformClick()
            Assert.Equal({1, 1}, {box.SelectionStart, box.SelectionLength})
            d.Form1.次を検索ToolStripMenuItem.PerformClick()
            Assert.Equal({4, 1}, {box.SelectionStart, box.SelectionLength})
            ' Past the last "b", and from the very end without wrapping, the search shows the
            ' message.
            Using m As New Modal("OK")
                d.Form1.次を検索ToolStripMenuItem.PerformClick()
                Assert.Equal({"bは見つかりません"}, m.Said)
            End Using
            box.Select(box.TextLength, 0)
            Using m As New Modal("OK")
                d.Form1.次を検索ToolStripMenuItem.PerformClick()
                Assert.Equal({"bは見つかりません"}, m.Said)
            End Using

            box.Select(0, 0)
            d.Form1.検索ToolStripMenuItem.PerformClick()
            search = 日記帳.My.MyProject.Forms.Form_Search
            search.TextBox1.Text = "c"
            ' Btn_nexts with "c" from caret 0 selects the "c" at 2.
            search.Btn_nexts.PerformClick()
            Assert.Equal({2, 1}, {box.SelectionStart, box.SelectionLength})
        End Using
    End Sub

    <Fact>
    Public Sub FontBoldAndRedChangeTheSelection()
        Using d As New Diary
            d.Form1.Show()
            Dim box = d.Form1.RichTextBox1
            box.Text = "hello world"
            box.Select(0, 5)
            ' The dialog that ToolStripButton4 opens is answered OK after BeforeClick sets FD.Font
            ' to 20-point serif; the selection must take that font.
            Using m As New Modal("OK") With {.BeforeClick = Sub(f) d.Form1.FD.Font = New Font(FontFamily.GenericSerif, 20)}
                d.Form1.ToolStripButton4.PerformClick()
            End Using
            Assert.Equal(FontFamily.GenericSerif.Name, box.SelectionFont.Name)
            Assert.Equal(20, box.SelectionFont.Size)

            ' The button and the menu item toggle the same bold state, and the button's check mark
            ' follows it.
            d.Form1.tspBtn05Bold.PerformClick()
            Assert.True(box.SelectionFont.Bold)
            Assert.Equal(CheckState.Checked, d.Form1.tspBtn05Bold.CheckState)
            d.Form1.太字にするToolStripMenuItem.PerformClick()
            Assert.False(box.SelectionFont.Bold)
            Assert.Equal(CheckState.Unchecked, d.Form1.tspBtn05Bold.CheckState)

            ' Red toggles back to black, and ToolStripButton6's check mark follows.
            d.Form1.ToolStripButton6.PerformClick()
            Assert.Equal(Color.Red.ToArgb(), box.SelectionColor.ToArgb())
            Assert.Equal(CheckState.Checked, d.Form1.ToolStripButton6.CheckState)
            d.Form1.赤字にするToolStripMenuItem.PerformClick()
            Assert.Equal(Color.Black.ToArgb(), box.SelectionColor.ToArgb())
            Assert.Equal(CheckState.Unchecked, d.Form1.ToolStripButton6.CheckState)

            ' Text outside the earlier selection keeps its own size.
            box.Select(6, 5)
            Assert.NotEqual(20, box.SelectionFont.Size)
        End Using
    End Sub
End Class
