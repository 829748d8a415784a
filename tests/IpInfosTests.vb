''' <summary>
''' Tests the public-address path. Each test points web requests at a local proxy that answers from
''' given location lines or with one fixed answer, opens a Lookup form, and checks the fields that a
''' run check or a load check fills.
''' </summary>
Public Class IpInfosTests
    <Fact>
    Public Sub RunCheckFillsIpInfosFromTheLookupSite()
        UseStandIn("127.|France|FR|Ile-de-France|Paris|Test ISP|48.8566|2.3522")
        Using form As New Lookup()
            form.RunCheckToolStripMenuItem.PerformClick()
            Assert.Equal({"127.0.0.1", "Ile-de-France", "Paris", "Test ISP", "France(FR)", "+33", "48.8566", "2.3522"},
                         {form.tbPublicIP.Text, form.tbRegion.Text, form.tbCity.Text, form.tbISP.Text,
                          form.lbCountry.Text, form.tbTelPrefix.Text, form.tbLatitude.Text, form.tbLongtitude.Text})
            Assert.NotNull(form.pbFlag.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub RunCheckReadsAPageThatDeclaresNoCharacterSet()
        ' The header names an empty character set, and the page holds only the markers around the
        ' address.
        UseOneAnswer("text/html; charset=", "My IP Country Name: <strong>My IP Address lookup</strong> for <b>198.51.100.7</b> show IP which is yours. IP Address Lookup Location")
        Using form As New Lookup()
            form.RunCheckToolStripMenuItem.PerformClick()
            Assert.Equal("198.51.100.7", form.tbPublicIP.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectionCheckShowsYesWhenTheProbeAnswers()
        ' No location lines are given, so only the connection probe matters, and any host answers
        ' it with 200.
        UseStandIn()
        Using form As New Lookup()
            form.Show()
            Assert.Equal("YES", form.lbinternet.Text)
            Assert.Equal(Color.LightGreen, form.lbinternet.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub UnknownCountryCodeAndUnknownPlaceAreNotResolved()
        UseStandIn("127.0.0.1|Nowhere|XX|Some Region|Some City|Some ISP|1|2")
        Using form As New Lookup()
            form.RunCheckToolStripMenuItem.PerformClick()
            Assert.Equal("Nowhere(XX)", form.lbCountry.Text)
            Assert.Equal("Not resolved!", form.tbTelPrefix.Text)
            UseStandIn("10.|Elsewhere|DE|Region|City|ISP|1|2")
            form.RunCheckToolStripMenuItem.PerformClick()
            Assert.Equal({"127.0.0.1", "Not Resolved!", "Not Resolved!", "Not Resolved!"},
                         {form.tbPublicIP.Text, form.tbCity.Text, form.tbRegion.Text, form.tbISP.Text})
        End Using
    End Sub
End Class
