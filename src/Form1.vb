''' <summary>
''' A form whose menu items point its embedded WebBrowser control at one of two webmail sites or end
''' the program.
''' </summary>
Public Class Form1

    Private Sub GmailToolStripMenuItem_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles GmailToolStripMenuItem.Click
        ' Navigate returns at once and the page loads in WebBrowser1 afterwards.
        WebBrowser1.Navigate("http://mail.google.com/")
    End Sub

    Private Sub YahooMailToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                 ByVal e As System.EventArgs) _
                                                Handles YahooMailToolStripMenuItem.Click
        WebBrowser1.Navigate("http://mail.yahoo.com")
    End Sub

    ''' <summary>
    ''' The End statement stops the process immediately, so form closing events and other cleanup
    ''' never run.
    ''' </summary>
    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles QuitToolStripMenuItem.Click
        End
    End Sub

End Class
