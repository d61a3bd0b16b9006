' Builds a page that pairs six images with six text boxes and holds an opening and a closing
' message, each kept as a file in C:\PresentationPlanner\Data\<name>, with <name> taken from
' TextBox13. Every paste, save and reload handler builds its paths from TextBox13, so the saves
' need that folder to exist already. A pasted clipboard image is shown and written at once as
' Form5_imageN.jpg, while message texts are written only after an OK in a confirm dialog. Button26
' and Button27 read saved texts back into the boxes, and Button27 also reads the images back.
' Printing fills memoryImage5 through CaptureScreen before PrintPage draws it.
Option Strict On
Imports System.Drawing.Printing
Imports System.IO

Partial Class Form5

   ' 印刷するビットマップ
   Private memoryImage5 As Bitmap

        ''' <summary>
        ''' InitializeComponent creates the designer's controls, so it has to run before Form5_Load
        ''' or any click handler touches PictureBox9 to 14 or the text boxes.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

   End Sub

   ''' <summary>
   ''' Closes this form without saving, so text not yet written by Button24, Button25 or Button30 is
   ''' not kept.
   ''' </summary>
   Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
      '終了ボタンを押したとき、フォームを閉じる
        Close()
        End Sub

   ''' <summary>
   ''' This form is hidden while Form6 is shown modally, and shown again when Form6 closes.
   ''' </summary>
   Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
      ' ステップ５　練習ページへ行く
      Dim f6 As Form6 = New Form6
      '現在のフォームのTextBox13の値を次のフォームのTextBox13にセットする
      f6.TextBox13.Text = TextBox13.Text
      ' The six boxes map in order, PictureBox9 to 14 onto Form6's PictureBox3 to 8, and each
      ' hands over its current Image object; a box emptied with its clear button passes Nothing,
      ' and one never pasted into passes the placeholder set in Form5_Load.
      f6.PictureBox3.Image = PictureBox9.Image
      f6.PictureBox4.Image = PictureBox10.Image
      f6.PictureBox5.Image = PictureBox11.Image
      f6.PictureBox6.Image = PictureBox12.Image
      f6.PictureBox7.Image = PictureBox13.Image
      f6.PictureBox8.Image = PictureBox14.Image

      '現在のフォームを非表示にする
      Hide()
            ' 次のフォームを表示する
      f6.ShowDialog()
      '現在のフォームを再表示する
      Show()
   End Sub

   ''' <summary>
   ''' Same hide, show-modally, show-again pattern as Button2, but only the group name in TextBox13
   ''' is carried to Form4; ShowDialog blocks here until Form4 closes, and Show then brings this
   ''' form back with its contents as they were.
   ''' </summary>
   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      ' ステップ３のページ（Form4）へ戻る
            Dim f4 As Form4 = New Form4
            '現在のフォームのTextBox13の値を次のフォームのTextBox13にセットする
      f4.TextBox13.Text = TextBox13.Text

      '現在のフォームを非表示にする
            Hide()
            ' 次のフォームを表示する
      f4.ShowDialog()
      '現在のフォームを再表示する
      Show()

   End Sub

   ''' <summary>
   ''' Pastes the clipboard picture into PictureBox9 and saves it straight away; Button11, 13, 15,
   ''' 17 and 21 repeat these steps for PictureBox10 to 14 and Form5_image2 to 6.
   ''' </summary>
   Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

      ' ClipBoardから画像を得る
            Dim data As IDataObject

      data = Clipboard.GetDataObject()
            Dim saveName As String
            saveName = TextBox13.Text
      ' GetData yields Nothing when the clipboard holds nothing in Bitmap format, such as plain
      ' text, which sends control to the message in the Else branch; CType is needed because
      ' Option Strict forbids the implicit narrowing from Object to Image.
      Dim bmp As Image = CType(data.GetData(DataFormats.Bitmap), Image)
            If Not bmp Is Nothing Then
                PictureBox9.Image = bmp
                ' The JPEG is written as soon as the paste succeeds, replacing any earlier one:
                ' with TextBox13 = "group1" the path is
                ' C:\PresentationPlanner\Data\group1\Form5_image1.jpg. The folder is not created
                ' here, so it must already exist for Save to succeed.
                PictureBox9.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image1.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                ' On this path the box keeps whatever it showed before, and no file is written.
                MessageBox.Show("イメージがクリップボードにありません。", _
                    "クリップボード", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

   ''' <summary>
   ''' Paste into PictureBox10, saved as Form5_image2.jpg; Button27 reads this same file back into
   ''' PictureBox10.
   ''' </summary>
   Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
      ' ClipBoardから画像を得る
            Dim data As IDataObject

      data = Clipboard.GetDataObject()
            Dim saveName As String
            saveName = TextBox13.Text
      Dim bmp As Image = CType(data.GetData(DataFormats.Bitmap), Image)
            If Not bmp Is Nothing Then
                PictureBox10.Image = bmp
                PictureBox10.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image2.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                MessageBox.Show("イメージがクリップボードにありません。", _
                    "クリップボード", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

   ''' <summary>
   ''' Paste into PictureBox11, saved as Form5_image3.jpg.
   ''' </summary>
   Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
      ' ClipBoardから画像を得る
            Dim data As IDataObject

      data = Clipboard.GetDataObject()
            Dim saveName As String
            saveName = TextBox13.Text
            Dim bmp As Image = CType(data.GetData(DataFormats.Bitmap), Image)
            If Not bmp Is Nothing Then
                PictureBox11.Image = bmp
                PictureBox11.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image3.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                MessageBox.Show("イメージがクリップボードにありません。", _
                    "クリップボード", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Sub

   ''' <summary>
   ''' Paste into PictureBox12, saved as Form5_image4.jpg.
   ''' </summary>
   Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
      ' ClipBoardから画像を得る
            Dim data As IDataObject

      data = Clipboard.GetDataObject()
            Dim saveName As String
            saveName = TextBox13.Text
            Dim bmp As Image = CType(data.GetData(DataFormats.Bitmap), Image)
            If Not bmp Is Nothing Then
                PictureBox12.Image = bmp
                PictureBox12.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image4.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                MessageBox.Show("イメージがクリップボードにありません。", _
                    "クリップボード", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

   ''' <summary>
   ''' Paste into PictureBox13, saved as Form5_image5.jpg.
   ''' </summary>
   Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
       ' ClipBoardから画像を得る
            Dim data As IDataObject

       data = Clipboard.GetDataObject()
            Dim saveName As String
            saveName = TextBox13.Text
            Dim bmp As Image = CType(data.GetData(DataFormats.Bitmap), Image)
            If Not bmp Is Nothing Then
                PictureBox13.Image = bmp
                PictureBox13.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image5.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                MessageBox.Show("イメージがクリップボードにありません。", _
                    "クリップボード", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Sub

   ''' <summary>
   ''' Paste into PictureBox14, saved as Form5_image6.jpg, the last of the six; Button2 passes this
   ''' box on to Form6's PictureBox8.
   ''' </summary>
   Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
       ' ClipBoardから画像を得る
            Dim data As IDataObject

       data = Clipboard.GetDataObject()
            Dim saveName As String
            saveName = TextBox13.Text
            Dim bmp As Image = CType(data.GetData(DataFormats.Bitmap), Image)
            If Not bmp Is Nothing Then
                PictureBox14.Image = bmp
                PictureBox14.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image6.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                MessageBox.Show("イメージがクリップボードにありません。", _
                    "クリップボード", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

   ''' <summary>
   ''' Empties PictureBox9 on screen only. Form5_image1.jpg stays on disk, so Button27 brings the
   ''' old picture back, while Button30 takes the empty box as the cue to write the placeholder over
   ''' that file.
   ''' </summary>
   Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
      ' 既にある画像を削除

      PictureBox9.Image = Nothing
    End Sub

    ''' <summary>
    ''' Clears PictureBox10 in the same way; the matching file Form5_image2.jpg is left as it is.
    ''' </summary>
    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
      ' 既にある画像を削除

      PictureBox10.Image = Nothing
        End Sub

   ''' <summary>
   ''' Clears PictureBox11; its file Form5_image3.jpg is left as it is.
   ''' </summary>
   Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
      ' 既にある画像を削除

      PictureBox11.Image = Nothing

   End Sub

   ''' <summary>
   ''' Clears PictureBox12; Form5_image4.jpg is kept.
   ''' </summary>
   Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
      ' 既にある画像を削除

      PictureBox12.Image = Nothing

   End Sub

   ''' <summary>
   ''' Clears PictureBox13; Form5_image5.jpg is kept.
   ''' </summary>
   Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
      ' 既にある画像を削除

      PictureBox13.Image = Nothing

   End Sub

   ''' <summary>
   ''' Clears PictureBox14; Form5_image6.jpg is kept.
   ''' </summary>
   Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
       ' 既にある画像を削除

      PictureBox14.Image = Nothing

   End Sub

   ''' <summary>
   ''' Replaces the whole text of TextBox3 with the label 事例１, dropping any problem text that
   ''' Button26 or Button27 loaded there; the label is not saved by any handler here.
   ''' </summary>
   Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
       ' ナンバリング
      TextBox3.Text = "事例１"

   End Sub

   ''' <summary>
   ''' Labels TextBox4, the box that also receives Form3_probrem2.txt.
   ''' </summary>
   Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
       ' ナンバリング
      TextBox4.Text = "事例２"

   End Sub

   ''' <summary>
   ''' Labels TextBox5, the box that also receives Form3_probrem3.txt.
   ''' </summary>
   Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
       ' ナンバリング
      TextBox5.Text = "事例３"

   End Sub

   ''' <summary>
   ''' Labels TextBox6, the box that also receives Form3_probrem4.txt.
   ''' </summary>
   Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
       ' ナンバリング
      TextBox6.Text = "事例４"

   End Sub

   ''' <summary>
   ''' Labels TextBox7, the box that also receives Form3_probrem5.txt.
   ''' </summary>
   Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
       ' ナンバリング
      TextBox7.Text = "事例５"

   End Sub

   ''' <summary>
   ''' Labels TextBox8, the box that also receives Form3_probrem6.txt.
   ''' </summary>
   Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
       ' ナンバリング
      TextBox8.Text = "事例６"

   End Sub

   ''' <summary>
   ''' Empties the opening message box TextBox1 on screen only; Form5_message1.txt keeps its
   ''' contents until Button25 or Button30 saves again.
   ''' </summary>
   Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
       ' テキストボックスの文章を削除する
       TextBox1.Text = ""

   End Sub

   ''' <summary>
   ''' Empties TextBox2 on screen only; Form5_message2.txt is rewritten only by Button24 or
   ''' Button30.
   ''' </summary>
   Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
       ' テキストボックスの文章を削除する
       TextBox2.Text = ""

   End Sub

    ''' <summary>
    ''' Writes TextBox2 to Form5_message2.txt after the user confirms; Cancel skips the write, and
    ''' nothing changes on disk.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' ファイル保存（おわり）
        '確認ダイアログを表示する
        Dim result As DialogResult = MessageBox.Show("保存します。" & vbCrLf & "よろしいですか？", "メッセージ", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        'ＯＫボタンがクリックされたとき、ファイルに書き込む
        If result = DialogResult.OK Then
            'テキストボックスの文字列をファイルに書き込む
            Dim saveName As String
            saveName = TextBox13.Text
            ' False overwrites the file instead of appending to it, and Encoding.Default writes in
            ' the system's default encoding.
            Dim file As New System.IO.StreamWriter _
                ("C:\PresentationPlanner\Data\" + saveName + "\Form5_message2.txt", False, System.Text.Encoding.Default)
            ' WriteLine adds a line break after the text, and the readers append vbNewLine after
            ' each line, so text "abc" saved here comes back from Button27 as "abc" followed by
            ' one line break.
            file.WriteLine(TextBox2.Text)
            file.Close()
        End If
        ''オープンしたファイルを閉じる
        FileClose(2)
    End Sub

   ''' <summary>
   ''' Mirror of Button24 for the opening message: TextBox1 goes to Form5_message1.txt after an OK.
   ''' </summary>
   Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
       ' ファイル保存（はじめ）
       '確認ダイアログを表示する
       Dim result As DialogResult = MessageBox.Show("保存します。" & vbCrLf & "よろしいですか？", "メッセージ", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        'ＯＫボタンがクリックされたとき、ファイルに書き込む
        If result = DialogResult.OK Then
            'テキストボックスの文字列をファイルに書き込む
            Dim saveName As String
            saveName = TextBox13.Text
            Dim file As New System.IO.StreamWriter _
                ("C:\PresentationPlanner\Data\" + saveName + "\Form5_message1.txt", False, System.Text.Encoding.Default)
            ' Same overwrite and encoding rules as Button24's write, so the file holds only the
            ' current text of TextBox1.
            file.WriteLine(TextBox1.Text)
            file.Close()
        End If
        ''オープンしたファイルを閉じる
        FileClose(1)
    End Sub

   ''' <summary>
   ''' Loads Form3_probrem1.txt to 6 from the group folder into TextBox3 to 8, one file per box.
   ''' Unlike Button27, it does not first check whether TextBox13 is empty, and it touches no images
   ''' or message boxes.
   ''' </summary>
   Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
       ' 伝えたいこと１～６のファイルをテキストボックスに読み込む
        Dim prob1 As String
        Dim prob2 As String
        Dim prob3 As String
        Dim prob4 As String
        Dim prob5 As String
        Dim prob6 As String

        Dim bufprob As String
        Dim saveName As String

      saveName = TextBox13.Text
      ' LCase only changes letter case; Windows file names ignore case, so Dir and FileOpen still
      ' find Form3_probrem1.txt under its mixed-case name.
      prob1 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem1.txt")
      prob2 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem2.txt")
      prob3 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem3.txt")
      prob4 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem4.txt")
      prob5 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem5.txt")
      prob6 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem6.txt")

        ' テキストボックスの中に問題１のファイルを読み込む
        If Dir(prob1) = Nothing Then
            ' Dir returns an empty string when no file matches, and in VB a String compared =
            ' Nothing is true when empty, so this branch means the file is missing. The box then
            ' keeps its text and the next file is still tried, so up to six warnings can appear.
            MsgBox("伝えたいこと１のファイルが見つかりません。", MsgBoxStyle.Exclamation)
        Else
            ' The box is cleared first, so loading replaces its text, as Button27 does too.
            TextBox3.Clear()
            ' FileOpen throws if file number 2 is already open, so each block closes its number
            ' before the next one opens; this handler uses 2, 4, 6, 8, 10 and 12, and Button27
            ' uses the odd numbers and then 13 and 14.
            FileOpen(2, prob1, OpenMode.Input)

            '１行単位の読み込み
            Do Until EOF(2)
                ' LineInput returns the line without its line break, so vbNewLine is appended
                ' again; a file holding "a" and "b" ends up as "a", a line break, "b" and a line
                ' break.
                bufprob = LineInput(2)
                TextBox3.Text += bufprob & vbNewLine
            Loop
            ' オープンしたファイルを閉じる
            FileClose(2)
        End If

        ' テキストボックスの中に問題２のファイルを読込む
        If Dir(prob2) = Nothing Then
            MsgBox("伝えたいこと２のファイルが見つかりません。", MsgBoxStyle.Exclamation)
        Else
            TextBox4.Clear()
            ' Same line-by-line read for TextBox4, under file number 4.
            FileOpen(4, prob2, OpenMode.Input)

            '１行単位の読み込み
            Do Until EOF(4)
                bufprob = LineInput(4)
                TextBox4.Text += bufprob & vbNewLine
            Loop
            ' オープンしたファイルを閉じる
            FileClose(4)
        End If

        ' テキストボックスの中に問題３のファイルを読み込む
        If Dir(prob3) = Nothing Then
            MsgBox("伝えたいこと３のファイルが見つかりません。", MsgBoxStyle.Exclamation)
        Else
            TextBox5.Clear()
            ' Same read for TextBox5, under file number 6.
            FileOpen(6, prob3, OpenMode.Input)

            '１行単位の読み込み
            Do Until EOF(6)
                bufprob = LineInput(6)
                TextBox5.Text += bufprob & vbNewLine
            Loop
            ' オープンしたファイルを閉じる
            FileClose(6)
        End If

        ' テキストボックスの中に問題４のファイルを読込む
        If Dir(prob4) = Nothing Then
            MsgBox("伝えたいこと４のファイルが見つかりません。", MsgBoxStyle.Exclamation)
        Else
            TextBox6.Clear()
            ' Same read for TextBox6, under file number 8.
            FileOpen(8, prob4, OpenMode.Input)

            '１行単位の読み込み
            Do Until EOF(8)
                bufprob = LineInput(8)
                TextBox6.Text += bufprob & vbNewLine
            Loop
            ' オープンしたファイルを閉じる
            FileClose(8)
        End If

        ' テキストボックスの中に問題５のファイルを読込む
        If Dir(prob5) = Nothing Then
            MsgBox("伝えたいこと５のファイルが見つかりません。", MsgBoxStyle.Exclamation)
        Else
            TextBox7.Clear()
            ' Same read for TextBox7, under file number 10.
            FileOpen(10, prob5, OpenMode.Input)

            '１行単位の読み込み
            Do Until EOF(10)
                bufprob = LineInput(10)
                TextBox7.Text += bufprob & vbNewLine
            Loop
            ' オープンしたファイルを閉じる
            FileClose(10)
        End If

        ' テキストボックスの中に問題６のファイルを読込む
        If Dir(prob6) = Nothing Then
            MsgBox("伝えたいこと６のファイルが見つかりません。", MsgBoxStyle.Exclamation)
        Else
            TextBox8.Clear()
            ' Last of the six reads, for TextBox8 under file number 12.
            FileOpen(12, prob6, OpenMode.Input)

            ' 1行単位の読込
            Do Until EOF(12)
                bufprob = LineInput(12)
                TextBox8.Text += bufprob & vbNewLine
            Loop
            ' オープンしたファイルを閉じる
            FileClose(12)
        End If

    End Sub

   ''' <summary>
   ''' Reloads the whole page from the group folder: each problem text and then its image in turn
   ''' (probrem1 then image1, up to 6), then the two messages. Each part is checked with Dir on its
   ''' own, so a missing file gives a warning and leaves that box as it was while the rest still
   ''' load.
   ''' </summary>
   Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
       ' 書き込みをもう一度読込む
       Dim prob1 As String
        Dim prob2 As String
        Dim prob3 As String
        Dim prob4 As String
        Dim prob5 As String
        Dim prob6 As String
        Dim buffer1 As String
        Dim buffer2 As String
        Dim buffer3 As String
        Dim buffer4 As String
        Dim buffer5 As String
        Dim buffer6 As String
        Dim buffer7 As String
        Dim buffer8 As String
        Dim saveName As String

      saveName = TextBox13.Text
      prob1 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem1.txt")
      prob2 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem2.txt")
      prob3 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem3.txt")
      prob4 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem4.txt")
      prob5 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem5.txt")
      prob6 = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form3_probrem6.txt")

        ' Paths of the two message files that Button24, Button25 and Button30 write.
        Dim mess1 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_message1.txt")
        Dim mess2 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_message2.txt")
        ' These are used only for the Dir checks; the FileStreams below build the same paths again
        ' in mixed case, which name the same files because Windows ignores case.
        Dim image1 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_image1.jpg")
        Dim image2 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_image2.jpg")
        Dim image3 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_image3.jpg")
        Dim image4 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_image4.jpg")
        Dim image5 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_image5.jpg")
        Dim image6 As String = LCase("C:\PresentationPlanner\Data\" + saveName + "\Form5_image6.jpg")

        ' テキストボックスにグループ名が未設定なら、警告メッセージを表示する。
        If TextBox13.Text = vbNullString Then
            ' An empty TextBox13 stops here before any path is tried, so no file warnings appear;
            ' vbNullString compares equal to "" in VB.
            MessageBox.Show("グループの名前は何ですか？" + vbCrLf + "グループ名を入れてからもう一度やり直しましょう。" + vbCrLf + "登録がまだのときはメニューページに戻って登録しましょう。", "メッセージ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' テキストボックス３に、問題１のファイルを読込む
            If Dir(prob1) = Nothing Then
                MsgBox("問題１のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                TextBox3.Clear()
                ' Odd file numbers 1 to 11 go to the six problem files, then 13 and 14 go to the
                ' messages, each closed before the next opens.
                FileOpen(1, prob1, OpenMode.Input)

                ' 1行単位の読込
                Do Until EOF(1)
                    buffer1 = LineInput(1)
                    TextBox3.Text &= buffer1 + vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(1)
            End If

            ' ピクチャボックスに画像をセットする
            ' ファイルがあるかどうか
            If Dir(image1) = Nothing Then
                MsgBox("材料１のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' 画像を読込む
                Dim fileStream As FileStream = New FileStream _
                    ("C:\PresentationPlanner\Data\" + saveName + "\Form5_image1.jpg", FileMode.Open, FileAccess.ReadWrite)
                ' The FileStream above asks for ReadWrite access, so a read-only or locked image
                ' file makes the open throw. The box gets a copy, because an image read from a
                ' stream needs that stream open for as long as it is drawn or saved.
                PictureBox9.Image = New Bitmap(Image.FromStream(fileStream))
                ' Closing right after the copy releases the JPEG, so a later paste or Button30 can
                ' overwrite Form5_image1.jpg.
                fileStream.Close()

            End If

            ' テキストボックス４に、問題２のファイルを読込む
            If Dir(prob2) = Nothing Then
                MsgBox("問題２のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                TextBox4.Clear()
                FileOpen(3, prob2, OpenMode.Input)

                ' 1行単位の読込
                Do Until EOF(3)
                    buffer2 = LineInput(3)
                    '実際の値をテキストボックスに反映
                    TextBox4.Text &= buffer2 + vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(3)
            End If

            ' ピクチャボックスに画像をセットする
            ' ファイルがあるかどうか
            If Dir(image2) = Nothing Then
                MsgBox("材料２のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' 画像を読込む
                Dim fileStream As FileStream = New FileStream _
                    ("C:\PresentationPlanner\Data\" + saveName + "\Form5_image2.jpg", FileMode.Open, FileAccess.ReadWrite)
                ' Same stream-and-copy load as for image1, filling PictureBox10 from
                ' Form5_image2.jpg.
                PictureBox10.Image = New Bitmap(Image.FromStream(fileStream))
                fileStream.Close()
            End If

            ' テキストボックス５に、問題３のファイルを読込む
            If Dir(prob3) = Nothing Then
                MsgBox("問題３のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                TextBox5.Clear()
                FileOpen(5, prob3, OpenMode.Input)

                ' 1行単位の読込
                Do Until EOF(5)
                    buffer3 = LineInput(5)
                    '実際の値をテキストボックス５に反映
                    TextBox5.Text &= buffer3 + vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(5)
            End If

            ' ピクチャボックスに画像をセットする
            ' ファイルがあるかどうか
            If Dir(image3) = Nothing Then
                MsgBox("材料３のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' 画像を読込む
                Dim fileStream As FileStream = New FileStream _
                    ("C:\PresentationPlanner\Data\" + saveName + "\Form5_image3.jpg", FileMode.Open, FileAccess.ReadWrite)
                ' Fills PictureBox11 from Form5_image3.jpg the same way.
                PictureBox11.Image = New Bitmap(Image.FromStream(fileStream))
                fileStream.Close()
            End If

            ' テキストボックス６に、問題４のファイルを読込む
            If Dir(prob4) = Nothing Then
                MsgBox("問題４のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                TextBox6.Clear()
                FileOpen(7, prob4, OpenMode.Input)

                ' 1行単位の読込
                Do Until EOF(7)
                    buffer4 = LineInput(7)
                    '実際の値をテキストボックス６に反映
                    TextBox6.Text &= buffer4 + vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(7)
            End If

            ' ピクチャボックスに画像をセットする
            ' ファイルがあるかどうか
            If Dir(image4) = Nothing Then
                MsgBox("材料４のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' 画像を読込む
                Dim fileStream As FileStream = New FileStream _
                    ("C:\PresentationPlanner\Data\" + saveName + "\Form5_image4.jpg", FileMode.Open, FileAccess.ReadWrite)
                ' Fills PictureBox12 from Form5_image4.jpg the same way.
                PictureBox12.Image = New Bitmap(Image.FromStream(fileStream))
                fileStream.Close()
            End If

            ' テキストボックス７に、問題５のファイルを読込む
            If Dir(prob5) = Nothing Then
                MsgBox("問題５のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                TextBox7.Clear()
                FileOpen(9, prob5, OpenMode.Input)

                ' 1行単位の読込
                Do Until EOF(9)
                    buffer5 = LineInput(9)
                    '実際の値をテキストボックス７に反映
                    TextBox7.Text &= buffer5 + vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(9)
            End If

            ' ピクチャボックスに画像をセットする
            ' ファイルがあるかどうか
            If Dir(image5) = Nothing Then
                MsgBox("材料５のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' 画像を読込む
                Dim fileStream As FileStream = New FileStream _
                    ("C:\PresentationPlanner\Data\" + saveName + "\Form5_image5.jpg", FileMode.Open, FileAccess.ReadWrite)
                ' Fills PictureBox13 from Form5_image5.jpg the same way.
                PictureBox13.Image = New Bitmap(Image.FromStream(fileStream))
                fileStream.Close()
            End If

            ' テキストボックス８に、問題６のファイルを読込む
            If Dir(prob6) = Nothing Then
                MsgBox("問題６のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                TextBox8.Clear()
                FileOpen(11, prob6, OpenMode.Input)

                ' 1行単位の読込
                Do Until EOF(11)
                    buffer6 = LineInput(11)
                    '実際の値をテキストボックス８に反映
                    TextBox8.Text &= buffer6 + vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(11)
            End If

            ' ピクチャボックスに画像をセットする
            ' ファイルがあるかどうか
            If Dir(image6) = Nothing Then
                MsgBox("材料６のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' 画像を読込む
                Dim fileStream As FileStream = New FileStream _
                    ("C:\PresentationPlanner\Data\" + saveName + "\Form5_image6.jpg", FileMode.Open, FileAccess.ReadWrite)
                ' Fills PictureBox14 from Form5_image6.jpg, the last image.
                PictureBox14.Image = New Bitmap(Image.FromStream(fileStream))
                fileStream.Close()
            End If

            ' はじめのファイルの読み込み
            If Dir(mess1) = Nothing Then
                MsgBox("「書き出し」のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' ファイルがある時は、テキストボックス１にファイルを読み込む
                '実際の値をテキストボックス1に反映
                TextBox1.Text = ""
                ' Like TextBox3 to TextBox8, TextBox1 and TextBox2 are emptied first, so they
                ' reload by replacement.
                FileOpen(13, mess1, OpenMode.Input)

                '１行づつ読み込み
                Do Until EOF(13)
                    buffer7 = LineInput(13)
                    '１行づつデータ読み込み
                    TextBox1.Text += buffer7 & vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(13)
            End If

            ' おわりのファイルの読み込み
            If Dir(mess2) = Nothing Then
                MsgBox("「まとめ」のファイルが見つかりません。", MsgBoxStyle.Exclamation)
            Else
                ' ファイルがある時は、テキストボックス２にファイルを読み込む
                '実際の値をテキストボックス2に反映
                TextBox2.Text = ""
                ' File number 14 is the last one used here; TextBox2 then holds Form5_message2.txt
                ' line by line.
                FileOpen(14, mess2, OpenMode.Input)

                '１行づつ読み込み
                Do Until EOF(14)
                    buffer8 = LineInput(14)
                    '１行づつデータ読み込み
                    TextBox2.Text += buffer8 & vbNewLine
                Loop
                ' オープンしたファイルを閉じる
                FileClose(14)
            End If
        End If
    End Sub

   ' フォームのデスクトップ上での描画内容を取り込む
        Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, _
    ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
    ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    ''' <summary>
    ''' Copies the form's current on-screen client area into memoryImage5 for Button28 to print.
    ''' </summary>
    Private Sub CaptureScreen()
        ' CreateGraphics draws on the form's client area, so its device context is the BitBlt
        ' source, and its resolution is given to the new bitmap below.
        Dim g As Graphics = Me.CreateGraphics()
        ' A new bitmap replaces the previous capture, which is disposed, each time. It is sized
        ' from Me.Size, the outer form, which is at least as large as the client area copied
        ' below; a 1016 x 713 client area fits inside it.
        If memoryImage5 IsNot Nothing Then memoryImage5.Dispose()
        memoryImage5 = New Bitmap(Me.Size.Width, Me.Size.Height, g)
        ' memoryGraphics draws into memoryImage5 and supplies the destination device context.
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage5)
        ' GetHdc locks each Graphics for GDI use until ReleaseHdc, so no GDI+ drawing may happen
        ' on them in between.
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()

        ' SourceCopy is the GDI SRCCOPY raster operation, a plain pixel copy from dc1 to the
        ' top-left corner of the bitmap.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)

        ' Both contexts are released before their Graphics are disposed, as GetHdc requires;
        ' memoryImage5 itself stays alive for printing.
        g.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        g.Dispose()
        memoryGraphics.Dispose()
    End Sub

   ''' <summary>
   ''' Prints a snapshot of this form: capture first, then page setup, then one printed page.
   ''' </summary>
   Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
      ' 画面を印刷
        Dim pd As PrintDocument
      Dim pdialog As PageSetupDialog
      ' Capturing before PageSetupDialog opens keeps the dialog out of the picture, and the
      ' snapshot shows the boxes as they are at the click.
      Call CaptureScreen()

      pd = New PrintDocument
      ' Each click makes a fresh PrintDocument; PrintDocument1_PrintPage is attached here by hand
      ' because otherwise it is wired only to the designer's PrintDocument1.
      AddHandler pd.PrintPage, New PrintPageEventHandler(AddressOf Me.PrintDocument1_PrintPage)

      pdialog = New PageSetupDialog
      ' Binding the document makes the paper and margins chosen in the dialog go into pd's default
      ' page settings.
      pdialog.Document = pd

      ' Cancel skips printing; the capture stays in memoryImage5 until the next CaptureScreen
      ' replaces it.
      If pdialog.ShowDialog() = DialogResult.OK Then
         pd.Print()
      End If
   End Sub
   Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
       ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
       Handles PrintDocument1.PrintPage
      ' Draws the capture at the origin of the page graphics with no scaling, so its printed size
      ' comes from its pixel count and resolution; for example, 960 pixels at 96 DPI come out 10
      ' inches wide. memoryImage5 must be filled first, which Button28 does.
      e.Graphics.DrawImage(memoryImage5, 0, 0)
      ' The whole capture goes on a single page, and nothing further is printed.
      e.HasMorePages = False
   End Sub

    ''' <summary>
    ''' Gives all six boxes the placeholder picture so that none is empty when the page opens;
    ''' Button27 later replaces those whose Form5_imageN.jpg exists.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      ' ピクチャーボックスの画像を設定する
      PictureBox9.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
      PictureBox10.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
      PictureBox11.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
      PictureBox12.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
      PictureBox13.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
      PictureBox14.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")

        End Sub

    ''' <summary>
    ''' For each box, writes the shown picture to Form5_image1.jpg to Form5_image6.jpg in the group
    ''' folder, first loading the placeholder into any box left empty; both branches save to the
    ''' same path.
    ''' </summary>
    Private Sub Button29_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '画像のセーブ
        Dim saveName As String
        saveName = TextBox13.Text
        ' An empty box is refilled with the placeholder before saving, so the file written for it
        ' holds the placeholder picture.
        If PictureBox9.Image Is Nothing Then
            PictureBox9.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
            PictureBox9.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image1.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Else
            PictureBox9.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image1.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End If


        If PictureBox10.Image Is Nothing Then
            PictureBox10.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
            PictureBox10.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image2.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Else
            PictureBox10.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image2.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End If


        If PictureBox11.Image Is Nothing Then
            PictureBox11.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
            PictureBox11.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image3.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Else
            PictureBox11.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image3.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End If

        If PictureBox12.Image Is Nothing Then
            PictureBox12.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
            PictureBox12.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image4.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Else
            PictureBox12.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image4.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End If

        If PictureBox13.Image Is Nothing Then
            PictureBox13.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
            PictureBox13.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image5.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Else
            PictureBox13.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image5.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End If

        If PictureBox14.Image Is Nothing Then
            PictureBox14.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
            PictureBox14.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image6.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Else
            PictureBox14.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image6.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End If

    End Sub

    ''' <summary>
    ''' Saves everything after one confirmation: each image is copied from Form5_imageN.jpg to
    ''' Form6_imageN.jpg, then both messages are written.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' 画像と文章のファイル保存
        '確認ダイアログを表示する
        Dim result As DialogResult = MessageBox.Show("保存します。" & vbCrLf & "よろしいですか？", "メッセージ", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        'ＯＫボタンがクリックされたとき、ファイルに書き込む
        If result = DialogResult.OK Then
            ' TextBox13 names the folder for all twelve image paths and both text files.
            Dim saveName As String
            saveName = TextBox13.Text

            ' PictureBox9の画像（Form5_image1）をForm6用にコピーする
            ' 画像がない場合は「no image」の画像を使う
            Try
                ' Because Load gives every box the placeholder, Image is Nothing here only after
                ' the matching clear button was pressed. Otherwise the copy below takes the JPEG
                ' file on disk, not the picture now shown. So Form6_image1.jpg gets whatever was
                ' last pasted, and if nothing was ever pasted the copy throws and the Catch runs.
                If PictureBox9.Image Is Nothing Then
                    PictureBox9.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
                    PictureBox9.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image1.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                'コピー先に同一ファイルがあっても、上書きする
                System.IO.File.Copy("C:\PresentationPlanner\Data\" + saveName + "\Form5_image1.jpg", _
                                    "C:\PresentationPlanner\Data\" + saveName + "\Form6_image1.jpg", True)
            Catch
                ' Each image has its own Try, so a failure shows only that image's warning, and
                ' the remaining images and the text files are still handled.
                MsgBox("画像１を保存できませんでした。", MsgBoxStyle.Exclamation)
            End Try
            ' PictureBox10の画像（Form5_image2）をForm6用にコピーする
            Try
                If PictureBox10.Image Is Nothing Then
                    PictureBox10.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
                    PictureBox10.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image2.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                'コピー先に同一ファイルがあっても、上書きする
                System.IO.File.Copy("C:\PresentationPlanner\Data\" + saveName + "\Form5_image2.jpg", _
                                    "C:\PresentationPlanner\Data\" + saveName + "\Form6_image2.jpg", True)
            Catch
                MsgBox("画像２を保存できませんでした。", MsgBoxStyle.Exclamation)
            End Try

            ' PictureBox11の画像（Form5_image3）をForm6用にコピーする
            Try
                ' When the box is empty, the placeholder is written as Form5_image3.jpg and copied
                ' to Form6_image3.jpg. All six images follow the same pattern.
                If PictureBox11.Image Is Nothing Then
                    PictureBox11.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
                    PictureBox11.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image3.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                'コピー先に同一ファイルがあっても、上書きする。
                System.IO.File.Copy("C:\PresentationPlanner\Data\" + saveName + "\Form5_image3.jpg", _
                                    "C:\PresentationPlanner\Data\" + saveName + "\Form6_image3.jpg", True)
            Catch
                MsgBox("画像３を保存できませんでした。", MsgBoxStyle.Exclamation)
            End Try

            ' PictureBox12の画像（Form5_image4）をForm6用にコピーする
            Try
                If PictureBox12.Image Is Nothing Then
                    PictureBox12.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
                    PictureBox12.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image4.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                'コピー先に同一ファイルがあっても、上書きする
                System.IO.File.Copy("C:\PresentationPlanner\Data\" + saveName + "\Form5_image4.jpg", _
                                    "C:\PresentationPlanner\Data\" + saveName + "\Form6_image4.jpg", True)
            Catch
                MsgBox("画像４を保存できませんでした。", MsgBoxStyle.Exclamation)
            End Try

            ' PictureBox13の画像（Form5_image5）をForm6用にコピーする
            Try
                If PictureBox13.Image Is Nothing Then
                    PictureBox13.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
                    PictureBox13.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image5.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                'コピー先に同一ファイルがあっても、上書きする
                System.IO.File.Copy("C:\PresentationPlanner\Data\" + saveName + "\Form5_image5.jpg", _
                                    "C:\PresentationPlanner\Data\" + saveName + "\Form6_image5.jpg", True)
            Catch
                MsgBox("画像５を保存できませんでした。", MsgBoxStyle.Exclamation)
            End Try

            ' PictureBox14の画像（Form5_image6）をForm6用にコピーする
            Try
                If PictureBox14.Image Is Nothing Then
                    PictureBox14.Image = Image.FromFile("C:\PresentationPlanner\Program\Photo\no image.jpg")
                    PictureBox14.Image.Save("C:\PresentationPlanner\Data\" + saveName + "\Form5_image6.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                'コピー先に同一ファイルがあっても、上書きする
                System.IO.File.Copy("C:\PresentationPlanner\Data\" + saveName + "\Form5_image6.jpg", _
                                    "C:\PresentationPlanner\Data\" + saveName + "\Form6_image6.jpg", True)
            Catch
                MsgBox("画像６を保存できませんでした。", MsgBoxStyle.Exclamation)
            End Try

            ' テキストボックス1、2の文字列をファイルに書き込む
            Dim file1 As New System.IO.StreamWriter _
                ("C:\PresentationPlanner\Data\" + saveName + "\Form5_message1.txt", False, System.Text.Encoding.Default)
            ' This is the same write as Button25 and then Button24: each message file is rewritten
            ' in full, with a line break after the text.
            file1.WriteLine(TextBox1.Text)
            file1.Close()

            Dim file2 As New System.IO.StreamWriter _
                ("C:\PresentationPlanner\Data\" + saveName + "\Form5_message2.txt", False, System.Text.Encoding.Default)
            file2.WriteLine(TextBox2.Text)
            file2.Close()

        End If
        ''オープンしたファイルを閉じる
        FileClose(1)
        FileClose(2)
    End Sub
End Class
