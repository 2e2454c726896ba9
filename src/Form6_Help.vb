''' <summary>
''' Help window whose close button disposes the form.
''' </summary>
Public Class Form6_Help

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Me.Dispose()
    End Sub
End Class
