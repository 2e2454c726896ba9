' 各テストは新しい空の作業フォルダで、プログラムと同じ既定のインスタンスを使う
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Diary
    Implements IDisposable

    ''' <summary>
    ''' Unique temp folder per Diary, named from a hyphen-free GUID, so tests don't share pages.
    ''' </summary>
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "diary-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Zero-padded to match folder names, e.g. January 2025 gives "2025年01月"; day 5 gives "05日".
    ''' </summary>
    Public Shared ReadOnly ThisMonth As String = Date.Today.Year & "年" & Date.Today.Month.ToString("00") & "月"
    Public Shared ReadOnly Today As String = Date.Today.Day.ToString("00") & "日"
    Public ReadOnly TodayPage As String = Path.Combine(Root, "Default", ThisMonth, Today)

    Public Sub New()
        Directory.CreateDirectory(Root)
        ' Root becomes the current directory, so relative paths resolve inside it.
        Directory.SetCurrentDirectory(Root)
    End Sub

    Public ReadOnly Property Form1 As 日記帳.Form1
        Get
            ' The program's default instance, shared by every test through My.Forms.
            Return 日記帳.My.MyProject.Forms.Form1
        End Get
    End Property

    ' Default/<月>/<日> にページを置く
    Public Sub Page(ByVal month As String, ByVal day As String, ByVal text As String)
        Directory.CreateDirectory(Path.Combine(Root, "Default", month))
        File.WriteAllText(Path.Combine(Root, "Default", month, day), "{\rtf1 " & text & "}")
    End Sub

    ' ページのファイルを、プログラムと同じ LoadFile で別の窓に読む
    Public Shared Function Read(ByVal page As String) As RichTextBox
        Dim other As New 日記帳.Form1
        other.LoadFile(page)
        Return other.RichTextBox1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied to a list because disposing removes forms from OpenForms; afterwards My.Forms
        ' builds a new default Form1.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Root, True)
    End Sub
End Class
