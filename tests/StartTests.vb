''' <summary>
''' Covers opening the window with nothing behind the proxy, and the countdown timer that repeats
''' the connection check.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub WindowOpensAndLoadCheckShowsNoWithoutServer()
        UseNothing()
        Using form As New Lookup()
            form.Show()
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.Icon)
            Assert.Equal("NO", form.lbinternet.Text)
            Assert.Equal(Color.Red, form.lbinternet.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Timer2CountsDownAndChecksTheConnectionAtZero()
        UseNothing()
        Using form As New Lookup()
            form.Show()
            ' Stopping Timer2 leaves only the ticks called here through reflection, so the counter
            ' moves one second per call.
            form.Timer2.Stop()
            For seconds = 15 To 1 Step -1
                CallPrivate(form, "Timer2_Tick", form.Timer2, EventArgs.Empty)
                Assert.Equal($"Internet checking in {seconds} sec.", form.lbchecker.Text)
                Assert.True(form.lbchecker.Visible)
            Next
            Assert.Equal("?", form.lbinternet.Text)
            Assert.Equal(Color.Yellow, form.lbinternet.BackColor)
            ' Set beforehand so the tick at zero can be seen resetting it to 0.
            form.ProgressBar1.Value = 50
            CallPrivate(form, "Timer2_Tick", form.Timer2, EventArgs.Empty)
            Assert.Equal("NO", form.lbinternet.Text)
            Assert.Equal(Color.Red, form.lbinternet.BackColor)
            Assert.Equal(0, form.ProgressBar1.Value)
            ' After a check, the countdown starts again from 16. The label is hidden on that tick
            ' and shown on the next.
            CallPrivate(form, "Timer2_Tick", form.Timer2, EventArgs.Empty)
            Assert.Equal("Internet checking in 16 sec.", form.lbchecker.Text)
            Assert.False(form.lbchecker.Visible)
            CallPrivate(form, "Timer2_Tick", form.Timer2, EventArgs.Empty)
            Assert.True(form.lbchecker.Visible)
        End Using
    End Sub
End Class
