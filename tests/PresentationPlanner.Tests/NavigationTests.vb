''' <summary>
''' Checks Form5 at start and its Next, Back and Exit buttons. Steps for Form6 or Form4 are
''' registered with WhenOpen before the click. Their timer then fires inside the child's modal loop
''' while Form5 is hidden. The click returns only after WhenOpen closes the child, and then Form5
''' must be shown again. Results taken inside the child's steps are carried out in variables and
''' checked after Run returns.
''' </summary>
Public Class NavigationTests

   <Fact>
   Sub StartShowsTheScenarioPageWithSixPlaceholdersAndNoGroupName()
      Dim placeholder As Size = SizeOf(PlaceholderFile)
      Run(Sub(f5)
             Assert.Equal("ステップ４　シナリオ", f5.Text)
             Assert.Equal("", f5.TextBox13.Text)
             Assert.All(Slots(f5), Sub(slot) Assert.Equal(placeholder, slot.Image.Size))
          End Sub)
   End Sub

   <Fact>
   Sub NextShowsStepFiveWithTheGroupNameAndTheSixPicturesInPlaceOfThisPageUntilItCloses()
      ' Filled inside the nested steps and checked only after Run has returned.
      Dim shown As Image() = Nothing, received As Image() = Nothing, name As String = Nothing
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             shown = Slots(f5).Select(Function(slot) slot.Image).ToArray()
             WhenOpen(Of Form6)(Sub(f6)
                                   Assert.True(f6.Modal)
                                   Assert.False(f5.Visible)
                                   name = f6.TextBox13.Text
                                   received = {f6.PictureBox3.Image, f6.PictureBox4.Image, f6.PictureBox5.Image, f6.PictureBox6.Image, f6.PictureBox7.Image, f6.PictureBox8.Image}
                                End Sub)
             ' Returns only after the WhenOpen steps have closed Form6.
             f5.Button2.PerformClick()
             Assert.True(f5.Visible)
          End Sub)
      Assert.Equal(Group, name)
      ' Images do not override Equals, so the arrays match only if Form6 received the very same
      ' Image objects that Form5's slots show.
      Assert.Equal(shown, received)
   End Sub

   <Fact>
   Sub BackShowsStepThreeWithTheGroupNameInPlaceOfThisPageUntilItCloses()
      Dim name As String = Nothing
      Run(Sub(f5)
             f5.TextBox13.Text = Group
             WhenOpen(Of Form4)(Sub(f4)
                                   Assert.True(f4.Modal)
                                   Assert.False(f5.Visible)
                                   name = f4.TextBox13.Text
                                End Sub)
             f5.Button1.PerformClick()
             Assert.True(f5.Visible)
          End Sub)
      Assert.Equal(Group, name)
   End Sub

   <Fact>
   Sub ExitClosesTheWindow()
      Run(Sub(f5)
             f5.Button3.PerformClick()
             ' Button3 closes Form5 itself, leaving no open form for Run to close.
             Assert.Empty(Application.OpenForms)
          End Sub)
   End Sub

End Class
