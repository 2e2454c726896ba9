' A diary editor form: each day's page is a rich-text file inside a month folder, months fill
' ComboBox1, the chosen month's day files fill ListBox1, and the selected page is edited in
' RichTextBox1. Load prepares today's folder and page, DirLoad and FileListLoad fill the two
' lists, and choosing a list entry loads that page after SaveDialog offers to save pending edits.
' Fo holds the shared paths: Rdir is the root, NowYM is the current month and NowName is the open
' page, which every save uses. TextChange marks unsaved edits. Undos and PageRtf hold Rtf
' snapshots, so Keep must follow each change to keep PageRtf equal to the current page.
Imports System.IO
Public Class Form1
    Public Fo As New FileOperate
    Public Dt As Date = DateTime.Now
    ''' <summary>
    ''' Year, Month and Day are unpadded strings taken once at startup, so month 3 gives "3" and day
    ''' 7 gives "7"; they are used in folder and file names.
    ''' </summary>
    Public Year As String = Dt.Year.ToString
    Public Month As String = Dt.Month.ToString
    Public Day As String = Dt.Day.ToString
    Public TextChange As Boolean '日記内容が変更されたかどうかをフラグで管理する
    Public NowYMindex As Integer 'コンボボックスの選択しているインデックス
    Public NowDayindex As Integer 'リストボックスの選択しているインデックス
    Public Fstream As FileStream '日記ファイル
    Public FindChar As String
    Public Undos As New Stack(Of String) '元に戻すための、それぞれの変更の前のページ(Rtf)
    Public PageRtf As String '最後の変更の後のページ(Rtf)
    Public Undoing As Boolean '元に戻している間は、その変更を取っておかない

    'フォームが閉じられてるときのイベント
    Private Sub Form1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    'フォームが閉じる前の処理
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Gives the user a chance to save unsaved edits before the form goes away; nothing happens
        ' when TextChange is False.
        SaveDialog()
    End Sub

    'フォームロード時に処理
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The root is the process's working directory, so where the diary lives depends on how the
        ' program was started.
        Fo.Rdir = System.IO.Directory.GetCurrentDirectory()

        Fo.Year = Year
        Fo.Month = Month

        Fo.Day = Day

        ' When the setting holds "0", Start creates the Default folder, the month folder and
        ' today's page before anything else runs.
        If My.Settings.Started = "0" Then
            Start()
            TSL1.Text = "日記ファイルを作成しました"
        End If
        'セキュリティに関する情報を設定するインスタンスを作成する
        Dim ins As New System.Security.Permissions.FileIOPermission(System.Security.Permissions.PermissionState.None)

        '必要とされる許可をすべてのディレクトリで与える
        ins.AllLocalFiles = System.Security.Permissions.FileIOPermissionAccess.AllAccess

        ' Full control is granted on the root before any folder is created under it.
        WriteDIR()

        Try
            '存在しなければ、記録用ディレクトリを作成
            If IO.Directory.Exists(Fo.Rdir & Fo.Year & Fo.Month) = False Then
                ' The month path joins Rdir, Year and Month directly with no separator between
                ' them.
                IO.Directory.CreateDirectory(Fo.Rdir & Fo.Year & Fo.Month)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        'ディレクトリ内読み込み
        DirLoad()

        ' Today's page path is set before the lists are filled, so a save made during load goes to
        ' today's page.
        Fo.NowName = Fo.Rdir & Fo.Year & Fo.Month & "\" & Fo.Day

        Try
            ' FindString returns -1 when no month entry starts with Year & Month; Items(-1) then
            ' throws, and the catch below shows the load-failure message.
            ComboBox1.Text = ComboBox1.GetItemText(ComboBox1.Items(ComboBox1.FindString(Fo.Year & Fo.Month)))

            ' If today's entry is not selected, today's page is created and written from the
            ' editor, the day list is rebuilt, and today is selected. Selecting it raises
            ' ListBox1_SelectedIndexChanged, which loads the page.
            If ListBox1.SelectedIndex <> ListBox1.FindString(Fo.Day) Then
                Fo.CreatDay()
                SaveFile(Fo.NowName)
                FileListLoad(Fo.Rdir & Fo.Year & Fo.Month)
                ListBox1.SelectedIndex = ListBox1.FindString(Fo.Day)
            End If

        Catch
            MessageBox.Show("本日の日記ファイルの読み込みに失敗しました")
        End Try

    End Sub

    'フォーム上の情報を設定に書き込む
    Public Sub Dipose()
        ' The root is stored in the settings and saved before the form is disposed, because the
        ' form cannot be used after Dispose.
        My.Settings.DefaultFile = Fo.Rdir
        My.Settings.Save()
        Me.Dispose()
    End Sub

    '実行中ディレクトリにフルコントロールのアクセス権限与える
    Sub WriteDIR()
        ' Adds an Allow rule giving the current Windows user full control of Rdir, inherited by
        ' subfolders. SaveFile calls this before every write.
        Dim di As New System.IO.DirectoryInfo(Fo.Rdir)
        Try
            'DirectorySecurityオブジェクトの作成
            Dim ds As System.Security.AccessControl.DirectorySecurity = _
            di.GetAccessControl()

            'FileSystemAccessRuleオブジェクトを作成する
            '許可するユーザ名、与えるアクセス権、継承フラグ、伝播フラグ、allowかdeny
            Dim rule As System.Security.AccessControl.FileSystemAccessRule = _
            New System.Security.AccessControl.FileSystemAccessRule(System.Security.Principal.WindowsIdentity.GetCurrent().User, _
                System.Security.AccessControl.FileSystemRights.FullControl, _
                System.Security.AccessControl.InheritanceFlags.ContainerInherit, _
                System.Security.AccessControl.PropagationFlags.None, _
                System.Security.AccessControl.AccessControlType.Allow)

            'FileSystemAccessRuleを追加する
            ds.AddAccessRule(rule)

            'アクセス権を設定する
            di.SetAccessControl(ds)

        Catch ex As PlatformNotSupportedException
            ' アクセス権は Windows だけのもの。ほかの環境ではそのまま進む
        Catch ex As Exception
            ' Any failure other than an unsupported platform is only shown to the user. The caller
            ' then goes on as if the rights had been set.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'DirLoad()
    'ディレクトリ内の日記のタイトル(~年~月)を読み込む
    'コンボボックスに表示
    Sub DirLoad()
        ' The list is cleared first so repeated calls after a delete or backup do not add
        ' duplicate month entries.
        ComboBox1.Items.Clear()
        For Each FilePath As String In IO.Directory.GetDirectories(Fo.Rdir)
            ' Keeps the folder's own name, whichever separator the path uses.
            Dim Title As String = IO.Path.GetFileName(FilePath)
            ComboBox1.Items.Add(Title)

        Next
    End Sub

    'FileListLoad(NowDir)
    'ディレクトリ内の日記(日付）のタイトル（ファイル）を読み込む
    'リストボックスに表示
    '引数
    'NowDir:読み込むディレクトリ
    Sub FileListLoad(ByVal NowDir)

        ' If NowDir does not exist, the list is left empty and no error is shown. Callers that
        ' then select index 0 get an exception.
        ListBox1.Items.Clear()
        Try
            For Each FilePath As String In IO.Directory.GetFiles(NowDir)
                Dim Title As String = IO.Path.GetFileName(FilePath)
                ListBox1.Items.Add(Title)
            Next
        Catch
        End Try

    End Sub

    'SaveFile(NowName)
    'RichTextBox上の文字を日記ファイルに書き込む
    '引数
    'NowName:書き込むファイルファイルのフルパス+ファイル名
    Sub SaveFile(ByVal NowName As String)
        ' The rights are set again on each save, so a root created or changed since load is still
        ' writable.
        WriteDIR()
        RichTextBox1.SaveFile(NowName, RichTextBoxStreamType.RichText)
        ' The status shows Fo.NowName rather than the argument. Every caller here passes
        ' Fo.NowName, so the two are the same.
        TSL1.Text = Fo.NowName & "を保存しました"

    End Sub

    'LoadFile(NowName)
    '日記ファイルの文字をRichTextBoxに書き込む
    '引数
    'NowName:読み込むファイルファイルのフルパス+ファイル名
    Sub LoadFile(ByVal NowName As String)
        Try
            ' A page is read only as rich text. A plain-text or damaged file throws and ends up in
            ' the catch below.
            RichTextBox1.LoadFile(NowName, RichTextBoxStreamType.RichText)
            TrimLastLine()
        Catch ex As Exception
            ' Only an empty page is written from the editor's current content, which makes it rich
            ' text. A page that cannot be read is left as it is, and the reason is shown.
            If IO.File.Exists(NowName) AndAlso FileLen(NowName) = 0 Then
                RichTextBox1.SaveFile(NowName, RichTextBoxStreamType.RichText)
            Else
                MessageBox.Show(ex.Message)
            End If
        End Try
    End Sub

    'TrimLastLine()
    ' Mono reads the closing \par of a file or of Rtf as one more empty line, which would grow at
    ' every save and load. It is taken off again and the caret goes back to the start.
    Sub TrimLastLine()
        ' Only one trailing line feed is taken off. For text "abc" & vbLf the length is 4, so the
        ' character at index 3 is selected and removed, leaving "abc".
        If RichTextBox1.Text.EndsWith(vbLf) Then
            RichTextBox1.Select(RichTextBox1.TextLength - 1, 1)
            RichTextBox1.SelectedText = ""
            ' An empty selection at 0 puts the caret at the start so the next typing does not land
            ' where the removed line feed was.
            RichTextBox1.Select(0, 0)
        End If
    End Sub

    'Start()
    'はじめに作成するディレクトリと今日の日記ファイルを作成するサブルーチン
    Sub Start()
        ' CurDir and a backslash separator are used here, while the month folder below uses
        ' Fo.Rdir.
        Dim StartDirName As String = CurDir() + "\Default"
        Try
            'はじめに作成するディレクトリ(Default)と現在の年・月ディレクトリを作成
            IO.Directory.CreateDirectory(StartDirName)
            ' CreateDirectory does nothing when the folder already exists, so running Start again
            ' does no harm.
            IO.Directory.CreateDirectory(Fo.Rdir & Fo.Year & Fo.Month)
            '今日の日記ファイルを作成
            Fo.CreatDay()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'ComboBox1_SelectedIndexChanged
    'コンボボックスのアイテムが選択されたときに発生するイベント
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' NowYM is set from the chosen month before the day list is rebuilt; SaveDialog and the
        ' list handler build page paths from it.
        Fo.NowYM = ComboBox1.Text
        FileListLoad(Fo.Rdir & Fo.NowYM)
        ' The flag is cleared before a day is selected, so switching months never asks about
        ' saving and any unsaved edits to the open page are dropped.
        TextChange = False
        Try
            ' Items.Clear has reset the selection to -1, so selecting 0 always raises
            ' ListBox1_SelectedIndexChanged and loads the first page. With no pages, this throws
            ' and the message is shown.
            ListBox1.SelectedIndex = 0

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    'ListBox1_SelectedIndexChanged
    'リストボックスのアイテムが選択されたときに発生するイベント
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' SaveDialog runs before NowName is replaced, so a Yes saves the page being left rather
        ' than the one just selected.
        SaveDialog()
        ' NowYM is the month whose days the list holds, also after a delete has emptied the month box.
        Fo.NowName = Fo.Rdir & Fo.NowYM & "\" & ListBox1.Text
        TSL1.Text = Fo.NowName
        ' Clearing first makes a zero-length page load as empty, because LoadFile writes the
        ' editor's content into such a file.
        RichTextBox1.Clear()
        LoadFile(Fo.NowName)
        ' The indexes of the page now open are recorded for the rest of the form.
        NowYMindex = ComboBox1.SelectedIndex
        NowDayindex = ListBox1.SelectedIndex
        ' Clear and LoadFile raise TextChanged, which sets the flag and pushes snapshots. Both are
        ' undone here so a freshly loaded page counts as unchanged.
        TextChange = False
        ' Undo starts again from the page as it was loaded.
        Undos.Clear()
        PageRtf = RichTextBox1.Rtf
    End Sub

    'SaveDialog()
    '保存するかしないかの確認（ダイアログボックスを表示し確認)する
    Sub SaveDialog()
        ' The user is asked only when edits are pending. Both answers reload the page named by the
        ' current list selection.
        If TextChange = True Then
            Dim Fsave As DialogResult = MessageBox.Show("日記を保存しますか？", "保存", MessageBoxButtons.YesNo)
            If Fsave = DialogResult.Yes Then
                ' The save goes to the page open before this call; NowName is then moved to the
                ' selected entry and that page is loaded.
                SaveFile(Fo.NowName)
                Fo.NowName = Fo.Rdir & Fo.NowYM & "\" & ListBox1.Text
                TSL1.Text = Fo.NowName
                LoadFile(Fo.NowName)
                NowDayindex = ListBox1.SelectedIndex
            Else
                ' Choosing No drops the edits by reloading. During form closing the selection is
                ' unchanged, so the same page is simply reread.
                Fo.NowName = Fo.Rdir & Fo.NowYM & "\" & ListBox1.Text
                LoadFile(Fo.NowName)
            End If
        End If
    End Sub

    'RichTextBox1_TextChanged
    'RichTextBox1 上の文字が変わった時のイベント　
    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Every text change, including loads and undos, marks the page as changed. Only changes
        ' made outside undo get a snapshot.
        TextChange = True
        If Not Undoing Then Keep()
    End Sub

    'Keep()
    '変更の前のページを、元に戻すために取っておく。文字の変更と、フォント・太字・赤字の後に呼ぶ
    Sub Keep()
        ' PageRtf is the page before this change, so it goes on the stack, and the current page
        ' becomes the new PageRtf.
        Undos.Push(PageRtf)
        PageRtf = RichTextBox1.Rtf
    End Sub

    '------------ALL EVENT HAND----------------------'
    'メニュー、ツールバー、コンテキストメニュー上に配置された各イベントからもコールされる)--------'

    '以下それぞ別Private(Form_Load)に記述で書けばそれのメニュー項目にダブルクリックした状態でのメッソドの雛形が作成される
    ''------ファイルメニュー----------------------'

    '「日記を書く」メニューにダブルクリック
    Private Sub 新規ページを追加ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規ページを追加ToolStripMenuItem.Click
        ' The menu item and the toolbar button below both open the same form.
        Form2.Show()
    End Sub

    'ツールボックスの日記を書くボタンをクリック
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Form2.Show()
    End Sub

    'ツールボックスの日記を保存ボタンをクリック
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        SaveFile(Fo.NowName)
        MessageBox.Show("保存しました", "保存")
        ' An explicit save clears the flag so a later selection or close does not ask again.
        TextChange = False
    End Sub

    '「削除」をクリック
    Private Sub 選択ページを削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 選択ページを削除ToolStripMenuItem.Click
        ' Deletes the open page, then refills both lists. The editor keeps showing the deleted
        ' page's text and NowName still names it.
        Fo.DelDay(Fo.NowName)
        DirLoad()
        FileListLoad(Fo.Rdir & Fo.NowYM)
    End Sub

    'ツールボックスの日記を削除ボタンをクリック
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Fo.DelDay(Fo.NowName)
        DirLoad()
        FileListLoad(Fo.Rdir & Fo.NowYM)
    End Sub

    '「終了」がクリックされた時
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        SaveDialog()
        ' Pending edits are offered for saving before the form is disposed.
        Me.Dispose()
    End Sub

    ''今の操作を戻すメッソド
    ' Mono's own RichTextBox.Undo deletes one character too many and can throw, so the page
    ' kept before the latest change is set back. With nothing kept, nothing happens.
    Sub undo()
        ' After edits A then B, the stack holds A's before-state under B's. Undo pops B's
        ' before-state and shows it; a second undo pops A's.
        If Undos.Count > 0 Then
            ' Undoing stays True through TrimLastLine as well, because both setting Rtf and the
            ' trim raise TextChanged and must not push new snapshots.
            Undoing = True
            PageRtf = Undos.Pop()
            RichTextBox1.Rtf = PageRtf
            TrimLastLine()
            Undoing = False
            ' The shown page now differs from the saved file, so it is marked as changed.
            TextChange = True
        End If
    End Sub

    'コピーメッソド
    Sub copy()
        ' With an empty selection, the clipboard is left as it was.
        If RichTextBox1.SelectedText <> "" Then
            RichTextBox1.Copy()
        End If
    End Sub

    '切り取りメッソド
    Sub Cut()
        ' Cut is a text change, so TextChanged records it for undo.
        If RichTextBox1.SelectedText <> "" Then
            RichTextBox1.Cut()
        End If
    End Sub

    '貼り付けメッソド
    Sub Paste()
        ' Paste is skipped unless the clipboard holds text. The text is pasted as plain text:
        ' Mono's rich-text paste leaves the caret one character short at the end of a line.
        If Clipboard.GetDataObject().GetDataPresent(DataFormats.Text) Then
            ' Only text is pasted, so formatting from the source is dropped and the pasted text
            ' takes on the editor's formatting.
            RichTextBox1.Paste(DataFormats.GetFormat(DataFormats.Text))
        End If
    End Sub

    'すべて選択メッソド
    Sub SelectAll()
        ' Selecting text does not change it, so no undo snapshot is taken.
        RichTextBox1.SelectAll()
    End Sub

    '------編集メニュー------------------------'
    '元に戻す
    Private Sub 元に戻すToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元に戻すToolStripMenuItem.Click
        undo()
    End Sub

    'コピー
    Private Sub コピーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーToolStripMenuItem.Click
        copy()
    End Sub

    '切り取り
    Private Sub 切り取りToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切り取りToolStripMenuItem.Click
        Cut()
    End Sub

    '貼り付け
    Private Sub 貼り付けToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼り付けToolStripMenuItem.Click
        Paste()
    End Sub

    '全て選択
    Private Sub 全て選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全て選択ToolStripMenuItem.Click
        SelectAll()
    End Sub

    '------検索メニュー------------------------'

    '「検索」をクリック
    Private Sub 検索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 検索ToolStripMenuItem.Click
        Form_Search.Show()
    End Sub

    '「次を検索」をクリック
    Private Sub 次を検索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 次を検索ToolStripMenuItem.Click
        ' Searches again with whatever the search form last used.
        Form_Search.nextSearch()
    End Sub

    '------置換えメニュー------------------------
    Private Sub 置換えToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 置換えToolStripMenuItem.Click
        Form4_Replace.Show()
    End Sub

    'ファイルから上書き保存をクリック
    Private Sub 上書き保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存ToolStripMenuItem.Click
        SaveFile(Fo.NowName)
        MessageBox.Show("保存しました", "保存")
        TextChange = False
    End Sub

    '------バージョン情報メニュー------------------------
    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        Form5_ver.Show()
    End Sub

    '------バックアップメニュー--------------------'
    'ファイルから日記をバックアップをクリック
    Private Sub 日記をバックアップToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日記をバックアップToolStripMenuItem.Click
        'ダイアログがOKされているとき
        If FBD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' CreateDirectory does nothing if the backup folder already exists.
            IO.Directory.CreateDirectory(FBD.SelectedPath & "\日記帳バックアップ")
            'バックアップ用ディレクトリを作成
            'すまないが、ページファイルはDirLoad,FileListLoad関数を応用できなかった
            'その場にしたくなかったがかなりやぶったやり方で作成したごめんなさい
            For Each Dir As String In IO.Directory.GetDirectories(Fo.Rdir)
                ' Each month folder under Rdir gets a folder with the same name in the backup.
                Dim DirName As String = IO.Path.GetFileName(Dir)
                IO.Directory.CreateDirectory(FBD.SelectedPath & "\日記帳バックアップ" & "\" & DirName)
                For Each FilePath As String In IO.Directory.GetFiles(Dir)
                    Dim FileName As String = IO.Path.GetFileName(FilePath)
                    ' A page already in the backup is overwritten, so backing up again into the same
                    ' folder brings it up to date. Only the folders directly under Rdir and the files
                    ' directly inside them are copied.
                    System.IO.File.Copy(FilePath, FBD.SelectedPath & "\日記帳バックアップ" & "\" & DirName & "\" & FileName, True)
                Next
            Next
            ' An exception during copying ends the loop with no message, so a partial backup may
            ' remain.
            MessageBox.Show("日記をバックアップしました", "バックアップ")
        End If
    End Sub

    'ツールボックスのフォント変更ボタンをクリック
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Fontchange()
    End Sub

    'メニューのフォント変更をクリック
    Private Sub フォント変更ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォント変更ToolStripMenuItem.Click
        Fontchange()
    End Sub

    '------フォント変更、太字、赤字----------------'
    'Fontchange()
    'フォント変更ダイアログ
    Sub Fontchange()
        ' The dialog starts from the control's base font, not from the selection's font.
        FD.Font = RichTextBox1.Font
        If FD.ShowDialog() = DialogResult.OK Then
            ' Font and color from the dialog are applied only to the selected text, or to text
            ' typed next when nothing is selected.
            RichTextBox1.SelectionFont = FD.Font
            RichTextBox1.SelectionColor = FD.Color
            ' Formatting may not raise TextChanged, so the change is recorded for undo explicitly.
            Keep()
        End If
    End Sub

    'ツールボックスの太字にするボタンをクリック
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspBtn05Bold.Click
        FontBold()
    End Sub

    'メニューの太字にするをクリック
    Private Sub 太字にするToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 太字にするToolStripMenuItem.Click
        FontBold()
    End Sub

    'FontBold()
    '太字にする
    Sub FontBold()
        '選択から最初の書式を取り出す
        If RichTextBox1.SelectionFont IsNot Nothing Then
            ' SelectionFont is Nothing when the selection mixes fonts, and then the button does
            ' nothing.
            Dim f As Font = RichTextBox1.SelectionFont
            Dim fstyle As FontStyle

            ' The style is replaced outright, not combined, so a 12pt bold italic selection
            ' becomes 12pt Regular and italic or underline is lost.
            If RichTextBox1.SelectionFont.Bold Then
                '太字解除
                fstyle = FontStyle.Regular
                tspBtn05Bold.CheckState = System.Windows.Forms.CheckState.Unchecked
            Else
                '太字にする
                fstyle = FontStyle.Bold
                ' The button's check state follows the last toggle, not the selection the caret
                ' later moves to.
                tspBtn05Bold.CheckState = System.Windows.Forms.CheckState.Checked
            End If
            'サイズは変更せず太字に変更
            RichTextBox1.SelectionFont = New Font(f.FontFamily, f.Size, fstyle)
            Keep()
        End If

    End Sub

    'メニューの赤字にするをクリック
    Private Sub 赤字にするToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 赤字にするToolStripMenuItem.Click
        FontRed()
    End Sub

    'ツールボックスの赤字にするボタンをクリック
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        FontRed()
    End Sub

    'FontRed()
    '赤字にする
    Sub FontRed()
        ' A selection in any other color, including one only partly red, turns red; red turns
        ' black rather than back to its earlier color.
        If RichTextBox1.SelectionColor = Color.Red Then
            RichTextBox1.SelectionColor = Color.Black
            ToolStripButton6.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            RichTextBox1.SelectionColor = Color.Red
            ToolStripButton6.CheckState = System.Windows.Forms.CheckState.Checked
        End If
        ' The color change is recorded for undo whichever way the toggle went.
        Keep()
    End Sub

    'ツールボックスの切り取りをクリック
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Cut()
    End Sub

    'ツールボックスのペーストをクリック
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' The toolbar paste uses the same text-only paste as the menus.
        Paste()
    End Sub

    'メニューのヘルプをクリック
    Private Sub ヘルプToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem1.Click
        ' Help, version and search forms are shown without a modal wait, so editing can go on
        ' while they are open.
        Form6_Help.Show()
    End Sub

    'コンテクストメニューのコピーがクリックされたとき
    Private Sub コピーToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーToolStripMenuItem1.Click
        copy()
    End Sub

    'コンテクストメニューの切り取りがクリックされたとき
    Private Sub 切り取りToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切り取りToolStripMenuItem1.Click
        Cut()
    End Sub

    'コンテクストメニューの貼り付けがクリックされたとき
    Private Sub 貼り付けToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼り付けToolStripMenuItem1.Click
        ' The context menu items call the same methods as the Edit menu, so all routes behave
        ' alike.
        Paste()
    End Sub


End Class
