<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6_Help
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
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Btn_Close = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(400, 260)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Lines = New String() { _
            "左上の一覧で年月を、その下の一覧で日を選ぶと、その日のページが開きます。", _
            "", _
            "ファイル", _
            "  上書き保存 (Ctrl+S): 開いているページを保存します。", _
            "  日記をバックアップ: 選んだフォルダの「日記帳バックアップ」に全ページを写します。", _
            "  終了: 日記帳を閉じます。変更があれば保存するか確認します。", _
            "ページ", _
            "  新規ページを追加 (Ctrl+N): 年・月・日を入れてページを追加します。", _
            "  選択ページを削除 (Ctrl+D): 開いているページを削除します。", _
            "編集", _
            "  元に戻す、切り取り、コピー、貼り付け、全て選択", _
            "  検索 (Ctrl+F)、次を検索 (F3): カーソルの後ろから文字を探します。", _
            "  置換: 文字列をすべて別の文字列に置き換えます。", _
            "フォント", _
            "  フォント変更 (Ctrl+Shift+F)、太字にする (Ctrl+B)、赤字にする (Ctrl+R): 選択した文字に使います。", _
            "", _
            "ツールバーのボタンは左から、上書き保存、ページ追加、選択ページ削除、", _
            "フォント変更、太字、赤字、切り取り、貼り付けです。"}
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(337, 282)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Close.TabIndex = 0
        Me.Btn_Close.Text = "閉じる"
        Me.Btn_Close.UseVisualStyleBackColor = True
        '
        'Form6_Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 317)
        Me.Controls.Add(Me.Btn_Close)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form6_Help"
        Me.Text = "ヘルプ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Close As System.Windows.Forms.Button
End Class
