''' <summary>
''' Checks the uptime text that a run check shows.
''' </summary>
Public Class UptimeTests
    <Fact>
    Public Sub RunCheckShowsTheWholeUnitsOfTheUptime()
        UseNothing()
        Using form As New Lookup()
            Dim before = Environment.TickCount
            form.RunCheckToolStripMenuItem.PerformClick()
            Dim after = Environment.TickCount
            ' Formats every millisecond count from before to after the click, so the label must
            ' match the uptime at some instant during it.
            Dim readings = Enumerable.Range(before, after - before + 1).Select(
                Function(ms) TimeSpan.FromMilliseconds(ms)).Select(
                Function(t) $"{t.Days} Day(s), {t.Hours}h, {t.Minutes}m, {t.Seconds}s")
            Assert.Contains(form.lbpcuptime.Text, readings)
        End Using
    End Sub
End Class
