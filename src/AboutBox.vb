' About dialog: the constructor builds its designer controls, and clicking the website link opens
' a fixed web page in the default browser.
Partial Public Class AboutBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, _
                                       ByVal e As _
                                            System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                       Handles websiteLinkLabel.LinkClicked
        ' Process.Start hands the address to the shell, which picks the browser; the caller query
        ' value names this program.
        System.Diagnostics.Process.Start("http://www.contoso.example/landingRedirect.php?caller=FantasyFootballOptimizer")
    End Sub

End Class
