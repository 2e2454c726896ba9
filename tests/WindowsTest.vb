''' <summary>
''' Checks the replace, version and help windows opened from the main window's menu, each reached
''' through its My.Forms default instance.
''' </summary>
Public Class WindowsTest

    <Fact>
    Public Sub ReplaceChangesEveryOccurrenceAndKeepsFormatting()
        Using d As New Diary
            Dim box = d.Form1.RichTextBox1
            d.Form1.Show()
            box.Text = "abc xyz abc"
            box.Select(4, 3)
            box.SelectionFont = New Font(box.Font, FontStyle.Bold)
            d.Form1.置換えToolStripMenuItem.PerformClick()
            Dim replace = 日記帳.My.MyProject.Forms.Form4_Replace
            replace.TB_Replace.Text = "1234"
            ' With the find text still empty, replacing changes nothing.
            replace.Btn_Replace.PerformClick()
            Assert.Equal("abc xyz abc", box.Text)

            replace.TB_Find.Text = "abc"
            ' Both "abc" become "1234"; the bold "xyz" at 4–6 shifts one place to 5–7 and stays
            ' bold, while the replacement at 0–3 is not bold.
            replace.Btn_Replace.PerformClick()
            Assert.Equal("1234 xyz 1234", box.Text)
            box.Select(5, 3)
            Assert.True(box.SelectionFont.Bold)
            box.Select(0, 4)
            Assert.False(box.SelectionFont.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub VersionShowsTheAssemblysVersion()
        Using d As New Diary
            d.Form1.Show()
            d.Form1.バージョン情報ToolStripMenuItem.PerformClick()
            Dim ver = 日記帳.My.MyProject.Forms.Form5_ver
            Assert.True(ver.Visible)
            ' The label must contain the version string of Form1's assembly.
            Assert.Contains(GetType(日記帳.Form1).Assembly.GetName().Version.ToString(), ver.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensWithItsText()
        Using d As New Diary
            d.Form1.Show()
            d.Form1.ヘルプToolStripMenuItem1.PerformClick()
            Dim help = 日記帳.My.MyProject.Forms.Form6_Help
            Assert.True(help.Visible)
            ' The help text must mention the 新規ページを追加 command.
            Assert.Contains("新規ページを追加", help.TextBox1.Text)
        End Using
    End Sub
End Class
