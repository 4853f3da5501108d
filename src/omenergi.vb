Option Strict Off
Option Explicit On

''' <summary>
''' About window, opened without a wait by the Om menu (Om_Click calls Show). Program name and
''' version come from the assembly information. The author and contact text follow the information notice that
''' Energiberakningar_Load shows at start-up.
''' </summary>
Partial Friend Class omenergi

    Private Sub omenergi_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        TitelLbl.Text = My.Application.Info.Title
        Me.Text = "Om " & My.Application.Info.Title
        VersionLbl.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OKKnp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKKnp.Click
        ' A form opened with Show is disposed on Close; the next omenergi.Show() gets a new
        ' default instance.
        Me.Close()
    End Sub
End Class
