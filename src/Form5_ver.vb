''' <summary>
''' About window: on load it shows the application's assembly version after バージョン, and the close
''' button disposes it.
''' </summary>
Public Class Form5_ver

    Private Sub Form5_ver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "バージョン " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Me.Dispose()
    End Sub
End Class
