<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: Program.Main shows Form5, and timers in the open window's
''' message loop take a test's steps and answer the dialogs that those steps open.
''' </summary>
Friend Module Screen

   ''' <summary>The group that tests/run lays out with stubs/drive-c.sh, and its real folder.</summary>
   Public Const Group As String = "Group1"
   Public Const Folder As String = "c:/presentationplanner/data/group1/"
   ''' <summary>The placeholder picture that stubs/drive-c.sh puts in the program's Photo folder.</summary>
   Public Const PlaceholderFile As String = "c:/presentationplanner/program/photo/no image.jpg"

   Private ReadOnly timers As New List(Of Timer)

   ''' <summary>
   ''' The files in the group's folder: those with lower-case names, as the other names that
   ''' stubs/drive-c.sh lays out are links to them.
   ''' </summary>
   Function FilesOfGroup() As String()
      Return Directory.GetFiles(Folder).Where(Function(file) Path.GetFileName(file) = LCase(Path.GetFileName(file))).ToArray()
   End Function

   ''' <summary>
   ''' Starts the program and takes steps on its Form5, which is closed after them if still
   ''' shown. Returns when Program.Main does.
   ''' </summary>
   Sub Run(ByVal steps As Action(Of Form5))
      WhenOpen(steps)
      Try
         Program.Main()
      Finally
         timers.ForEach(Sub(timer) timer.Dispose())
         timers.Clear()
      End Try
   End Sub

   ''' <summary>Takes steps on the first shown form of type T, then closes it if still shown.</summary>
   Sub WhenOpen(Of T As Form)(ByVal steps As Action(Of T))
      Dim taken As Boolean = False
      Every(Sub()
               Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
               If taken OrElse form Is Nothing Then Return
               taken = True
               Try
                  steps(form)
               Finally
                  If form.Visible Then form.Close()
               End Try
            End Sub)
   End Sub

   ''' <summary>
   ''' Answers every message box and common dialog that opens with result; the list that it
   ''' returns fills with their texts.
   ''' </summary>
   Function Answer(ByVal result As DialogResult) As List(Of String)
      Dim texts As New List(Of String)
      Every(Sub()
               For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                  If box.DialogResult <> DialogResult.None Then Continue For
                  Dim text As Reflection.FieldInfo = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                  If text IsNot Nothing Then
                     texts.Add(CStr(text.GetValue(box)))
                  ElseIf box.GetType().Name = "DialogForm" Then
                     texts.Add(box.Text)
                  Else
                     Continue For
                  End If
                  box.DialogResult = result
               Next
            End Sub)
      Return texts
   End Function

   Private Sub Every(ByVal action As Action)
      Dim timer As New Timer With {.Interval = 50}
      AddHandler timer.Tick, Sub() action()
      timers.Add(timer)
      timer.Start()
   End Sub

   ''' <summary>Form5's six picture slots, PictureBox9 to PictureBox14.</summary>
   Function Slots(ByVal f5 As Form5) As PictureBox()
      Return {f5.PictureBox9, f5.PictureBox10, f5.PictureBox11, f5.PictureBox12, f5.PictureBox13, f5.PictureBox14}
   End Function

   ''' <summary>Saves a blank picture of the given size in the given format.</summary>
   Sub SavePicture(ByVal file As String, ByVal size As Size, ByVal format As Imaging.ImageFormat)
      Using picture As New Bitmap(size.Width, size.Height)
         picture.Save(file, format)
      End Using
   End Sub

   ''' <summary>The size of the picture in a file.</summary>
   Function SizeOf(ByVal file As String) As Size
      Using picture As Image = Image.FromFile(file)
         Return picture.Size
      End Using
   End Function

End Module

''' <summary>Base of the tests that use the group's folder: each starts with the folder empty.</summary>
Public MustInherit Class GroupFolderTests

   Protected Sub New()
      Array.ForEach(FilesOfGroup(), AddressOf IO.File.Delete)
   End Sub

End Class
