' Runs a seven-step setup wizard in which each step is a panel named PStep0 to PStep6, and
' ActivateTab shows exactly one of them. Navigation is relative to ActivatedTab, so each Next
' handler simply adds one. Step 2 loads a hidden FrmChk2 page, step 3 checks the typed code
' against FrmChk2.ac_public, and step 4 starts a timer whose tick downloads the program files and
' registers a scheduled task. While that runs, DisableFormClosing_var blocks closing, and a
' failure returns the wizard to step 4.
Imports System.Net
Imports System.Text


Public Class Form1
    ''' <summary>
    ''' Index of the visible step panel, from 0 to 6; it is set only by ActivateTab, and every
    ''' relative move reads it.
    ''' </summary>
    Public ActivatedTab As Integer

    ''' <summary>
    ''' Read by Form1_FormClosing; while True, every close request is cancelled, including one from
    ''' Application.Exit.
    ''' </summary>
    Private DisableFormClosing_var As Boolean = False

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ActivateTab(0)
        Me.CenterToScreen()

        WebBrowser1.DocumentText = My.Resources.eula_offline

        ' Shows the Base64 form of the Windows user name; for a name "ab" the UTF-8 bytes 0x61
        ' 0x62 give "YWI=".
        PStep2Txt1.Text = EncodeBase64(My.User.Name)
    End Sub

    Sub ActivateTab(ByVal WhichTabToActivate As Integer)
        ' Every panel PStep0 to PStep6 must exist in PParent, or the cast yields Nothing and
        ' setting Dock throws; hiding them fires their VisibleChanged handlers, which act only
        ' when the panel becomes visible.
        For Ctrl = 0 To 6
            Dim TmpPanel As Panel = DirectCast(PParent.Controls("PStep" & CStr(Ctrl)), Panel)

            TmpPanel.Dock = DockStyle.Fill

            TmpPanel.Hide()
        Next

        ActivatedTab = WhichTabToActivate

        ' An index outside 0 to 6 finds no panel and throws on Show.
        Dim SelectedPanel As Panel = DirectCast(PParent.Controls("PStep" & CStr(WhichTabToActivate)), Panel)

        SelectedPanel.Show()
    End Sub


    Private Sub BtnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNext0.Click, BtnNext1.Click
        ActivateTab(ActivatedTab + 1)
    End Sub


    Private Sub PStep1LL1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PStep1LL1.LinkClicked
        System.Diagnostics.Process.Start("https://downloads.example/x/rentevex/SAS/eula")
        ' Closing is not blocked at this step, so the wizard ends once the page has been opened.
        Me.Close()
    End Sub

    Private Sub PStep1RB1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PStep1RB1.CheckedChanged
        BtnNext1.Enabled = PStep1RB1.Checked

        ' Enter now triggers Next, which stays disabled until the accept option is checked.
        Me.AcceptButton = BtnNext1
    End Sub


    Public Function GenerateRandomString(ByVal length As Integer) As String
        Dim random As New Random()

        Dim characters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ123456789"

        Dim stringBuilder As New StringBuilder(length)

        ' Each character is drawn from a 35-character alphabet without zero, so a length of 4
        ' yields four such characters and 0 yields an empty string.
        For i As Integer = 0 To length - 1
            stringBuilder.Append(characters.Chars(random.[Next](characters.Length)))
        Next

        Return stringBuilder.ToString()
    End Function

    Public Function EncodeBase64(ByVal input As String) As String
        Try
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(input)
            Return Convert.ToBase64String(bytes)
        Catch ex As Exception
            ' A Nothing input makes GetBytes throw, so the caller gets Nothing rather than an
            ' exception.
            Return Nothing
        End Try
    End Function

    Public Function DecodeBase64(ByVal input As String) As String
        Try
            Dim bytes As Byte() = Convert.FromBase64String(input)
            Return Encoding.UTF8.GetString(bytes)
        Catch ex As Exception
            ' Input that is not valid Base64 makes FromBase64String throw a FormatException, which
            ' ends here as Nothing.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' On every tick this updates the connection indicator and reloads the hidden form's page.
    ''' </summary>
    Private Sub TmrPStep2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PStep2_Tmr1.Tick
        If My.Computer.Network.IsAvailable Then
            PStep2_InternetConnection.BackColor = Color.Green
        Else
            PStep2_InternetConnection.BackColor = Color.Maroon
        End If
        My.Forms.FrmChk2.WebBrowser1.Navigate("https://downloads.example/x/rentevex/SAS/PDA/x3u912.html")
        My.Forms.FrmChk2.WebBrowser1.Refresh()
    End Sub

    Private Sub PStep2_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PStep2.VisibleChanged
        If PStep2.Visible Then
            ' Showing and then hiding FrmChk2 creates its window and controls, so its WebBrowser
            ' can navigate while unseen.
            My.Forms.FrmChk2.Show()
            My.Forms.FrmChk2.Hide()
            PStep2_Tmr1.Start()
        End If
    End Sub

    Private Sub BtnNext3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext3.Click
        ' The access code comes from the hidden form, which step 2 must have loaded first.
        If PStep3Txt1.Text = My.Forms.FrmChk2.ac_public Then
            ActivateTab(ActivatedTab + 1)
        Else
            ' Selecting the wrong entry lets the user type over it at once.
            PStep3Txt1.SelectAll()
            MsgBox("Kode akses yang Anda masukkan tidak benar.", MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub PStep3_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PStep3.VisibleChanged
        If PStep3.Visible Then
            PStep3Txt1.Focus()
            Me.AcceptButton = BtnNext3
        End If
    End Sub

    Private Sub PStep4BtnLaksanakan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PStep4BtnLaksanakan.Click
        ActivateTab(ActivatedTab + 1)
        PStep5PB1.Style = ProgressBarStyle.Continuous
        DisableFormClosing(True)
        ' The work runs on the next tick, so this handler returns first and step 5 can be drawn
        ' before the downloads block the form.
        PStep5_Tmr1.Start()
    End Sub

    Sub DisableFormClosing(ByVal value As Boolean)
        ' Hiding the control box removes the close button, and the flag also cancels other close
        ' requests.
        Me.ControlBox = Not value
        DisableFormClosing_var = value
    End Sub
    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = DisableFormClosing_var
    End Sub

    Private Sub PStep5_Tmr1_Tick(sender As System.Object, e As System.EventArgs) Handles PStep5_Tmr1.Tick
        ' Stopping first makes each Start produce exactly one install pass.
        PStep5_Tmr1.Stop()

        Try
            Dim directoryPath As String = "C:\nordedor"

            If Not System.IO.Directory.Exists(directoryPath) Then
                System.IO.Directory.CreateDirectory(directoryPath)
                Console.WriteLine("Folder created successfully.")
            Else
                Console.WriteLine("Folder already exists.")
            End If


            ' There are eight PerformStep calls on the success path, one before each of the six
            ' downloads and two after them, so the bar advances by Step eight times.
            PStep5PB1.PerformStep()
            Dim fileUrl As String = "https://downloads.example/x/rentevex/SAS/PDA/files/1/rentevex SAS (School Announcer System).exe"
            Dim savePath As String = directoryPath & "\rentevex SAS (School Announcer System).exe"
            ' Each download is synchronous, and a failure throws into the Catch with earlier files
            ' left on disk.
            Using client As New WebClient()
                client.DownloadFile(fileUrl, savePath)
                Console.WriteLine("File downloaded successfully: " & fileUrl)
            End Using
            PStep5PB1.PerformStep()
            Dim fileUrl1 As String = "https://downloads.example/x/rentevex/SAS/PDA/files/1/Jadwal - rentevex SAS (School Announcer System).csv"
            Dim savePath1 As String = directoryPath & "\Jadwal - rentevex SAS (School Announcer System).csv"
            Using client As New WebClient()
                client.DownloadFile(fileUrl1, savePath1)
                Console.WriteLine("File downloaded successfully: " & fileUrl1)
            End Using
            PStep5PB1.PerformStep()
            Dim fileUrl2 As String = "https://downloads.example/x/rentevex/SAS/PDA/files/1/Client - rentevex SAS (School Announcer System).csv"
            Dim savePath2 As String = directoryPath & "\Client - rentevex SAS (School Announcer System).csv"
            Using client As New WebClient()
                client.DownloadFile(fileUrl2, savePath2)
                Console.WriteLine("File downloaded successfully: " & fileUrl2)
            End Using
            PStep5PB1.PerformStep()
            Dim fileUrl3 As String = "https://downloads.example/x/rentevex/SAS/PDA/files/1/Interop.WMPLib.dll"
            Dim savePath3 As String = directoryPath & "\Interop.WMPLib.dll"
            Using client As New WebClient()
                client.DownloadFile(fileUrl3, savePath3)
                Console.WriteLine("File downloaded successfully: " & fileUrl3)
            End Using
            PStep5PB1.PerformStep()
            Dim fileUrl4 As String = "https://downloads.example/x/rentevex/SAS/PDA/files/1/AxInterop.WMPLib.dll"
            Dim savePath4 As String = directoryPath & "\AxInterop.WMPLib.dll"
            Using client As New WebClient()
                client.DownloadFile(fileUrl4, savePath4)
                Console.WriteLine("File downloaded successfully: " & fileUrl4)
            End Using
            PStep5PB1.PerformStep()
            Dim fileUrl5 As String = "https://downloads.example/x/rentevex/SAS/PDA/files/updater/rentevex - app updater.exe"
            Dim savePath5 As String = directoryPath & "\rentevex - app updater.exe"
            Using client As New WebClient()
                client.DownloadFile(fileUrl5, savePath5)
                Console.WriteLine("File downloaded successfully: " & fileUrl5)
            End Using
            PStep5PB1.PerformStep()


            ' Removing the old task and waiting for that to finish comes before creation, so the
            ' new task is not registered while the old one still exists.
            System.Diagnostics.Process.Start("schtasks", My.Resources.deletetask).WaitForExit()
            System.Diagnostics.Process.Start("schtasks", My.Resources.createtask)
            PStep5PB1.PerformStep()
            ActivateTab(ActivatedTab + 1)
        Catch ex As Exception
            ' Reopening the form, resetting the bar and going back to step 4 lets the user retry
            ' from the install button.
            DisableFormClosing(False)
            PStep5PB1.Value = 0
            ActivateTab(ActivatedTab - 1)
            MsgBox("Pemasangan gagal: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PStep6BtnKeluar_Click(sender As System.Object, e As System.EventArgs) Handles PStep6BtnKeluar.Click
        If PStep6CB1.Checked Then
            System.Diagnostics.Process.Start("C:\nordedor\rentevex SAS (School Announcer System).exe")
        End If

        ' The flag must be cleared first, because Application.Exit raises FormClosing and would
        ' otherwise be cancelled.
        DisableFormClosing(False)
        Application.Exit()
    End Sub
End Class
