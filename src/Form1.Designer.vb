<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.上書き保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.日記をバックアップToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ページToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規ページを追加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.選択ページを削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.元に戻すToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コピーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼り付けToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.全て選択ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.検索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.次を検索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.置換えToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.フォントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.フォント変更ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.太字にするToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.赤字にするToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.tspBtn05Bold = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.コピーToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.切り取りToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼り付けToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TSL1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.FD = New System.Windows.Forms.FontDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.ページToolStripMenuItem, Me.編集ToolStripMenuItem, Me.フォントToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(527, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.上書き保存ToolStripMenuItem, Me.日記をバックアップToolStripMenuItem, Me.終了ToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        '上書き保存ToolStripMenuItem
        '
        Me.上書き保存ToolStripMenuItem.Image = CType(resources.GetObject("上書き保存ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存ToolStripMenuItem.Name = "上書き保存ToolStripMenuItem"
        Me.上書き保存ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.上書き保存ToolStripMenuItem.Text = "上書き保存"
        '
        '日記をバックアップToolStripMenuItem
        '
        Me.日記をバックアップToolStripMenuItem.Name = "日記をバックアップToolStripMenuItem"
        Me.日記をバックアップToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.日記をバックアップToolStripMenuItem.Text = "日記をバックアップ"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'ページToolStripMenuItem
        '
        Me.ページToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規ページを追加ToolStripMenuItem, Me.選択ページを削除ToolStripMenuItem})
        Me.ページToolStripMenuItem.Name = "ページToolStripMenuItem"
        Me.ページToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ページToolStripMenuItem.Text = "ページ"
        '
        '新規ページを追加ToolStripMenuItem
        '
        Me.新規ページを追加ToolStripMenuItem.Image = Global.日記帳.My.Resources.Resources.Add
        Me.新規ページを追加ToolStripMenuItem.Name = "新規ページを追加ToolStripMenuItem"
        Me.新規ページを追加ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規ページを追加ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.新規ページを追加ToolStripMenuItem.Text = "新規ページを追加"
        '
        '選択ページを削除ToolStripMenuItem
        '
        Me.選択ページを削除ToolStripMenuItem.Image = CType(resources.GetObject("選択ページを削除ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.選択ページを削除ToolStripMenuItem.Name = "選択ページを削除ToolStripMenuItem"
        Me.選択ページを削除ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.選択ページを削除ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.選択ページを削除ToolStripMenuItem.Text = "選択ページを削除"
        '
        '編集ToolStripMenuItem
        '
        Me.編集ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すToolStripMenuItem, Me.ToolStripSeparator2, Me.切り取りToolStripMenuItem, Me.コピーToolStripMenuItem, Me.貼り付けToolStripMenuItem, Me.ToolStripSeparator3, Me.全て選択ToolStripMenuItem, Me.ToolStripSeparator4, Me.検索ToolStripMenuItem, Me.次を検索ToolStripMenuItem, Me.置換えToolStripMenuItem})
        Me.編集ToolStripMenuItem.Name = "編集ToolStripMenuItem"
        Me.編集ToolStripMenuItem.Size = New System.Drawing.Size(44, 22)
        Me.編集ToolStripMenuItem.Text = "編集"
        '
        '元に戻すToolStripMenuItem
        '
        Me.元に戻すToolStripMenuItem.Name = "元に戻すToolStripMenuItem"
        Me.元に戻すToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.元に戻すToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.元に戻すToolStripMenuItem.Text = "元に戻す"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        '切り取りToolStripMenuItem
        '
        Me.切り取りToolStripMenuItem.Name = "切り取りToolStripMenuItem"
        Me.切り取りToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.切り取りToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.切り取りToolStripMenuItem.Text = "切り取り"
        '
        'コピーToolStripMenuItem
        '
        Me.コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        Me.コピーToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.コピーToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.コピーToolStripMenuItem.Text = "コピー"
        '
        '貼り付けToolStripMenuItem
        '
        Me.貼り付けToolStripMenuItem.Name = "貼り付けToolStripMenuItem"
        Me.貼り付けToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.貼り付けToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.貼り付けToolStripMenuItem.Text = "貼り付け"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(168, 6)
        '
        '全て選択ToolStripMenuItem
        '
        Me.全て選択ToolStripMenuItem.Name = "全て選択ToolStripMenuItem"
        Me.全て選択ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.全て選択ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.全て選択ToolStripMenuItem.Text = "全て選択"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(168, 6)
        '
        '検索ToolStripMenuItem
        '
        Me.検索ToolStripMenuItem.Name = "検索ToolStripMenuItem"
        Me.検索ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.検索ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.検索ToolStripMenuItem.Text = "検索"
        '
        '次を検索ToolStripMenuItem
        '
        Me.次を検索ToolStripMenuItem.Name = "次を検索ToolStripMenuItem"
        Me.次を検索ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.次を検索ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.次を検索ToolStripMenuItem.Text = "次を検索"
        '
        '置換えToolStripMenuItem
        '
        Me.置換えToolStripMenuItem.Name = "置換えToolStripMenuItem"
        Me.置換えToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.置換えToolStripMenuItem.Text = "置換"
        '
        'フォントToolStripMenuItem
        '
        Me.フォントToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.フォント変更ToolStripMenuItem, Me.太字にするToolStripMenuItem, Me.赤字にするToolStripMenuItem})
        Me.フォントToolStripMenuItem.Name = "フォントToolStripMenuItem"
        Me.フォントToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.フォントToolStripMenuItem.Text = "フォント"
        '
        'フォント変更ToolStripMenuItem
        '
        Me.フォント変更ToolStripMenuItem.Name = "フォント変更ToolStripMenuItem"
        Me.フォント変更ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.フォント変更ToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.フォント変更ToolStripMenuItem.Text = "フォント変更"
        '
        '太字にするToolStripMenuItem
        '
        Me.太字にするToolStripMenuItem.Name = "太字にするToolStripMenuItem"
        Me.太字にするToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.太字にするToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.太字にするToolStripMenuItem.Text = "太字にする"
        '
        '赤字にするToolStripMenuItem
        '
        Me.赤字にするToolStripMenuItem.Name = "赤字にするToolStripMenuItem"
        Me.赤字にするToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.赤字にするToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.赤字にするToolStripMenuItem.Text = "赤字にする"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプToolStripMenuItem1, Me.バージョン情報ToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'ヘルプToolStripMenuItem1
        '
        Me.ヘルプToolStripMenuItem1.Name = "ヘルプToolStripMenuItem1"
        Me.ヘルプToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ヘルプToolStripMenuItem1.Text = "ヘルプ"
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripButton4, Me.tspBtn05Bold, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(527, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "日記上書き保存"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "ページ追加"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "選択ページ削除"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "フォント変更"
        '
        'tspBtn05Bold
        '
        Me.tspBtn05Bold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tspBtn05Bold.Image = CType(resources.GetObject("tspBtn05Bold.Image"), System.Drawing.Image)
        Me.tspBtn05Bold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspBtn05Bold.Name = "tspBtn05Bold"
        Me.tspBtn05Bold.Size = New System.Drawing.Size(23, 22)
        Me.tspBtn05Bold.Text = "ToolStripButton5"
        Me.tspBtn05Bold.ToolTipText = "太字にする"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "赤字にする"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.ToolTipText = "ペースト"
        '
        'ComboBox1
        '
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(0, 51)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(158, 20)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 3
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(0, 67)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(158, 244)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 4
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox1.Location = New System.Drawing.Point(158, 49)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(369, 262)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.コピーToolStripMenuItem1, Me.切り取りToolStripMenuItem1, Me.貼り付けToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 70)
        '
        'コピーToolStripMenuItem1
        '
        Me.コピーToolStripMenuItem1.Name = "コピーToolStripMenuItem1"
        Me.コピーToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.コピーToolStripMenuItem1.Text = "コピー"
        '
        '切り取りToolStripMenuItem1
        '
        Me.切り取りToolStripMenuItem1.Name = "切り取りToolStripMenuItem1"
        Me.切り取りToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.切り取りToolStripMenuItem1.Text = "切り取り"
        '
        '貼り付けToolStripMenuItem1
        '
        Me.貼り付けToolStripMenuItem1.Name = "貼り付けToolStripMenuItem1"
        Me.貼り付けToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.貼り付けToolStripMenuItem1.Text = "貼り付け"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSL1})
        Me.StatusStrip1.Location = New System.Drawing.Point(158, 308)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(369, 23)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TSL1
        '
        Me.TSL1.Name = "TSL1"
        Me.TSL1.Size = New System.Drawing.Size(136, 18)
        Me.TSL1.Text = "ToolStripStatusLabel1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(527, 331)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "リストボックス日記帳"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 上書き保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ページToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規ページを追加ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 選択ページを削除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 元に戻すToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 切り取りToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コピーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 全て選択ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 検索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 次を検索ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TSL1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 置換えToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日記をバックアップToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents FD As System.Windows.Forms.FontDialog
    Friend WithEvents フォントToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents フォント変更ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 太字にするToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspBtn05Bold As System.Windows.Forms.ToolStripButton
    Friend WithEvents 赤字にするToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ヘルプToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents コピーToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 切り取りToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 貼り付けToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
