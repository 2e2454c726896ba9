''' <summary>
''' Dialog that rewrites matches of its find text in the main window's rich text box; an empty find
''' text does nothing and no match shows a message.
''' </summary>
Public Class Form4_Replace

    '置換ボタン: ページ中の検索文字列をすべて置換後の文字列に置き換える
    '選択した部分だけを書き換えるので、ほかの部分の書式はそのまま残る
    Private Sub Btn_Replace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Replace.Click
        If TB_Find.Text = "" Then
            Exit Sub
        End If

        Dim Pointer As Integer = Form1.RichTextBox1.Text.IndexOf(TB_Find.Text, StringComparison.Ordinal)
        If Pointer = -1 Then
            MessageBox.Show(TB_Find.Text & "は見つかりません", "置換")
            Exit Sub
        End If

        ' Example: with "abc xyz abc" and "abc"→"1234", the first match is at 0, then the search
        ' from 4 finds 9, giving "1234 xyz 1234"; inserted text that holds the find text isn't
        ' matched again.
        Do While Pointer > -1
            Form1.RichTextBox1.Select(Pointer, Len(TB_Find.Text))
            Form1.RichTextBox1.SelectedText = TB_Replace.Text
            '置き換えた文字列の後ろから次を探す
            Pointer = Form1.RichTextBox1.Text.IndexOf(TB_Find.Text, Pointer + Len(TB_Replace.Text), StringComparison.Ordinal)
        Loop
    End Sub

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Me.Dispose()
    End Sub
End Class
