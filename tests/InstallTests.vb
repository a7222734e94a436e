' Tests the install step. Files served from a local folder through DownloadsExample must be copied
' into C:\nordedor, the updater task must be rescheduled, and the wizard must reach step 6. Each
' test works in a fresh temporary directory set as the current directory. The failure test
' registers a served folder it never creates, so the first download fails.
Imports System.IO

Public Class InstallTests
    ''' <summary>
    ''' Paths are relative to the served files directory, and only the file name is kept when the
    ''' installed copies are checked.
    ''' </summary>
    Private Shared ReadOnly Files As String() = {
        "1/rentevex SAS (School Announcer System).exe", "1/Jadwal - rentevex SAS (School Announcer System).csv",
        "1/Client - rentevex SAS (School Announcer System).csv", "1/Interop.WMPLib.dll", "1/AxInterop.WMPLib.dll",
        "updater/rentevex - app updater.exe"}

    <Fact>
    Sub LaksanakanDownloadsSchedulesUpdaterAndFinishes()
        Dim work = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Environment.CurrentDirectory = work
        Dim list = Path.Combine(work, "schtasks.txt")
        ' The list starts with a DAILY entry for the updater, and the test expects it to be
        ' replaced by a single ONLOGON entry.
        File.WriteAllText(list, "rentevex - app updater" & vbTab & "DAILY" & vbTab & "old" & vbLf)
        Environment.SetEnvironmentVariable("SCHTASKS_LIST", list)
        Dim served = Path.Combine(work, "served")
        For Each f In Files
            Dim p = Path.Combine(served, "x/rentevex/SAS/PDA/files", f)
            Directory.CreateDirectory(Path.GetDirectoryName(p))
            File.WriteAllText(p, "content of " & f)
        Next
        DownloadsExample.Register(served)

        Dim w As New Wizard()
        Try
            w.Run(Sub()
                      w.Form.ActivateTab(4)
                      w.Form.PStep4BtnLaksanakan.PerformClick()
                      ' Close is called right after the install starts, to show that the form
                      ' stays open and hides its control box while step 5 runs.
                      w.Form.Close()
                  End Sub)
            Assert.True(w.Run(Function() w.Form.Visible AndAlso w.Form.PStep5.Visible AndAlso Not w.Form.ControlBox))
            Assert.True(w.WaitFor(Function() w.Form.ActivatedTab = 6), "the install step did not finish")
            Assert.True(w.Run(Function() w.Form.PStep6.Visible))
            For Each f In Files
                Assert.Equal("content of " & f, File.ReadAllText("C:\nordedor\" & Path.GetFileName(f)))
            Next
            Wizard.Poll(Function() File.ReadAllText(list).Contains("ONLOGON"), 10000)
            Assert.Equal("rentevex - app updater" & vbTab & "ONLOGON" & vbTab & """C:\nordedor\rentevex - app updater.exe""" & vbLf,
                         File.ReadAllText(list))
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub FailedDownloadIsReportedAndTheWizardCanCloseAgain()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        DownloadsExample.Register(Path.Combine(Environment.CurrentDirectory, "served"))

        Dim w As New Wizard()
        Try
            w.Run(Sub()
                      w.Form.ActivateTab(4)
                      w.Form.PStep4BtnLaksanakan.PerformClick()
                  End Sub)
            Assert.StartsWith("Pemasangan gagal: ", w.CloseMessageBox())
            ' After the failure, the wizard is back on step 4 with its control box restored and
            ' the progress bar at zero.
            Assert.True(w.Run(Function() w.Form.PStep4.Visible AndAlso w.Form.ControlBox AndAlso w.Form.PStep5PB1.Value = 0))
            w.Run(Sub() w.Form.Close())
            Assert.True(w.Thread.Join(10000), "the wizard did not close")
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub KeluarWithoutStartingLetsTheFormCloseAndEndsTheApplication()
        Dim w As New Wizard()
        w.Run(Sub()
                  w.Form.ActivateTab(6)
                  ' Closing is disabled on purpose, so Keluar must end the application without
                  ' relying on a normal form close.
                  w.Form.DisableFormClosing(True)
                  w.Form.PStep6CB1.Checked = False
                  w.Form.PStep6BtnKeluar.PerformClick()
              End Sub)
        Assert.True(w.Thread.Join(10000), "the application did not end")
        Assert.True(w.Form.IsDisposed OrElse Not w.Form.Visible)
    End Sub
End Class
