<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4_Replace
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
        Me.Btn_Replace = New System.Windows.Forms.Button
        Me.Btn_Close = New System.Windows.Forms.Button
        Me.TB_Find = New System.Windows.Forms.TextBox
        Me.TB_Replace = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "検索する文字列"
        '
        'TB_Find
        '
        Me.TB_Find.Location = New System.Drawing.Point(39, 27)
        Me.TB_Find.Name = "TB_Find"
        Me.TB_Find.Size = New System.Drawing.Size(165, 19)
        Me.TB_Find.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "置換後の文字列"
        '
        'TB_Replace
        '
        Me.TB_Replace.Location = New System.Drawing.Point(39, 73)
        Me.TB_Replace.Name = "TB_Replace"
        Me.TB_Replace.Size = New System.Drawing.Size(165, 19)
        Me.TB_Replace.TabIndex = 1
        '
        'Btn_Replace
        '
        Me.Btn_Replace.Location = New System.Drawing.Point(39, 104)
        Me.Btn_Replace.Name = "Btn_Replace"
        Me.Btn_Replace.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Replace.TabIndex = 2
        Me.Btn_Replace.Text = "置換"
        Me.Btn_Replace.UseVisualStyleBackColor = True
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(129, 104)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Close.TabIndex = 3
        Me.Btn_Close.Text = "閉じる"
        Me.Btn_Close.UseVisualStyleBackColor = True
        '
        'Form4_Replace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 140)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_Replace)
        Me.Controls.Add(Me.TB_Find)
        Me.Controls.Add(Me.Btn_Close)
        Me.Controls.Add(Me.Btn_Replace)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4_Replace"
        Me.Text = "置換"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_Replace As System.Windows.Forms.Button
    Friend WithEvents Btn_Close As System.Windows.Forms.Button
    Friend WithEvents TB_Find As System.Windows.Forms.TextBox
    Friend WithEvents TB_Replace As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
