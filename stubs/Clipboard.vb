' Stand-in for the clipboard's picture. Mono's X11 clipboard carries no images, so this class asks
' the X clipboard through xclip (Debian's package) instead. It lies in the root namespace, so Form5's
' unqualified Clipboard finds it before System.Windows.Forms.Clipboard.
Friend Class Clipboard

   ''' <summary>
   ''' The picture on the X clipboard, as a Bitmap under DataFormats.Bitmap; an empty DataObject
   ''' when the clipboard offers no image target, for example when it holds only text.
   ''' </summary>
   Public Shared Function GetDataObject() As IDataObject
      Dim targets As String = New IO.StreamReader(Xclip("TARGETS")).ReadToEnd()
      For Each target As String In targets.Split(ChrW(10))
         If target.StartsWith("image/") Then
            Return New DataObject(DataFormats.Bitmap, New Bitmap(Xclip(target)))
         End If
      Next
      Return New DataObject
   End Function

   ' What the clipboard holds in the given target, as xclip prints it.
   Private Shared Function Xclip(ByVal target As String) As IO.MemoryStream
      Dim info As New ProcessStartInfo("xclip", "-selection clipboard -o -t " & target)
      info.UseShellExecute = False
      info.RedirectStandardOutput = True
      Dim output As New IO.MemoryStream
      Using xclipProcess As Process = Process.Start(info)
         xclipProcess.StandardOutput.BaseStream.CopyTo(output)
         xclipProcess.WaitForExit()
      End Using
      output.Position = 0
      Return output
   End Function

End Class
