''' <summary>
''' Checks Form5's screen printing. One test captures the form, then renders the page through a
''' preview controller rather than a printer. Another counts the jobs in the CUPS queue named PDF
''' with lpstat, after Page Setup is cancelled and after it is confirmed.
''' </summary>
Public Class PrintTests

   ' The print jobs that the PDF queue has taken, finished or not.
   Private Shared Function Jobs() As Integer
      Dim info As New ProcessStartInfo("lpstat", "-W all -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True}
      Using lpstat As Process = Process.Start(info)
         ' lpstat prints one line per job; -W all counts completed jobs too, so the total only
         ' grows.
         Return lpstat.StandardOutput.ReadToEnd().Split(ChrW(10)).Count(Function(line) line <> "")
      End Using
   End Function

   <Fact>
   Sub ThePrintedPageHoldsTheCapturedFormAtItsOrigin()
      Run(Sub(f5)
             ' Pumping messages for a second lets the form paint before it is captured.
             Dim painted As Date = Now.AddSeconds(1)
             Do While Now < painted
                Application.DoEvents()
             Loop
             ' CaptureScreen is not public, so it is called through reflection.
             GetType(Form5).GetMethod("CaptureScreen", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f5, Nothing)
             ' The preview controller renders each page into an image in memory instead of sending
             ' it to a printer.
             Dim preview As New Printing.PreviewPrintController
             f5.PrintDocument1.PrintController = preview
             f5.PrintDocument1.Print()
             Dim page As Bitmap = CType(Assert.Single(preview.GetPreviewPageInfo()).Image, Bitmap)
             For Each part As Control In {f5.PictureBox1, f5.Button30, f5.Button28}
                ' A point 5 pixels inside each control, mapped to Form5's client coordinates; the
                ' page pixel at those same coordinates must show that control's back colour.
                Dim centre As Point = f5.PointToClient(part.PointToScreen(New Point(5, 5)))
                Assert.Equal(part.BackColor.ToArgb(), page.GetPixel(centre.X, centre.Y).ToArgb())
             Next
          End Sub)
   End Sub

   <Fact>
   Sub PrintScreenSendsOneJobAfterOKAndNoneAfterCancel()
      Dim before As Integer = Jobs()
      Run(Sub(f5)
             Dim cancelled As List(Of String) = Answer(DialogResult.Cancel)
             f5.Button28.PerformClick()
             ' Page Setup is the only dialog answered, and cancelling it sends no job.
             Assert.Equal({"Page Setup"}, cancelled)
             Assert.Equal(before, Jobs())
          End Sub)
      Run(Sub(f5)
             ' OK answers every dialog the print opens, and exactly one job is added.
             Answer(DialogResult.OK)
             f5.Button28.PerformClick()
             Assert.Equal(before + 1, Jobs())
          End Sub)
   End Sub

End Class
