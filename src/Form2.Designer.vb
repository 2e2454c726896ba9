<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.BT_Add = New System.Windows.Forms.Button
        Me.Bt_Close = New System.Windows.Forms.Button
        Me.TB_Year = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB_Month = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TB_Day = New System.Windows.Forms.TextBox
        Me.F2_Sts = New System.Windows.Forms.StatusStrip
        Me.SuspendLayout()
        '
        'BT_Add
        '
        Me.BT_Add.Location = New System.Drawing.Point(34, 61)
        Me.BT_Add.Name = "BT_Add"
        Me.BT_Add.Size = New System.Drawing.Size(75, 23)
        Me.BT_Add.TabIndex = 0
        Me.BT_Add.Text = "ページ追加"
        Me.BT_Add.UseVisualStyleBackColor = True
        '
        'Bt_Close
        '
        Me.Bt_Close.Location = New System.Drawing.Point(128, 61)
        Me.Bt_Close.Name = "Bt_Close"
        Me.Bt_Close.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Close.TabIndex = 1
        Me.Bt_Close.Text = "閉じる"
        Me.Bt_Close.UseVisualStyleBackColor = True
        '
        'TB_Year
        '
        Me.TB_Year.BackColor = System.Drawing.SystemColors.Window
        Me.TB_Year.Location = New System.Drawing.Point(12, 21)
        Me.TB_Year.Name = "TB_Year"
        Me.TB_Year.Size = New System.Drawing.Size(65, 19)
        Me.TB_Year.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(79, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "年"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(142, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "月"
        '
        'TB_Month
        '
        Me.TB_Month.Location = New System.Drawing.Point(99, 21)
        Me.TB_Month.Name = "TB_Month"
        Me.TB_Month.Size = New System.Drawing.Size(41, 19)
        Me.TB_Month.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(205, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "日"
        '
        'TB_Day
        '
        Me.TB_Day.Location = New System.Drawing.Point(162, 21)
        Me.TB_Day.Name = "TB_Day"
        Me.TB_Day.Size = New System.Drawing.Size(41, 19)
        Me.TB_Day.TabIndex = 6
        '
        'F2_Sts
        '
        Me.F2_Sts.Location = New System.Drawing.Point(0, 100)
        Me.F2_Sts.Name = "F2_Sts"
        Me.F2_Sts.Size = New System.Drawing.Size(230, 22)
        Me.F2_Sts.TabIndex = 8
        Me.F2_Sts.Text = "StatusStrip1"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(230, 122)
        Me.Controls.Add(Me.F2_Sts)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB_Day)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TB_Month)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_Year)
        Me.Controls.Add(Me.Bt_Close)
        Me.Controls.Add(Me.BT_Add)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.Text = "ページ追加"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT_Add As System.Windows.Forms.Button
    Friend WithEvents Bt_Close As System.Windows.Forms.Button
    Friend WithEvents TB_Year As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_Month As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_Day As System.Windows.Forms.TextBox
    Friend WithEvents F2_Sts As System.Windows.Forms.StatusStrip
End Class
