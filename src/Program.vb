''' <summary>
''' Entry point: shows Form5 modally, returning once that dialog ends.
''' </summary>
Module Program

   ' ステップ４　シナリオのページを表示する。閉じるか非表示になると、プログラムを終了する
   <STAThread()> Sub Main()
      Dim f5 As Form5 = New Form5
      f5.ShowDialog()
   End Sub

End Module
