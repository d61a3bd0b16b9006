''' <summary>
''' Checks pasting from the X clipboard. Copy hands a file to xclip, as a PNG image or as plain
''' text. Clipboard then lists the targets and decodes the first image target. Pasting fills the
''' slot and writes the slot's form5_image file as JPEG. Text alone brings a message and no change.
''' </summary>
Public Class PasteTests
   Inherits GroupFolderTests

   ' Puts a file on the X clipboard, as text or under the given target; xclip goes on serving it.
   Private Shared Sub Copy(ByVal file As String, ByVal target As String)
      ' The target argument is either "-t" with a MIME type or empty, in which case xclip offers
      ' the file as text.
      Process.Start("xclip", "-selection clipboard -i " & target & " """ & file & """").WaitForExit()
   End Sub

   <Fact>
   Sub PasteShowsTheClipboardPictureInEachSlotAndSavesItAsJpeg()
      Dim picture As String = Path.Combine(Path.GetTempPath(), "paste.png")
      SavePicture(picture, New Size(40, 30), Imaging.ImageFormat.Png)
      ' Offering image/png gives Clipboard's TARGETS an image target to pick.
      Copy(picture, "-t image/png")
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             Dim buttons As Button() = {f5.Button9, f5.Button11, f5.Button13, f5.Button15, f5.Button17, f5.Button21}
             For n As Integer = 1 To 6
                buttons(n - 1).PerformClick()
                Assert.Equal(New Size(40, 30), Slots(f5)(n - 1).Image.Size)
                ' Using releases the file so later pastes can overwrite it.
                Using saved As Image = Image.FromFile(Folder & "form5_image" & n & ".jpg")
                   ' The source was PNG, so a JPEG format here shows the paste re-encodes rather
                   ' than copies.
                   Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, saved.RawFormat.Guid)
                   Assert.Equal(New Size(40, 30), saved.Size)
                End Using
             Next
          End Sub)
   End Sub

   <Fact>
   Sub PasteWithOnlyTextOnTheClipboardSaysSoAndChangesNothing()
      Dim text As String = Path.Combine(Path.GetTempPath(), "paste.txt")
      IO.File.WriteAllText(text, "文字だけ")
      ' With no target given, only text targets are offered, so no target starts with "image/".
      Copy(text, "")
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             Dim placeholder As Image = f5.PictureBox9.Image
             Dim texts As List(Of String) = Answer(DialogResult.OK)
             f5.Button9.PerformClick()
             Assert.Equal({"イメージがクリップボードにありません。"}, texts)
             ' The slot must still hold the same placeholder object, not a copy.
             Assert.Same(placeholder, f5.PictureBox9.Image)
          End Sub)
      Assert.Empty(FilesOfGroup())
   End Sub

End Class
