Public Class Form_Search

    Public FindStr As Char
    ''' <summary>
    ''' Set when the dialog is created, so the first search starts at the caret as it was then.
    ''' </summary>
    Public CPoint As Integer = Form1.RichTextBox1.SelectionStart
    Public Pointer As Integer
    Public Length As Integer

    Private Sub Form_Search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Form1.FindChar
    End Sub

    Private Sub Btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Search.Click
        If TextBox1.Text = "" Then
            Exit Sub
        End If

        ' Converting to Char keeps only the first character, so only that character is searched.
        FindStr = CType(TextBox1.Text, Char)
        Pointer = Form1.RichTextBox1.Text.IndexOf(FindStr, CPoint)

        If Pointer > -1 Then
            Length = Len(CStr(FindStr))
            Form1.RichTextBox1.Select(Pointer, Length)
            Form1.RichTextBox1.ScrollToCaret()
            Form1.FindChar = FindStr
            Me.Dispose()
        Else
            MessageBox.Show(FindStr & "は見つかりません", "検索結果")
            Exit Sub
        End If

    End Sub

    Private Sub Btn_nexts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_nexts.Click
        nextSearch()
    End Sub

    Sub nextSearch()
        CPoint = Form1.RichTextBox1.SelectionStart
        If TextBox1.Text = "" Then
            ' An empty box reuses the last character found by the first search.
            FindStr = CType(Form1.FindChar, Char)
        Else
            FindStr = CType(TextBox1.Text, Char)
        End If

        ' Len of a Char is 2 (its size in bytes), so it is taken as a String, whose length is 1:
        ' with the caret at 10, searching resumes at 11, past the current match. With the caret at
        ' the end of the text, it resumes at the end and finds nothing.
        Length = Len(CStr(FindStr))
        CPoint = Math.Min(CPoint + Length, Form1.RichTextBox1.Text.Length)
        Pointer = Form1.RichTextBox1.Text.IndexOf(FindStr, CPoint)

        If Pointer > -1 Then
            Length = Len(CStr(FindStr))
            Form1.RichTextBox1.Select(Pointer, Length)
            Form1.RichTextBox1.ScrollToCaret()
            Me.Dispose()
        Else
            MessageBox.Show(FindStr & "は見つかりません", "検索結果")
            Exit Sub
        End If

    End Sub

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Me.Dispose()
    End Sub
End Class
