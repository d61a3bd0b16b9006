' Stand-in for the page of step 3 (ステップ３), which is not part of this repository: it holds
' only the group name that Form5 hands it.
Partial Class Form4

        Public Sub New()
            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

   End Sub

End Class
