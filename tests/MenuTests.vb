''' <summary>
''' Exercises the menu items with every network request failing at once. The About item opens a
''' modal window, which a timer has to close so that the click returns.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub AboutShowsItsMessageBox()
        UseNothing()
        Using form As New Lookup(), closer As New Timer With {.Interval = 200}
            Dim title As String = Nothing
            AddHandler closer.Tick,
                Sub()
                    ' The timer ticks on the UI thread while the modal window runs. Closing that
                    ' window lets PerformClick return; without it the test would never finish.
                    For Each open As Form In Application.OpenForms
                        If TypeOf open IsNot Lookup Then
                            title = open.Text
                            closer.Stop()
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            form.Show()
            closer.Start()
            form.AboutToolStripMenuItem.PerformClick()
            Assert.Equal("About", title)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        UseNothing()
        Using form As New Lookup()
            form.Show()
            form.ExitToolStripMenuItem.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
