''' <summary>
''' Checks what a run check shows about the machine against the same sources read in the test.
''' convertSize is called through reflection so that sizes match its formatting exactly. One test
''' writes registry values and removes them afterwards.
''' </summary>
Public Class RunCheckTests
    <Fact>
    Public Sub RunCheckShowsComputerInfo()
        UseNothing()
        Using form As New Lookup()
            form.RunCheckToolStripMenuItem.PerformClick()
            Dim screen = Windows.Forms.Screen.PrimaryScreen.Bounds
            Assert.Equal({Environment.MachineName, Environment.UserName, screen.Width & ":" & screen.Height,
                          CallPrivate(form, "convertSize", New Devices.ComputerInfo().TotalPhysicalMemory.ToString())},
                         {form.lbpcname.Text, form.lbusername.Text, form.lbscreenres.Text, form.lbram.Text})
        End Using
    End Sub

    <Fact>
    Public Sub RunCheckShowsPcAndProcessorFromTheRegistryAndTheOsArchitecture()
        Dim machine = Microsoft.Win32.Registry.LocalMachine
        ' Remembers whether HARDWARE existed, so the Finally block removes the tree only when the
        ' test created it.
        Dim hadHardware = machine.OpenSubKey("HARDWARE") IsNot Nothing
        UseNothing()
        Try
            Using bios = machine.CreateSubKey("HARDWARE\DESCRIPTION\SYSTEM\BIOS"),
                  cpu = machine.CreateSubKey("HARDWARE\DESCRIPTION\SYSTEM\CENTRALPROCESSOR\0")
                bios.SetValue("SystemManufacturer", "Test Maker")
                bios.SetValue("SystemProductName", "Test PC")
                ' The test expects this value to appear as "TestCPU 9000".
                cpu.SetValue("ProcessorNameString", "Test  CPU     9000")
                cpu.SetValue("VendorIdentifier", "TestVendor")
                cpu.SetValue("Identifier", "Family 6")
                cpu.SetValue("~MHz", 2400)
            End Using
            ' With Wow6432Node present, the expected architecture is "64 bit". Deleting the key
            ' before the second click makes it "32 bit".
            machine.CreateSubKey("SOFTWARE\Wow6432Node").Close()
            Using form As New Lookup()
                form.RunCheckToolStripMenuItem.PerformClick()
                Assert.Equal({"Test Maker", "Test PC", "TestCPU 9000", "TestVendor", "Family 6", "2400 ~MHz", "64 bit"},
                             {form.lbpcmanufacturer.Text, form.lbpctype.Text, form.lbprocessorname.Text, form.lbprocessormanufacturer.Text,
                              form.lbprocessoridentifier.Text, form.lbprocessorspeed.Text, form.lbosarchitecture.Text})
                machine.DeleteSubKey("SOFTWARE\Wow6432Node")
                form.RunCheckToolStripMenuItem.PerformClick()
                Assert.Equal("32 bit", form.lbosarchitecture.Text)
            End Using
        Finally
            ' False keeps this from throwing when the key was already deleted inside the Using
            ' block.
            machine.DeleteSubKey("SOFTWARE\Wow6432Node", False)
            If Not hadHardware Then machine.DeleteSubKeyTree("HARDWARE")
        End Try
    End Sub

    <Fact>
    Public Sub RunCheckListsEveryDriveWithEightColumns()
        UseNothing()
        Using form As New Lookup()
            form.RunCheckToolStripMenuItem.PerformClick()
            Dim drives = IO.DriveInfo.GetDrives()
            Assert.Equal(drives.Length, form.ListView1.Items.Count)
            For nr = 1 To drives.Length
                Dim row = form.ListView1.Items(nr - 1)
                Assert.Equal(8, row.SubItems.Count)
                Assert.Equal(nr.ToString(), row.Text)
                ' Only ready drives have a size to compare. For the others, just the row number
                ' and the column count are checked.
                If drives(nr - 1).IsReady Then
                    Assert.Equal("Yes", row.SubItems(1).Text)
                    Assert.Equal(CallPrivate(form, "convertSize", drives(nr - 1).TotalSize.ToString()), row.SubItems(6).Text)
                End If
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ConvertSizeDividesBy1024UpToPetabytes()
        Using form As New Lookup()
            ' 1536/1024 = 1.50 KB. 5368709120 is 5×1024³, so 5.00 GB. 1152921504606846976 is
            ' 1024⁶, one step past petabytes, where the expected unit is "?".
            Assert.Equal({"512.00 B", "1.50 KB", "5.00 GB", "1.00 ?"},
                         {"512", "1536", "5368709120", "1152921504606846976"}.Select(Function(size) CallPrivate(form, "convertSize", size)))
        End Using
    End Sub
End Class
