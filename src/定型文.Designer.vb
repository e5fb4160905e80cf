<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 定型文
    Inherits 名前印刷.名前登録

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "種類を１行に１つずつ入力して下さい。"
        '
        '定型文
        '
        Me.Name = "定型文"
        Me.Text = "定型文登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
