''' <summary>
''' Writes wmi.txt beside the program, where the Wmi module reads its instances. It then checks the
''' BIOS, graphics and audio labels that a run check fills from those instances. The file's earlier
''' text is written back at the end.
''' </summary>
Public Class WmiTests
    <Fact>
    Public Sub RunCheckFillsBiosAudioAndGraphicsFromWmiThenTheDrives()
        Dim file = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wmi.txt")
        Dim kept = IO.File.ReadAllText(file)
        IO.File.WriteAllLines(file, {
            "Win32_BIOS|Name=Test BIOS|Manufacturer=Test Maker|SMBIOSBIOSVersion=2.5|SerialNumber=X-42",
            "Win32_VideoController|Caption=Test Video|AdapterRAM=268435456",
            "Win32_SoundDevice|Name=Test Sound|Manufacturer=Test Audio Maker"})
        UseNothing()
        Try
            Using form As New Lookup()
                form.RunCheckToolStripMenuItem.PerformClick()
                ' AdapterRAM 268435456 is 256×1024², hence "256.00 MB".
                Assert.Equal({"Test BIOS", "Test Maker", "2.5", "X-42", "Test Video", "256.00 MB", "Test Sound", "Test Audio Maker"},
                             {form.lbbiosname.Text, form.lbbiosmanufacturer.Text, form.lbbiosversion.Text, form.lbbiosnumber.Text,
                              form.lbGraphicname.Text, form.lbgraphicsize.Text, form.lbaudioname.Text, form.lbaudiomanufacturer.Text})
                Assert.NotEmpty(form.ListView1.Items)
                ' A BIOS with no serial number still lets audio, graphics and the drives be filled.
                IO.File.WriteAllLines(file, {
                    "Win32_BIOS|Name=Other BIOS|Manufacturer=Other Maker|SMBIOSBIOSVersion=3.0",
                    "Win32_VideoController|Caption=Other Video|AdapterRAM=1024",
                    "Win32_SoundDevice|Name=Other Sound|Manufacturer=Other Audio Maker"})
                ' Cleared so the next assertion shows that the second click filled the list again.
                form.ListView1.Items.Clear()
                form.RunCheckToolStripMenuItem.PerformClick()
                ' Each query reads the file anew, so the "Other" values show that the second click
                ' used the rewritten lines.
                Assert.Equal({"Other BIOS", "Other Video", "Other Sound"}, {form.lbbiosname.Text, form.lbGraphicname.Text, form.lbaudioname.Text})
                Assert.NotEmpty(form.ListView1.Items)
            End Using
        Finally
            IO.File.WriteAllText(file, kept)
        End Try
    End Sub
End Class
