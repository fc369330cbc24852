Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip

Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The button's caption doubles as its state: clicks while it reads "Updating PES-ID ..."
        ' match neither branch and are ignored, so an update already running is not restarted.
        If Button1.Text = "UPDATE MY PES-ID" Then
            Button1.Text = "Updating PES-ID ..."
            Step1.Start()

        ElseIf Button1.Text = "UPDATE COMPLETED" Then
            End
        End If

    End Sub

    ''' <summary>
    ''' Each timer stops itself and starts the next, so the write, extract and delete steps run once
    ''' each and in that order.
    ''' </summary>
    Private Sub Step1_Tick(sender As Object, e As EventArgs) Handles Step1.Tick

        ' Relative paths resolve against the working directory, which step2 reads from too.
        My.Computer.FileSystem.WriteAllBytes("kitdata.bin", My.Resources.kitdata, False)
        My.Computer.FileSystem.WriteAllBytes("update-of.bin", My.Resources.update_of, False)

        ' Stopping before starting step2 keeps this handler from writing the files again on a
        ' later tick.
        Step1.Stop()
        step2.Start()

    End Sub

    Private Sub step2_Tick(sender As Object, e As EventArgs) Handles step2.Tick
        ' The second archive is unpacked under the user's Documents folder, unlike the first,
        ' which goes to a path relative to the working directory.
        Dim docspath As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "KONAMI\Pro Evolution Soccer 2013")

        Dim fz As ICSharpCode.SharpZipLib.Zip.FastZip = New ICSharpCode.SharpZipLib.Zip.FastZip()
        ' Empty filters match every entry; Overwrite.Always replaces existing files without
        ' asking.
        fz.ExtractZip("kitdata.bin", "PES-ID\GDB\uni", _
          ICSharpCode.SharpZipLib.Zip.FastZip.Overwrite.Always, Nothing, _
          "", "", False)

        fz.ExtractZip("update-of.bin", docspath, _
          ICSharpCode.SharpZipLib.Zip.FastZip.Overwrite.Always, Nothing, _
          "", "", False)

        ' The new caption makes the next click end the program.
        Button1.Text = "UPDATE COMPLETED"
        step2.Stop()
        step3.Start()
    End Sub

    ''' <summary>
    ''' Removes the temporary archives written in Step1 once extraction has finished.
    ''' </summary>
    Private Sub step3_Tick(sender As Object, e As EventArgs) Handles step3.Tick
        ' File.Delete ignores a missing file, so names never written here cause no error.
        File.Delete("facesdata.bin")
        File.Delete("kitdata.bin")
        File.Delete("update-of.bin")
        File.Delete("scoreboard.bin")
        File.Delete("thirduni.bin")
        File.Delete("datalast.bin")
        File.Delete("datasb.bin")
        step3.Stop()
    End Sub

    ''' <summary>
    ''' Advances the list selection on every tick and returns to the first item after the last,
    ''' cycling indefinitely.
    ''' </summary>
    Private Sub PictureTimer_Tick(sender As Object, e As EventArgs) Handles PictureTimer.Tick
        ' Index starts at -1, so the first tick selects 0; after 7 of 8 it wraps.
        If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
            ListBox1.SelectedIndex += 1
        Else
            ListBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.facebook.com/zenmefen17")
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
