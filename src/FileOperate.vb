''' <summary>
''' Keeps diary pages as empty files in a Japanese-dated folder tree, one folder per year and month
''' and one file per day. Callers set Rdir and the Year, Month and Day properties, then call
''' CreateYM to make the month folder before CreatDay creates the day file inside it. The setters
''' add the 年, 月 and 日 suffixes that those folder and file names rely on. DelDay deletes a page by
''' full path after the user confirms.
''' </summary>
Public Class FileOperate
    Private Rd As String
    ''' <summary>
    ''' These defaults come from today's date but lack the suffixes the setters add, so March gives
    ''' "3" rather than "03月".
    ''' </summary>
    Private Yr As String = DateTime.Now.Year.ToString()
    Private Mn As String = DateTime.Now.Month.ToString()
    Private Da As String = DateTime.Now.Day.ToString()
    Private NYM As String
    Private NowNa As String

    Private Fstream As System.IO.FileStream

    Public Property Rdir As String
        Set(ByVal value As String)
            ' The base folder gets the DefaultFile setting and a trailing backslash, so "C:\d"
            ' with setting "Diary" becomes "C:\d\Diary\", the start of every path below.
            Rd = value & "\" & My.Settings.DefaultFile & "\"
        End Set
        Get
            Return Rd
        End Get
    End Property
    Public Property NowName As String
        Set(ByVal value As String)
            NowNa = value
        End Set
        Get
            Return NowNa
        End Get
    End Property
    Public Property NowYM As String
        Set(ByVal value As String)
            NYM = value
        End Set
        Get
            Return NYM
        End Get
    End Property

    '西暦プロパティ
    Public Property Year As String
        Set(ByVal value As String)
            Yr = value & "年"

        End Set
        Get
            Return Yr
        End Get
    End Property

    Public Property Month As String
        Set(ByVal value As String)
            If Len(value) = 1 Then
                ' A one-character month gets a leading zero, so "3" becomes "03月".
                Mn = "0" & value & "月"
            Else
                Mn = value & "月"
            End If
        End Set
        Get
            Return Mn
        End Get
    End Property
    Public Property Day As String
        Set(ByVal value As String)
            Da = value & "日"
        End Set
        Get
            Return Da
        End Get
    End Property

    Public Sub CreateYM()
        ' Any creation failure is shown in a message box rather than thrown, so callers cannot
        ' tell that the folder is missing.
        If System.IO.Directory.Exists(Rd & "\" & _
                            Yr & Mn) = False Then
            Try
                System.IO.Directory.CreateDirectory(Rd & "\" & _
                            Yr & Mn)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    Public Sub CreatDay()
        ' Da already carries 日 from the Day setter, so length 2 means a single digit, and "5日"
        ' becomes "05日". It is padded first, so the test below looks for the page's own name.
        If Len(Da) = 2 Then
            Da = "0" & Da
        End If

        If Yr <> Nothing And Not Mn = Nothing And Not Da = Nothing And Not System.IO.File.Exists(Rd & _
                            Yr & Mn & "\" & Da) Then
            Try
                ' File.Create returns an open stream, so it is closed at once, leaving an empty
                ' page file and releasing the handle.
                Fstream = System.IO.File.Create(Rd & _
                        Yr & Mn & "\" & Da)
                Fstream.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try


        Else
            MessageBox.Show("そのページはすでに存在しています")
        End If

    End Sub
    Public Sub DelDay(ByVal value As Object)
        ' Nothing is deleted unless the file exists and the user answers Yes.
        If System.IO.File.Exists(value) Then
            Dim ret = MessageBox.Show("日記を削除しますか？", "削除", MessageBoxButtons.YesNo)
            If ret = DialogResult.Yes Then
                Kill(value)
            End If
        Else
            MessageBox.Show("ファイルが存在しません")
        End If
    End Sub

End Class
