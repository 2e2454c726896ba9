' モーダルの箱やダイアログに答える: 呼び出しの前に始めると、出てくる順に、その文字のボタンを押す
Public Class Modal
    Implements IDisposable

    ''' <summary>
    ''' A Windows Forms timer still ticks on the UI thread while a modal dialog runs its message
    ''' loop, so it can press that dialog's buttons.
    ''' </summary>
    Private WithEvents Ticker As New Timer With {.Interval = 100}
    Private ReadOnly Buttons As New Queue(Of String)
    ''' <summary>ダイアログのボタンを押す前にすること</summary>
    Public BeforeClick As Action(Of Form)
    ''' <summary>答えたメッセージボックスの本文</summary>
    Public ReadOnly Said As New List(Of String)

    Public Sub New(ByVal ParamArray buttons() As String)
        ' Buttons are pressed in this order, one per dialog.
        Array.ForEach(buttons, AddressOf Me.Buttons.Enqueue)
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms
            Dim b As Button = Find(f, Buttons.Peek())
            If f.Modal AndAlso b IsNot Nothing Then
                Buttons.Dequeue()
                ' Stopping once the queue is empty keeps Peek from running on an empty queue.
                If Buttons.Count = 0 Then Ticker.Stop()
                ' Forms with a non-public msgbox_text field have that body recorded in Said; other
                ' dialogs get BeforeClick instead.
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If text IsNot Nothing Then
                    Said.Add(text.GetValue(f))
                ElseIf BeforeClick IsNot Nothing Then
                    BeforeClick(f)
                End If
                b.PerformClick()
                ' One button per tick.
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Depth-first search through nested controls for a Button whose text matches exactly.
    ''' </summary>
    Private Shared Function Find(ByVal parent As Control, ByVal text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then Return c
            Dim inner = Find(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
