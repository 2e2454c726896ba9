''' <summary>
''' Saves Form1's rich text to its current file name, then copies the typed year, month and day into
''' Fo and calls CreateYM and CreatDay. It then reloads Form1's folder and file lists and selects
''' the new entry.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TB_Year.Text = Date.Today.Year.ToString
        TB_Month.Text = Date.Today.Month.ToString
    End Sub

    Private Sub BT_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Add.Click

        ' Saving comes before Fo's fields change, so the text goes to the previous NowName.
        Form1.RichTextBox1.SaveFile(Form1.Fo.NowName, RichTextBoxStreamType.RichText)
        Form1.TSL1.Text = Form1.Fo.NowName & "を保存しました"

        Form1.Fo.Year = TB_Year.Text
        Form1.Fo.Month = TB_Month.Text
        Form1.Fo.Day = TB_Day.Text

        Form1.Fo.CreateYM()

        Form1.Fo.CreatDay()

        Form1.DirLoad()

        Form1.FileListLoad(Form1.Fo.Rdir & Form1.Fo.Year & Form1.Fo.Month)

        ' FindString returns -1 when nothing matches, which leaves no item selected.
        Form1.ComboBox1.SelectedIndex = Form1.ComboBox1.FindString(Form1.Fo.Year & Form1.Fo.Month)
        Form1.ListBox1.SelectedIndex = Form1.ListBox1.FindString(Form1.Fo.Day)

        ' NowName is built from the selected control texts, so it follows what was found above.
        Form1.Fo.NowName = Form1.Fo.Rdir & Form1.ComboBox1.Text & "\" & Form1.ListBox1.Text
    End Sub

    Private Sub Bt_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Close.Click
        Me.Dispose()
    End Sub
End Class
