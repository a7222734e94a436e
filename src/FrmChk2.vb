' Counts navigations of WebBrowser1 and, from the fourth on, reads values from the page it is
' showing. run() is called on each Navigating event; the first three calls only raise the counter.
' Once the page is over 100 characters and contains "PDA SAS", the "ac" element is Base64-decoded
' into ac_public. If the "ra" element contains Form1.PStep2Txt1.Text, Form1's timer is stopped and
' its next tab is activated.
Imports System.Text

Public Class FrmChk2
    Dim refresh3kali_dulu_baru_running As Integer = 0

    '<public>
    Public ac_public As String = ""
    '</public>

    Public Sub run()
        ' The counter stops at 3, so every later call runs the page check.
        If refresh3kali_dulu_baru_running = 3 Then
            If WebBrowser1.DocumentText.Length > 100 And WebBrowser1.DocumentText.Contains("PDA SAS") Then
                Dim ver As String
                ver = WebBrowser1.Document.GetElementById("ver").InnerHtml

                '</filelink>
                Dim filelink As String
                filelink = WebBrowser1.Document.GetElementById("filelink").InnerHtml


                Dim string1 As String
                string1 = WebBrowser1.Document.GetElementById("ac").InnerHtml
                ' Each pass decodes the previous result; after one failed pass the result stays
                ' Nothing.
                For i = 1 To 11
                    string1 = DecodeBase64(string1)
                    ac_public = string1
                Next
                Dim ra As String
                ra = WebBrowser1.Document.GetElementById("ra").InnerHtml

                If Not (String.IsNullOrEmpty(ra)) Then
                    If ra.Contains(Form1.PStep2Txt1.Text) Then
                        Form1.PStep2_Tmr1.Stop()
                        Form1.ActivateTab(Form1.ActivatedTab + 1)
                    End If
                End If
            End If
        Else
            refresh3kali_dulu_baru_running = refresh3kali_dulu_baru_running + 1
        End If
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub

    Private Sub WebBrowser1_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
    End Sub

    ''' <summary>
    ''' Navigating fires before the new page loads, so run() reads the document still shown.
    ''' </summary>
    Private Sub WebBrowser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        run()
    End Sub

    Public Function DecodeBase64(ByVal input As String) As String
        Try
            Dim bytes As Byte() = Convert.FromBase64String(input)
            Return Encoding.UTF8.GetString(bytes)
        Catch ex As Exception
            ' Invalid or null input gives Nothing instead of an exception.
            Return Nothing
        End Try
    End Function
End Class
