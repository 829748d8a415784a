' Gathers network, hardware and operating-system details into the window's labels and list view
' when the run-check menu item is clicked. lookup downloads a web page, keeps a slice of it in
' lookupData and cuts a flag image path into flagLocation; every extraction helper reads those two
' fields, so lookup must fill them before publicIP, city, country and the other helpers run. The
' registry, WMI queries, drive enumeration and environment values fill the remaining labels.
' Separately, a timer counts down and calls checker, which animates the progress bar and then
' re-tests internet reachability. Most failures are swallowed, leaving labels unchanged or showing
' "Not Resolved!".
Imports System.Net
Imports System.IO
Imports System.Text

Public Class Lookup
    ''' <summary>
    ''' Holds the page text between the country-name marker and the lookup-location marker;
    ''' extractSubject searches only this slice, not the whole page.
    ''' </summary>
    Private lookupData As String
    ''' <summary>
    ''' Relative image path taken from lookupData; the first two letters of its third "/"-separated
    ''' segment serve as the country code in country and countryCode.
    ''' </summary>
    Private flagLocation As String
    ''' <summary>
    ''' Seconds left before the next internet check, decremented once per Timer2 tick; starting at
    ''' 16 makes the first tick display 15.
    ''' </summary>
    Private counter As Integer = 16
    Private Sub lookup()
        Try
            'get data
            Dim url As New Uri("http://www.find-ip-address.org/")
            ' GetResponse blocks the UI thread until the server answers, and throws on failures
            ' and HTTP error statuses, which the empty outer Catch absorbs so no label is updated.
            Dim request As HttpWebRequest = WebRequest.Create(url)
            Dim response As HttpWebResponse = request.GetResponse
            If response.StatusCode = HttpStatusCode.OK Then
                Dim receiveStream As Stream = response.GetResponseStream
                Dim readStream As StreamReader = Nothing
                ' With no declared charset the reader uses its default encoding detection;
                ' otherwise the server's charset name picks the decoder.
                If response.CharacterSet = Nothing Then
                    readStream = New StreamReader(receiveStream)
                Else
                    readStream = New StreamReader(receiveStream, Encoding.GetEncoding(response.CharacterSet))
                End If
                Dim data = readStream.ReadToEnd()
                response.Close()
                readStream.Close()
                Dim deb, fin As Integer
                Dim debText, finText As String
                debText = "My IP Country Name:"
                finText = "IP Address Lookup Location"
                deb = data.IndexOf(debText)
                fin = data.IndexOf(finText)
                ' Start = deb + debText.Length, length = fin - start; for example deb 100, marker
                ' length 19 and fin 500 give Substring(119, 381). If the end marker is absent, fin
                ' is -1, the length goes negative and Substring throws.
                lookupData = data.Substring(deb + debText.Length, fin - deb - debText.Length)
                ' Must follow the lookupData assignment, because extractSubject searches that
                ' field.
                flagLocation = extractSubject("</font>&nbsp;&nbsp;<img src='", "'><br><strong>My IP Country Continent<")
            End If
            'lookup informations
            tbPublicIP.Text = publicIP()
            tbLocalIP.Text = localIP()
            tbCity.Text = city()
            tbRegion.Text = region()
            tbISP.Text = isp()
            lbCountry.Text = country()
            tbTelPrefix.Text = phonePrefix(countryCode)
            tbLatitude.Text = latitude()
            tbLongtitude.Text = longtitude()
            ' The flag image address is the page's base address joined with the relative
            ' flagLocation.
            pbFlag.BackgroundImage = flag(url.ToString)
            pbFlag.SizeMode = PictureBoxSizeMode.StretchImage
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Returns the text between the first occurrence of left and the first occurrence of right in
    ''' lookupData; a missing left marker or any exception from the search or Substring gives
    ''' "Not Resolved!".
    ''' </summary>
    Private Function extractSubject(left As String, right As String)
        Try
            Dim d, f As Integer
            d = lookupData.IndexOf(left)
            ' Both markers are searched from the start of lookupData, so right must first occur
            ' after left. For example left at 10 with length 5 and right at 40 give Substring(15,
            ' 25); a right marker found earlier makes the length negative and lands in the Catch.
            f = lookupData.IndexOf(right)
            If d < 0 Then Return "Not Resolved!"
            Return lookupData.Substring(d + left.Length, f - d - left.Length)
        Catch
            Return "Not Resolved!"
        End Try
    End Function
    Private Function phonePrefix(ISOCode As String) As String
        ' Splitting on both CR and LF with RemoveEmptyEntries drops the empty pieces between them,
        ' leaving one entry per settings line.
        Dim lines() = My.Settings.phones.Split(vbCrLf.ToCharArray, StringSplitOptions.RemoveEmptyEntries)

        Dim result As String = "Not resolved!"
        Try
            For Each line As String In lines
                Dim code As String() = line.Split("|")
                ' The first line whose first "|" field equals the code wins, and its third field
                ' is returned. A line with fewer than three fields throws before result changes,
                ' so "Not resolved!" is returned.
                If code(0) = countryCode() Then
                    result = code(2)
                    Exit For
                End If
            Next
        Catch
        End Try
        Return result
    End Function
    Private Function publicIP() As String
        Return extractSubject(">My IP Address lookup</strong> for <b>", "</b> show IP which")
    End Function
    Function localIP() As String
        Try
            ' Returns the first entry of the host's address list; an empty list or a resolution
            ' failure yields "Not Resolved!".
            Dim ipHost As IPHostEntry = Dns.GetHostByName(Dns.GetHostName)
            Return ipHost.AddressList.GetValue(0).ToString
        Catch
            Return "Not Resolved!"
        End Try
    End Function
    Private Function latitude() As String
        Return extractSubject("My IP Address Latitude</b>: ", "<br><b>My IP Address Longtitude")
    End Function
    Private Function longtitude() As String
        Return extractSubject("My IP Address Longtitude</b>: ", "<br><br><strong>My ISP")
    End Function
    Private Function city() As String
        Return extractSubject("City</b>:&nbsp;&nbsp; <font color='#980000'>", "</font><br><b>My IP Address Latitude</b>")
    End Function
    Private Function region() As String
        ' Split("<")(0) drops any markup that follows the region name inside the span; "Not
        ' Resolved!" contains no "<" and passes through unchanged.
        Return extractSubject(")<br><br><strong>My IP Address Region</strong>: <font color='#980000'>", "</font><br><b>").Split("<")(0)
    End Function
    Private Function country() As String
        ' For a flagLocation such as "img/flags/de.gif" the third segment is "de.gif", Remove(2)
        ' keeps "de" and the result is "Name(DE)". Fewer than three segments throws here,
        ' uncaught, and ends lookup's label updates.
        Return (extractSubject(":&nbsp;&nbsp;<font color='#980000'> ", "</font>&nbsp;&nbsp;<img src='") + "(" + flagLocation.Split("/")(2).Remove(2).ToUpper + ")")
    End Function
    Private Function isp() As String
        Return extractSubject("Provider)</strong>:&nbsp;<font color='#980000'> ", "</font><br /")
    End Function
    Private Function countryCode() As String
        Dim cc As String
        Try
            ' Same derivation as in country; on any exception cc stays Nothing and is returned.
            cc = flagLocation.Split("/")(2).Remove(2).ToUpper
        Catch
        End Try
        Return cc
    End Function
    Private Function flag(ur As String) As Image
        Dim wc As WebClient = New WebClient
        Dim bytes As Byte() = wc.DownloadData(ur + flagLocation)
        wc.Dispose()
        Dim ms As MemoryStream = New MemoryStream(bytes)
        ' The MemoryStream is not closed because a GDI+ Image needs its source stream kept open
        ' for the image's lifetime.
        Return Image.FromStream(ms)
    End Function
    Private Sub driveInfo()
        Dim drives As ObjectModel.ReadOnlyCollection(Of IO.DriveInfo) = My.Computer.FileSystem.Drives
        Dim nr As Integer
        Dim item As ListViewItem
        Try
            ListView1.Items.Clear()
            nr = 0
            For Each dr As IO.DriveInfo In drives
                ' nr counts every drive, ready or not, so each row number matches the drive's
                ' position in the enumeration.
                nr += 1
                ' Ready drives read every property directly, and an exception there ends the whole
                ' loop through the outer Catch. Not-ready drives throw on properties such as
                ' VolumeLabel and TotalSize, so each is wrapped to add "..." and keep the columns
                ' aligned.
                If dr.IsReady = True Then
                    item = ListView1.Items.Add(nr.ToString)
                    item.SubItems.Add("Yes")
                    item.SubItems.Add(dr.Name.Replace("\", ""))
                    item.SubItems.Add(dr.DriveType.ToString)
                    item.SubItems.Add(dr.VolumeLabel.ToString)
                    item.SubItems.Add(dr.DriveFormat.ToString)
                    item.SubItems.Add(convertSize(dr.TotalSize.ToString))
                    item.SubItems.Add(convertSize(dr.TotalFreeSpace.ToString))
                Else
                    Try
                        item = ListView1.Items.Add(nr.ToString)
                    Catch
                        item = ListView1.Items.Add("...")
                    End Try
                    item.SubItems.Add("No")
                    Try
                        item.SubItems.Add(dr.Name.Replace("\", ""))
                    Catch
                        item.SubItems.Add("...")
                    End Try
                    Try
                        item.SubItems.Add(dr.DriveType.ToString)
                    Catch
                        item.SubItems.Add("...")
                    End Try
                    Try
                        item.SubItems.Add(dr.VolumeLabel.ToString)
                    Catch
                        item.SubItems.Add("...")
                    End Try
                    Try
                        item.SubItems.Add(dr.DriveFormat.ToString)
                    Catch
                        item.SubItems.Add("...")
                    End Try
                    Try
                        item.SubItems.Add(convertSize(dr.TotalSize.ToString))
                    Catch
                        item.SubItems.Add("...")
                    End Try
                    Try
                        item.SubItems.Add(convertSize(dr.TotalFreeSpace.ToString))
                    Catch
                        item.SubItems.Add("...")
                    End Try
                End If
            Next
        Catch
        End Try
    End Sub
    Private Function convertSize(size As String) As String
        Dim len As Single = CSng(size)
        Dim order As Integer = 0
        Dim sizes() As String = {"B", "KB", "MB", "GB", "TB", "PB"}
        ' Divides by 1024 while the quotient is at least 1. For example 5368709120 becomes
        ' 5242880, then 5120, then 5, with order 3, giving "5.00 GB". Values under 1024 stay in
        ' "B", and anything past PB gets "?".
        Do While (Fix(len / 1024)) > 0
            len = len / 1024
            order += 1
        Loop

        ' Adjust the format string to your preferences. For example "{0:0.#}{1}" would
        ' show a single decimal place, and no space.
        Return String.Format("{0:0.00} {1}", len, _
                            If(order < sizes.Length, sizes(order), "?"))

    End Function
    Private Sub getPCUptime()
        Dim sb As String = String.Empty
        ' TickCount is milliseconds since system start, split as whole days (86400000 ms), hours
        ' mod 24, minutes mod 60 and seconds mod 60. For example 90061000 ms gives "1 Day(s), 1h,
        ' 1m, 1s".
        sb += Math.Floor(Environment.TickCount / 86400000) & " Day(s), "
        sb += Math.Floor((Environment.TickCount / 3600000) Mod 24) & "h, "
        sb += Math.Floor((Environment.TickCount / 60000) Mod 60) & "m, "
        sb += Math.Floor((Environment.TickCount / 1000) Mod 60) & "s"
        lbpcuptime.Text = sb
    End Sub
    ''' <summary>
    ''' Any successful response counts as connected; any exception, including timeouts and HTTP
    ''' error statuses, returns False.
    ''' </summary>
    Public Function checkIConnection() As Boolean
        Dim fReq As WebRequest
        Dim fResp As WebResponse
        ' Try to find a web page.
        Dim url As New Uri("http://www.yahoo.com/")
        fReq = WebRequest.Create(url)
        Try
            ' Get the response. If it is successful,
            ' then the web page exists.
            fResp = fReq.GetResponse
            ' Close the response to free resources.
            fResp.Close()
            fReq = Nothing
            Return True
        Catch
            ' If an error occurs, the page does not exist.
            Return False
        End Try
    End Function
    Private Sub registryInfo()
        Dim reg As String
        Dim cpu As String
        Dim value As Object
        Try
            reg = "HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\SYSTEM\BIOS"
            ' GetValue returns Nothing for a missing value, and ToString then throws; the shared
            ' Catch means a failure here also skips the product-name label.
            lbpcmanufacturer.Text = My.Computer.Registry.GetValue(reg, "SystemManufacturer", Nothing).ToString
            lbpctype.Text = My.Computer.Registry.GetValue(reg, "SystemProductName", Nothing).ToString
        Catch
        End Try
        Try
            ' The presence of the Wow6432Node key is taken to mean a 64-bit OS.
            value = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node", False)
            If value Is Nothing Then
                lbosarchitecture.Text = "32 bit"
            Else
                lbosarchitecture.Text = "64 bit"
                value.Close()
            End If
        Catch ex As Exception
            lbosarchitecture.Text = "Not resolved!"
        End Try
        'cpu
        Try
            cpu = "HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\SYSTEM\CENTRALPROCESSOR\0"
            ' Replace removes runs of double spaces that pad the processor name.
            lbprocessorname.Text = My.Computer.Registry.GetValue(cpu, "ProcessorNameString", Nothing).ToString.Replace("  ", "")
            lbprocessormanufacturer.Text = My.Computer.Registry.GetValue(cpu, "VendorIdentifier", Nothing).ToString
            lbprocessoridentifier.Text = My.Computer.Registry.GetValue(cpu, "Identifier", Nothing).ToString
            lbprocessorspeed.Text = My.Computer.Registry.GetValue(cpu, "~MHz", Nothing).ToString + " ~MHz"
        Catch
        End Try
    End Sub
    Private Sub biosInfo()
        Dim obj
        Dim collection
        Dim temp
        Try
            ' Late-bound COM access to WMI; with several BIOS entries, the last one's values
            ' remain in the labels.
            obj = GetObject("winmgmts:{impersonationLevel=impersonate}!\\.\root\cimv2")
            collection = obj.ExecQuery("Select * from Win32_BIOS")
            For Each temp In collection
                lbbiosname.Text = temp.Name.ToString
                lbbiosmanufacturer.Text = temp.Manufacturer.ToString
                lbbiosversion.Text = temp.SMBIOSBIOSVersion.ToString
                ' A property that is Nothing throws on ToString and ends the loop, leaving the
                ' remaining labels unchanged.
                lbbiosnumber.Text = temp.SerialNumber.ToString
            Next
        Catch
        End Try
    End Sub
    Private Sub graphicsInfo()
        Try
            Dim obj = GetObject("winmgmts:{impersonationLevel=impersonate}!\\.\root\cimv2")
            Dim collection = obj.ExecQuery("Select * from Win32_VideoController")
            For Each temp In collection
                lbGraphicname.Text = temp.Caption.ToString
                ' AdapterRAM is a byte count formatted by convertSize; with several adapters, the
                ' last one wins.
                lbgraphicsize.Text = convertSize(temp.AdapterRAM.ToString)
            Next
        Catch
        End Try
    End Sub
    Private Sub audioInfo()
        Try
            Dim obj = GetObject("winmgmts:{impersonationLevel=impersonate}!\\.\root\cimv2")
            Dim collection = obj.ExecQuery("Select * from Win32_SoundDevice")
            For Each soundSource In collection
                ' With several sound devices, the labels end up showing the last one enumerated.
                lbaudioname.Text = soundSource.Name.ToString
                lbaudiomanufacturer.Text = soundSource.Manufacturer.ToString
            Next
        Catch
        End Try
    End Sub
    Private Sub computerInfo()
        lbpcname.Text = My.Computer.Name
        lbusername.Text = Environment.UserName
        lbosarchitecture.Text = Environment.OSVersion.Platform.ToString
        Dim inputLanguage As System.Windows.Forms.InputLanguage
        inputLanguage = System.Windows.Forms.InputLanguage.CurrentInputLanguage
        ' Shows the culture's two-letter language code in upper case, followed by the layout name
        ' in parentheses.
        lbkeyboard.Text = inputLanguage.Culture.TwoLetterISOLanguageName.ToUpper + "(" + inputLanguage.LayoutName + ")"
        lbosname.Text = "Windows"
        lbospath.Text = Environ("HOMEDRIVE") + "\"
        ' Shows only the build number of the OS version.
        lbosversion.Text = Environment.OSVersion.Version.Build
        lbossp.Text = Environment.OSVersion.ServicePack
        lbtimezone.Text = System.TimeZone.CurrentTimeZone.StandardName
        lbdisplay.Text = My.Computer.Screen.DeviceName
        ' Shows the screen resolution as width:height.
        lbscreenres.Text = My.Computer.Screen.Bounds.Size.Width.ToString + ":" + My.Computer.Screen.Bounds.Size.Height.ToString
        lbram.Text = convertSize(My.Computer.Info.TotalPhysicalMemory.ToString)
        lbvirtualmemory.Text = convertSize(My.Computer.Info.TotalVirtualMemory.ToString)
    End Sub

    Private Sub checker()
        Dim reading = 0
        ' Runs 101 passes with a 10 ms sleep each, blocking the UI thread for about a second;
        ' values 0 to 100 require ProgressBar1's Maximum to be at least 100.
        Do
            ProgressBar1.Value = reading
            System.Threading.Thread.Sleep(10)
            reading += 1
        Loop Until reading > 100
        If checkIConnection() = True Then
            lbinternet.Text = "YES"
            lbinternet.BackColor = System.Drawing.Color.LightGreen
        Else
            lbinternet.Text = "NO"
            lbinternet.BackColor = System.Drawing.Color.Red
        End If
        ' Resets the bar so the next countdown starts empty.
        ProgressBar1.Value = 0
    End Sub
    Private Sub RunCheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunCheckToolStripMenuItem.Click
        ' lookup runs first, and each later step fills its own labels independently of the scraped
        ' page.
        lookup()
        getPCUptime()
        computerInfo()
        ' Runs after computerInfo(), so its lbosarchitecture text replaces the platform name set
        ' there.
        registryInfo()
        biosInfo()
        audioInfo()
        graphicsInfo()
        driveInfo()
    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("Created by selneRo" & vbCrLf & "Contact: contact@example.com", "About", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Lookup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs once at startup and blocks the load until the request succeeds or fails.
        If checkIConnection() = True Then
            lbinternet.Text = "YES"
            lbinternet.BackColor = System.Drawing.Color.LightGreen
        Else
            lbinternet.Text = "NO"
            lbinternet.BackColor = System.Drawing.Color.Red
        End If
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Countdown cycle: at 1 the status turns yellow "?", and at 0 checker runs and counter is
        ' reset to 17. The hide test below then hides the label at 17 and 16, so the visible
        ' countdown restarts at 15.
        counter -= 1
        lbchecker.Text = "Internet checking in " + counter.ToString + " sec."
        If counter = 1 Then
            lbinternet.BackColor = Color.Yellow
            lbinternet.Text = "?"
        End If
        If counter = 0 Then
            checker()
            counter = 17
        End If
        If counter > 15 Then
            lbchecker.Hide()
        Else
            lbchecker.Show()
        End If
    End Sub
End Class
