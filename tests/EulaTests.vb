' Tests the EULA step. The next button is enabled only while the agree option is chosen, and
' clicking the EULA link hands the online address to the system's opener and ends the wizard.
Imports System.IO
Imports System.Reflection

Public Class EulaTests
    <Fact>
    Sub LanjutOnlyAfterAgreeingAndLeadsToRegistering()
        Dim w As New Wizard()
        Try
            w.Run(Sub() w.Form.BtnNext0.PerformClick())
            Assert.False(w.Run(Function() w.Form.BtnNext1.Enabled))
            w.Run(Sub() w.Form.PStep1RB1.Checked = True)
            Assert.True(w.Run(Function() w.Form.BtnNext1.Enabled AndAlso w.Form.AcceptButton Is w.Form.BtnNext1))
            w.Run(Sub() w.Form.RadioButton2.Checked = True)
            Assert.False(w.Run(Function() w.Form.BtnNext1.Enabled))
            w.Run(Sub()
                      w.Form.PStep1RB1.Checked = True
                      w.Form.BtnNext1.PerformClick()
                  End Sub)
            Assert.True(w.Run(Function() w.Form.PStep2.Visible AndAlso w.Form.ActivatedTab = 2))
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub LinkHandsOnlineEulaToOpenerAndCloses()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim opened = Path.Combine(dir, "opened")
        Dim browser = Path.Combine(dir, "browser")
        ' The BROWSER script writes its first argument into the opened file, so the test can read
        ' which address was handed on.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & opened & """" & vbLf)
        Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)

        Dim w As New Wizard()
        w.Run(Sub()
                  w.Form.ActivateTab(1)
                  ' OnLinkClicked is not public, so it is invoked through reflection to raise the
                  ' link click as a user would.
                  GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(
                      w.Form.PStep1LL1, {New LinkLabelLinkClickedEventArgs(w.Form.PStep1LL1.Links(0))})
              End Sub)
        ' No Close call here, because the link itself must end the wizard thread.
        Assert.True(w.Thread.Join(10000), "the wizard did not close")
        ' Poll's result is not asserted, so a missing file fails in ReadAllText instead.
        Wizard.Poll(Function() File.Exists(opened), 10000)
        Assert.Equal("https://downloads.example/x/rentevex/SAS/eula" & vbLf, File.ReadAllText(opened))
    End Sub
End Class
