Imports ICSharpCode.SharpZipLib.Zip

''' <summary>
''' Tests Form1 by showing it and driving its controls and timers through the shared RunUntil
''' helper. One test checks the resource texts, one checks that ListBox1's selection steps and
''' wraps, and one runs the update inside a scratch folder. The update test compares the unpacked
''' files with the zip entries beside the test binaries, then restores the working directory and
''' deletes what it created.
''' </summary>
Public Class Form1Tests

    ' Lets the form's timers tick until the condition holds or the time runs out.
    Private Shared Sub RunUntil(condition As Func(Of Boolean), seconds As Integer)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        ' The condition is checked before each pump, so a condition that already holds returns
        ' without pumping.
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub OpensWithItsResources()
        Using form As New Form1()
            form.Show()
            Assert.Equal("PES-ID Patch Updater", form.Text)
            Assert.Equal("UPDATE MY PES-ID", form.Controls("Button1").Text)
            Assert.Equal("Our Facebook", form.Controls("LinkLabel1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PictureTimerStepsAndWraps()
        Using form As New Form1()
            form.Show()
            Dim list = CType(form.Controls("ListBox1"), ListBox)
            ' Starting at 6, the test expects one tick to reach 7 and the next to wrap to 0.
            list.SelectedIndex = 6
            RunUntil(Function() list.SelectedIndex <> 6, 10)
            Assert.Equal(7, list.SelectedIndex)
            RunUntil(Function() list.SelectedIndex <> 7, 10)
            Assert.Equal(0, list.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateUnpacksBothArchivesAndCleansUp()
        Dim scratch As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim documents As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The test only proceeds when My Documents lies under the temp path, because the Finally
        ' block deletes a KONAMI folder there.
        Assert.StartsWith(Path.GetTempPath(), documents)
        Dim targets As New Dictionary(Of String, String) From {
            {"kitdata.bin", Path.Combine(scratch, "PES-ID", "GDB", "uni")},
            {"update-of.bin", Path.Combine(documents, "KONAMI", "Pro Evolution Soccer 2013")}}
        Directory.CreateDirectory(targets("kitdata.bin"))
        Directory.CreateDirectory(targets("update-of.bin"))
        ' Files written beforehand must be overwritten by the unpacked entries, and the stale
        ' scoreboard.bin must be gone afterwards.
        File.WriteAllText(Path.Combine(targets("kitdata.bin"), "kits.txt"), "older")
        File.WriteAllText(Path.Combine(targets("update-of.bin"), "option.txt"), "older")
        File.WriteAllText(Path.Combine(scratch, "scoreboard.bin"), "stale")
        Dim previous As String = Directory.GetCurrentDirectory()
        ' The form resolves the archive names against the current directory.
        Directory.SetCurrentDirectory(scratch)
        Try
            Using form As New Form1()
                form.Show()
                Dim button = CType(form.Controls("Button1"), Button)
                button.PerformClick()
                ' A second click during the update must leave the button in its updating state.
                button.PerformClick()
                Assert.Equal("Updating PES-ID ...", button.Text)
                RunUntil(Function() button.Text = "UPDATE COMPLETED" AndAlso Not File.Exists("kitdata.bin"), 10)
                Assert.Equal("UPDATE COMPLETED", button.Text)
            End Using
            For Each archive In targets
                Using zip As New ZipFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, archive.Key))
                    For Each entry As ZipEntry In zip
                        Dim expected = New StreamReader(zip.GetInputStream(entry)).ReadToEnd()
                        Assert.Equal(expected, File.ReadAllText(Path.Combine(archive.Value, entry.Name)))
                    Next
                End Using
            Next
            ' Only subdirectories may remain, so both archives and the stale file must have been
            ' removed.
            Assert.Empty(Directory.GetFiles(scratch))
        Finally
            Directory.SetCurrentDirectory(previous)
            Directory.Delete(scratch, True)
            Directory.Delete(Path.Combine(documents, "KONAMI"), True)
        End Try
    End Sub
End Class
