''' <summary>
''' Checks that the wizard opens on step 0 with the current user's name, UTF-8 encoded and then
''' Base64 encoded, already in step 2's text box, and that the next button moves it to step 1.
''' </summary>
Public Class StartTests
    <Fact>
    Sub StartsOnWelcomeStepAndLanjutLeadsToEula()
        Dim w As New Wizard()
        Try
            Assert.True(w.Run(Function() w.Form.Visible AndAlso w.Form.PStep0.Visible))
            Assert.Equal(0, w.Form.ActivatedTab)
            Dim user = w.Run(Function() zenvivik.My.MyProject.User.Name)
            Assert.NotEmpty(user)
            Assert.Equal(Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(user)), w.Run(Function() w.Form.PStep2Txt1.Text))
            w.Run(Sub() w.Form.BtnNext0.PerformClick())
            Assert.True(w.Run(Function() w.Form.PStep1.Visible AndAlso Not w.Form.PStep0.Visible))
            Assert.Equal(1, w.Form.ActivatedTab)
        Finally
            w.Close()
        End Try
    End Sub
End Class
