''' <summary>
''' Checks the diary's page handling through the default Form1: month and day lists, opening pages,
''' the save prompt on switching or exiting, saving as RTF, and adding, deleting and backing up
''' pages. Pages are seeded as files under the Diary's Default folder, and results are checked both
''' in the window and by reading the files back through Diary.Read.
''' </summary>
Public Class PageTest

    <Fact>
    Public Sub ChoosingAMonthListsItsDaysAndOpensTheFirst()
        Using d As New Diary
            ' The days are seeded out of order; the list must still show "02日" before "10日".
            d.Page("2025年01月", "10日", "second")
            d.Page("2025年01月", "02日", "first")
            d.Page("2024年12月", "10日", "last year")
            d.Form1.Show()
            ' Months come in this order, with this month's folder, made at start, last.
            Assert.Equal({"2024年12月", "2025年01月", Diary.ThisMonth}, d.Form1.ComboBox1.Items.Cast(Of String))
            d.Form1.ComboBox1.SelectedIndex = 1
            Assert.Equal({"02日", "10日"}, d.Form1.ListBox1.Items.Cast(Of String))
            ' Choosing a month selects and opens its first day.
            Assert.Equal("02日", d.Form1.ListBox1.Text)
            Assert.Equal("first", d.Form1.RichTextBox1.Text)

            ' 読めないページは書き換えず、そのわけを見せる
            Dim locked = Path.Combine(d.Root, "Default", "2025年01月", "10日")
            ' FileShare.None makes 10日 unreadable; opening it must show exactly one message and
            ' leave the file's text as "second".
            Using lock As New FileStream(locked, FileMode.Open, FileAccess.Read, FileShare.None)
                Using m As New Modal("OK")
                    d.Form1.ListBox1.SelectedIndex = 1
                    Assert.Single(m.Said)
                End Using
            End Using
            Assert.Equal("second", Diary.Read(locked).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingADayAsksToSaveTheChangedPage()
        Using d As New Diary
            d.Page("2025年01月", "01日", "first")
            d.Page("2025年01月", "02日", "second")
            d.Form1.Show()
            d.Form1.ComboBox1.SelectedIndex = d.Form1.ComboBox1.FindString("2025年01月")
            ' Editing marks the page as changed, so the next day switch asks to save.
            d.Form1.RichTextBox1.Text = "changed"
            ' Yes writes "changed" into 01日 before 02日 is loaded.
            Using m As New Modal("Yes")
                d.Form1.ListBox1.SelectedIndex = 1
                Assert.Equal({"日記を保存しますか？"}, m.Said)
            End Using
            Assert.Equal("changed", Diary.Read(Path.Combine(d.Root, "Default", "2025年01月", "01日")).Text)
            Assert.Equal("second", d.Form1.RichTextBox1.Text)

            d.Form1.RichTextBox1.Text = "not kept"
            ' No discards the edit: 02日 keeps "second", and 01日 opens with the text saved earlier.
            Using m As New Modal("No")
                d.Form1.ListBox1.SelectedIndex = 0
            End Using
            Assert.Equal("second", Diary.Read(Path.Combine(d.Root, "Default", "2025年01月", "02日")).Text)
            Assert.Equal("changed", d.Form1.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesRtfThatKeepsBoldAndRed()
        Using d As New Diary
            d.Form1.Show()
            Dim box = d.Form1.RichTextBox1
            box.Text = "bold red"
            box.Select(0, 4)
            box.SelectionFont = New Font(box.Font, FontStyle.Bold)
            box.Select(5, 3)
            box.SelectionColor = Color.Red
            ' The save goes to today's page, made at start; reading the file back shows the RTF
            ' kept bold on 0–3 and red on 5–7.
            Using m As New Modal("OK")
                d.Form1.上書き保存ToolStripMenuItem.PerformClick()
            End Using
            Dim saved = Diary.Read(d.TodayPage)
            saved.Select(0, 4)
            Assert.True(saved.SelectionFont.Bold)
            saved.Select(5, 3)
            Assert.Equal(Color.Red.ToArgb(), saved.SelectionColor.ToArgb())
            ' Saving clears the TextChange flag.
            Assert.False(d.Form1.TextChange)

            box.Text = "again"
            Using m As New Modal("OK")
                ' ToolStripButton1 saves too and reports it with a message.
                d.Form1.ToolStripButton1.PerformClick()
                Assert.Equal({"保存しました"}, m.Said)
            End Using
            Assert.Equal("again", Diary.Read(d.TodayPage).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddingAPageMakesAndSelectsItAndKeepsTheOpenPage()
        Using d As New Diary
            d.Form1.Show()
            Dim box = d.Form1.RichTextBox1
            box.Text = "bold"
            box.SelectAll()
            box.SelectionFont = New Font(box.Font, FontStyle.Bold)
            ' Form2 takes year, month and day as plain numbers; the new page's names are
            ' zero-padded, "2020年03月" and "05日".
            d.Form1.新規ページを追加ToolStripMenuItem.PerformClick()
            Dim add = 日記帳.My.MyProject.Forms.Form2
            add.TB_Year.Text = "2020"
            add.TB_Month.Text = "3"
            add.TB_Day.Text = "5"
            add.BT_Add.PerformClick()
            Assert.True(File.Exists(Path.Combine(d.Root, "Default", "2020年03月", "05日")))
            Assert.Equal("2020年03月", d.Form1.ComboBox1.Text)
            Assert.Equal("05日", d.Form1.ListBox1.Text)
            ' The open bold page is saved before the new page is opened.
            Dim kept = Diary.Read(d.TodayPage)
            kept.SelectAll()
            Assert.Equal("bold", kept.Text)
            Assert.True(kept.SelectionFont.Bold)

            add.TB_Day.Text = "15"
            add.BT_Add.PerformClick()
            ' Adding day 15 once works; a second identical add only shows the already-exists
            ' message.
            Using m As New Modal("OK")
                add.BT_Add.PerformClick()
                Assert.Equal({"そのページはすでに存在しています"}, m.Said)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAPageAsksFirst()
        Using d As New Diary
            d.Page("2025年01月", "01日", "first")
            d.Page("2025年01月", "02日", "second")
            d.Form1.Show()
            ' Deleting asks first, and No keeps today's page.
            Using m As New Modal("No")
                d.Form1.選択ページを削除ToolStripMenuItem.PerformClick()
                Assert.Equal({"日記を削除しますか？"}, m.Said)
            End Using
            Assert.True(File.Exists(d.TodayPage))

            ' ToolStripButton3 deletes too; Yes removes today's file and its entry in the day
            ' list.
            Using m As New Modal("Yes")
                d.Form1.ToolStripButton3.PerformClick()
            End Using
            Assert.False(File.Exists(d.TodayPage))
            Assert.DoesNotContain(Diary.Today, d.Form1.ListBox1.Items.Cast(Of String))

            ' 削除のあと、残った日を選ぶとそのページが開く
            d.Form1.ComboBox1.SelectedIndex = d.Form1.ComboBox1.FindString("2025年01月")
            ' In 2025年01月, deleting removes its first day, and opening the remaining 02日 shows no
            ' message.
            Using m As New Modal("Yes")
                d.Form1.ToolStripButton3.PerformClick()
            End Using
            Using m As New Modal("OK")
                d.Form1.ListBox1.SelectedIndex = 0
                Assert.Empty(m.Said)
            End Using
            Assert.Equal("second", d.Form1.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BackupCopiesEveryPage()
        Using d As New Diary
            d.Page("2025年01月", "01日", "first")
            d.Form1.Show()
            Dim target = Path.Combine(d.Root, "backup")
            Directory.CreateDirectory(target)
            d.Form1.FBD.SelectedPath = target
            ' Two OK answers are queued, but only the message box's body is recorded.
            Using m As New Modal("OK", "OK")
                d.Form1.日記をバックアップToolStripMenuItem.PerformClick()
                Assert.Equal({"日記をバックアップしました"}, m.Said)
            End Using
            ' 同じフォルダへのもう一度のバックアップは、新しいページで上書きする
            d.Page("2025年01月", "01日", "changed")
            Using m As New Modal("OK", "OK")
                d.Form1.日記をバックアップToolStripMenuItem.PerformClick()
                Assert.Equal({"日記をバックアップしました"}, m.Said)
            End Using
            ' Two pages: the seeded 01日 and today's page made at start.
            Dim pages = Directory.GetFiles(Path.Combine(d.Root, "Default"), "*", SearchOption.AllDirectories)
            Assert.Equal(2, pages.Length)
            For Each page In pages
                ' Each copy sits under 日記帳バックアップ, then the month folder and the day file, and must
                ' be byte for byte equal.
                Dim copy = Path.Combine(target, "日記帳バックアップ", Path.GetFileName(Path.GetDirectoryName(page)), Path.GetFileName(page))
                Assert.Equal(File.ReadAllBytes(page), File.ReadAllBytes(copy))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksToSaveTheChangedPage()
        Using d As New Diary
            Dim main = d.Form1
            main.Show()
            main.RichTextBox1.Text = "last words"
            ' Yes saves the changed page before the window closes and is disposed.
            Using m As New Modal("Yes")
                main.終了ToolStripMenuItem.PerformClick()
                Assert.Equal({"日記を保存しますか？"}, m.Said)
            End Using
            Assert.True(main.IsDisposed)
            Assert.Equal("last words", Diary.Read(d.TodayPage).Text)
        End Using
    End Sub
End Class
