' Tests the registering and access-code steps through Wizard. Each change to a control is made
' inside Run, so it happens on the wizard's thread, and Close in Finally ends the wizard even when
' an assertion fails.
Imports System.Drawing

Public Class AccessTests
    <Fact>
    Sub RegisteringTickColoursConnectionAndMakesChecker()
        Dim w As New Wizard()
        Try
            w.Run(Sub()
                      ' Gray is neither of the accepted colours, so the wait below passes only
                      ' once the step recolours the label itself.
                      w.Form.PStep2_InternetConnection.BackColor = Color.Gray
                      w.Form.ActivateTab(2)
                  End Sub)
            ' Green when the machine reports an available network, maroon otherwise.
            Dim expected = If(zenvivik.My.MyProject.Computer.Network.IsAvailable, Color.Green, Color.Maroon)
            Assert.True(w.WaitFor(Function() w.Form.PStep2_InternetConnection.BackColor = expected), "no tick coloured the label")
            Assert.True(w.Run(Function() Application.OpenForms.OfType(Of zenvivik.FrmChk2)().Any()))
            ' The activation page never loads here, so the licence check keeps the wizard on this step.
            Assert.Equal(2, w.Form.ActivatedTab)
        Finally
            w.Close()
        End Try
    End Sub

    <Fact>
    Sub DecodeBase64GivesTextOrNothing()
        Using f As New zenvivik.FrmChk2()
            Assert.Equal("kode", f.DecodeBase64("a29kZQ=="))
            Assert.Null(f.DecodeBase64("kode akses!"))
            Assert.Null(f.DecodeBase64(Nothing))
        End Using
    End Sub

    <Fact>
    Sub AccessCodeMustEqualTheCheckersCode()
        Dim w As New Wizard()
        Try
            w.Run(Sub()
                      zenvivik.My.MyProject.Forms.FrmChk2.ac_public = "KODE-123"
                      w.Form.ActivateTab(3)
                      w.Form.PStep3Txt1.Text = "KODE-999"
                  End Sub)
            ' BeginInvoke is used instead of Run because the click stops on a modal message box,
            ' and Run would time out waiting for it.
            Dim click = w.Form.BeginInvoke(New Action(Sub() w.Form.BtnNext3.PerformClick()))
            Assert.Equal("Kode akses yang Anda masukkan tidak benar.", w.CloseMessageBox())
            w.Form.EndInvoke(click)
            Assert.Equal(3, w.Form.ActivatedTab)
            ' 8 is the length of the typed "KODE-999", so the rejected code must be left fully
            ' selected.
            Assert.Equal(8, w.Run(Function() w.Form.PStep3Txt1.SelectionLength))

            w.Run(Sub()
                      w.Form.PStep3Txt1.Text = "KODE-123"
                      w.Form.BtnNext3.PerformClick()
                  End Sub)
            Assert.True(w.Run(Function() w.Form.PStep4.Visible AndAlso w.Form.ActivatedTab = 4))
        Finally
            w.Close()
        End Try
    End Sub
End Class
