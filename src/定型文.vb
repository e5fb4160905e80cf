''' <summary>
''' The phrase (種類) list dialog: 名前登録's dialog, editing 定型文.txt, which Form1's read2() loads.
''' </summary>
Public Class 定型文

    Protected Overrides ReadOnly Property ファイル名() As String
        Get
            Return "定型文.txt"
        End Get
    End Property
End Class
