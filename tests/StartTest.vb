''' <summary>
''' Checks that the first start in an empty folder creates today's page file and selects its month
''' and day.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub FirstStartMakesAndOpensTodaysPage()
        Using d As New Diary
            d.Form1.Show()
            Assert.True(File.Exists(d.TodayPage))
            Assert.Equal(Diary.ThisMonth, d.Form1.ComboBox1.Text)
            Assert.Equal(Diary.Today, d.Form1.ListBox1.Text)
        End Using
    End Sub
End Class
