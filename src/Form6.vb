' Stand-in for the page of step 5 (ステップ５　練習), which is not part of this repository: it
' holds only the group name and the six pictures that Form5 hands it.
Partial Class Form6

        Public Sub New()
            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

   End Sub

End Class
