''' <summary>
''' Drives the activation dialog through the WhileActivating hook, which runs inside the dialog when
''' it first shows while the session holds off its automatic skip. One test times how long the
''' dialog holds the user before its KryptonButton3 skip button appears. The other fills the five
''' symbol slots, clears them and then tries a wrong entry.
''' </summary>
Public Class ActivationTests

    <Fact>
    Sub DialogHoldsTheUserForAboutFifteenSecondsThenLetsHimSkip()
        RunProgram("/,C,D,E,F,G",
                   Sub(session)
                       session.WhileActivating =
                           Sub(dialog)
                               ' Waiting for a narrow bar first makes the width sampled below a
                               ' starting value, so its growth over the next second can be seen.
                               session.WaitFor(Function() dialog.PictureBox6.Width < 150)
                               Dim opened = DateTime.Now
                               Dim width = dialog.PictureBox6.Width
                               session.WaitFor(Function() DateTime.Now > opened.AddSeconds(1))
                               Assert.True(dialog.PictureBox6.Width > width)
                               dialog.Close()
                               Assert.True(dialog.Visible)
                               ' This wait has the default 40 seconds of WaitFor, so the test
                               ' accepts a hold of at least 12 seconds and at most about 41.
                               session.WaitFor(Function() dialog.KryptonButton3.Visible)
                               Assert.True(DateTime.Now > opened.AddSeconds(12))
                               Assert.False(dialog.PictureBox6.Visible)
                           End Sub
                       Dim main = session.Start()
                       main.KryptonCheckButton1.PerformClick()
                       Assert.True(main.KryptonButton4.Visible)
                       main.KryptonButton4.PerformClick()
                       ' One skip comes from Start and one from the dialog that KryptonButton4
                       ' opens. Asserting with no wait relies on the click returning only once
                       ' that dialog has been skipped.
                       Assert.Equal(2, session.Skips)
                   End Sub)
    End Sub

    <Fact>
    Sub SymbolsFillFiveSlotsAndAWrongEntryIsRefused()
        RunProgram("/,C,D,E,F,G",
                   Sub(session)
                       session.WhileActivating =
                           Sub(dialog)
                               ' Six clicks meet five slots, with KryptonButton4 twice, so slots 1
                               ' and 3 share its image and the sixth click leaves slot 4 holding
                               ' KryptonButton5's image.
                               Dim symbols = {dialog.KryptonButton9, dialog.KryptonButton4, dialog.KryptonButton7, dialog.KryptonButton4, dialog.KryptonButton5, dialog.KryptonButton6}
                               Dim slots = {dialog.PictureBox1, dialog.PictureBox2, dialog.PictureBox3, dialog.PictureBox4, dialog.PictureBox5}
                               For Each symbol In symbols
                                   symbol.PerformClick()
                               Next
                               For i = 0 To 4
                                   Assert.Same(symbols(i).Values.Image, slots(i).Image)
                               Next
                               dialog.označeníprogramu.Text = "1234-5678-9012"
                               dialog.KryptonButton1.PerformClick()
                               Assert.All(slots, Sub(slot) Assert.Null(slot.Image))
                               ' Dashes and spaces are ignored, so the box counts as cleared when
                               ' only separators remain.
                               Assert.Equal("", dialog.označeníprogramu.Text.Replace("-", "").Trim())

                               dialog.označeníprogramu.Text = "1234-5678-9012"
                               For Each symbol In symbols
                                   symbol.PerformClick()
                               Next
                               dialog.KryptonButton2.PerformClick()
                               Assert.Equal("Zadané údaje nejsou správné. Zkuste to prosím znovu", session.Messages.Last())
                               Assert.True(dialog.Visible)
                           End Sub
                       session.Start()
                   End Sub)
    End Sub

End Class
