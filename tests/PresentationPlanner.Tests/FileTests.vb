''' <summary>
''' Checks how Form5's buttons load, save, number and clear the six cases, the beginning and end
''' texts and the six pictures in the group's folder. Each test starts with that folder emptied by
''' GroupFolderTests and lays out any files before Run. Steps then run inside Form5's message loop.
''' Answer is registered before a click, because the message box that the click opens blocks until a
''' timer answers it. File contents are checked after Run returns, once the form has closed.
''' </summary>
Public Class FileTests
   Inherits GroupFolderTests

   ''' <summary>
   ''' Size of the pictures laid in the folder before a run; a file still this size afterwards was
   ''' neither replaced nor overwritten by the placeholder.
   ''' </summary>
   Private Shared ReadOnly Small As New Size(20, 10)
   ''' <summary>
   ''' The confirmation that each save button shows first, so a test expects it once per save click.
   ''' </summary>
   Private Shared ReadOnly Question As String = "保存します。" & vbCrLf & "よろしいですか？"

   ''' <summary>
   ''' The case boxes in order, so index n - 1 is case n, matching the file form3_probrem n.
   ''' </summary>
   Private Shared Function Cases(ByVal f5 As Form5) As TextBox()
      Return {f5.TextBox3, f5.TextBox4, f5.TextBox5, f5.TextBox6, f5.TextBox7, f5.TextBox8}
   End Function

   <Fact>
   Sub LoadReplacesEachCaseWithItsFileAndReportsAMissingOne()
      For n As Integer = 1 To 6
         ' Case 3's file is left out so the load must report it, and the others end without a line
         ' break so the appended one below is visible.
         If n <> 3 Then IO.File.WriteAllText(Folder & "form3_probrem" & n & ".txt", "伝えたいこと" & n & vbCrLf & "二行目")
      Next
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             Dim texts As List(Of String) = Answer(DialogResult.OK)
             f5.Button26.PerformClick()
             Assert.Equal({"伝えたいこと３のファイルが見つかりません。"}, texts)
             ' A case whose file is missing gets its numbered label, the same text that numbering
             ' writes.
             Assert.Equal("事例３", f5.TextBox5.Text)
             For Each n As Integer In {1, 2, 4, 5, 6}
                Assert.Equal("伝えたいこと" & n & vbCrLf & "二行目" & vbCrLf, Cases(f5)(n - 1).Text)
             Next
          End Sub)
   End Sub

   <Fact>
   Sub ReloadWithoutAGroupNameWarnsAndLoadsNothing()
      ' The file is there, but with no group name typed nothing is read: TextBox1 keeps its
      ' starting text.
      IO.File.WriteAllText(Folder & "form5_message1.txt", "保存した書き出し")
      Run(Sub(f5)
             Dim texts As List(Of String) = Answer(DialogResult.OK)
             f5.Button27.PerformClick()
             Assert.StartsWith("グループの名前は何ですか？", Assert.Single(texts))
             Assert.Equal("書き出し", f5.TextBox1.Text)
          End Sub)
   End Sub

   <Fact>
   Sub ReloadReplacesTheCasesAndTextsShowsThePicturesAndReportsEachMissingFile()
      For n As Integer = 1 To 6
         ' Case 2 and picture 4 are left out. Picture n is 10 + n wide, so each slot can be
         ' matched to its own file.
         If n <> 2 Then IO.File.WriteAllText(Folder & "form3_probrem" & n & ".txt", "問題" & n)
         If n <> 4 Then SavePicture(Folder & "form5_image" & n & ".jpg", New Size(10 + n, 10), Imaging.ImageFormat.Jpeg)
      Next
      IO.File.WriteAllText(Folder & "form5_message1.txt", "保存した書き出し")
      ' Read here, outside the form's run, for comparison with slots that had no file.
      Dim placeholder As Size = SizeOf(PlaceholderFile)
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             Dim texts As List(Of String) = Answer(DialogResult.OK)
             f5.Button27.PerformClick()
             ' Missing cases are reported first, then missing pictures, then the end text, whose
             ' form5_message2 file was never written.
             Assert.Equal({"問題２のファイルが見つかりません。", "材料４のファイルが見つかりません。", "「まとめ」のファイルが見つかりません。"}, texts)
             Assert.Equal("問題1" & vbCrLf, f5.TextBox3.Text)
             Assert.Equal("事例２", f5.TextBox4.Text)
             Assert.Equal("問題6" & vbCrLf, f5.TextBox8.Text)
             ' Slot 4 had no file and shows the placeholder; the others show pictures 11 to 16
             ' wide in order.
             Assert.Equal({New Size(11, 10), New Size(12, 10), New Size(13, 10), placeholder, New Size(15, 10), New Size(16, 10)}, Slots(f5).Select(Function(slot) slot.Image.Size))
             Assert.Equal("保存した書き出し" & vbCrLf, f5.TextBox1.Text)
             ' The end box keeps its own text because its file is missing.
             Assert.Equal("まとめ", f5.TextBox2.Text)
          End Sub)
   End Sub

   <Fact>
   Sub SaveBeginningAndEndWriteTheirTextsAfterOK()
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             f5.TextBox1.Text = "はじめの文"
             f5.TextBox2.Text = "おわりの文"
             Dim texts As List(Of String) = Answer(DialogResult.OK)
             ' Button25 writes the beginning to form5_message1 and Button24 writes the end to
             ' form5_message2; each save asks first.
             f5.Button25.PerformClick()
             f5.Button24.PerformClick()
             Assert.Equal({Question, Question}, texts)
          End Sub)
      Assert.Equal("はじめの文" & Environment.NewLine, IO.File.ReadAllText(Folder & "form5_message1.txt"))
      Assert.Equal("おわりの文" & Environment.NewLine, IO.File.ReadAllText(Folder & "form5_message2.txt"))
   End Sub

   <Fact>
   Sub SaveAllCopiesThePicturesSavesThePlaceholderForClearedSlotsReportsFailuresAndWritesTheTexts()
      ' Pictures 3, 5 and 6 have no file. Slots 2 and 3 are cleared below, so a file exists behind
      ' slot 2 but not behind slot 3.
      For Each n As Integer In {1, 2, 4}
         SavePicture(Folder & "form5_image" & n & ".jpg", Small, Imaging.ImageFormat.Jpeg)
      Next
      Dim placeholder As Size = SizeOf(PlaceholderFile)
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             f5.TextBox1.Text = "はじめの文"
             f5.TextBox2.Text = "おわりの文"
             f5.Button12.PerformClick()
             f5.Button14.PerformClick()
             Dim texts As List(Of String) = Answer(DialogResult.OK)
             f5.Button30.PerformClick()
             ' Save-all asks once, then fails only for slots 5 and 6, which were neither backed by
             ' a file nor cleared.
             Assert.Equal({Question, "画像５を保存できませんでした。", "画像６を保存できませんでした。"}, texts)
             ' After the save, the cleared slots show the placeholder instead of staying empty.
             Assert.Equal(placeholder, f5.PictureBox10.Image.Size)
             Assert.Equal(placeholder, f5.PictureBox11.Image.Size)
          End Sub)
      For Each n As Integer In {1, 4}
         ' Slots 1 and 4 are copied byte for byte from the form5 pictures to the form6 ones.
         Assert.Equal(IO.File.ReadAllBytes(Folder & "form5_image" & n & ".jpg"), IO.File.ReadAllBytes(Folder & "form6_image" & n & ".jpg"))
      Next
      ' A cleared slot gets the placeholder written to both its form5 and its form6 file,
      ' replacing slot 2's Small picture.
      For Each file As String In {"form5_image2.jpg", "form6_image2.jpg", "form5_image3.jpg", "form6_image3.jpg"}
         Assert.Equal(placeholder, SizeOf(Folder & file))
      Next
      Assert.Equal("はじめの文" & Environment.NewLine, IO.File.ReadAllText(Folder & "form5_message1.txt"))
      Assert.Equal("おわりの文" & Environment.NewLine, IO.File.ReadAllText(Folder & "form5_message2.txt"))
   End Sub

   <Fact>
   Sub CancelSavesNothing()
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             f5.Button10.PerformClick()
             ' Cancel answers every confirmation, so all three saves stop after asking.
             Dim texts As List(Of String) = Answer(DialogResult.Cancel)
             f5.Button25.PerformClick()
             f5.Button24.PerformClick()
             f5.Button30.PerformClick()
             Assert.Equal(3, texts.Count)
             ' Slot 1 was cleared, and it gets no placeholder because the save was cancelled.
             Assert.Null(f5.PictureBox9.Image)
          End Sub)
      Assert.Empty(FilesOfGroup())
   End Sub

   <Fact>
   Sub NumberingLabelsEachCase()
      Run(Sub(f5)
             Array.ForEach(Cases(f5), Sub(box) box.Text = "メモ")
             ' These six buttons number cases 1 to 6, replacing whatever text the boxes held.
             For Each button As Button In {f5.Button4, f5.Button5, f5.Button6, f5.Button7, f5.Button8, f5.Button19}
                button.PerformClick()
             Next
             Assert.Equal({"事例１", "事例２", "事例３", "事例４", "事例５", "事例６"}, Cases(f5).Select(Function(box) box.Text))
          End Sub)
   End Sub

   <Fact>
   Sub ClearingTextsAndPicturesEmptiesTheBoxesAndKeepsTheFiles()
      IO.File.WriteAllText(Folder & "form5_message1.txt", "保存した書き出し")
      SavePicture(Folder & "form5_image1.jpg", Small, Imaging.ImageFormat.Jpeg)
      Run(Sub(f5)
             ' Button22 and Button23 clear the two texts, and the even buttons from 10 to 20 clear
             ' the six slots.
             For Each button As Button In {f5.Button22, f5.Button23, f5.Button10, f5.Button12, f5.Button14, f5.Button16, f5.Button18, f5.Button20}
                button.PerformClick()
             Next
             Assert.Equal("", f5.TextBox1.Text)
             Assert.Equal("", f5.TextBox2.Text)
             Assert.All(Slots(f5), Sub(slot) Assert.Null(slot.Image))
          End Sub)
      ' Clearing touches only the boxes; the files keep their contents and size.
      Assert.Equal("保存した書き出し", IO.File.ReadAllText(Folder & "form5_message1.txt"))
      Assert.Equal(Small, SizeOf(Folder & "form5_image1.jpg"))
   End Sub

End Class
