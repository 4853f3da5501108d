Option Strict Off
Option Explicit On

''' <summary>
''' Save dialog (Arkiv, Spara). It confirms saving into the project that was opened last in
''' Oppnabort: Spara with SparaSomFlagga False writes the current values, project and object
''' names included, into the rows that Oppnaprojekt_Click picked.
''' </summary>
Partial Friend Class SparaProj

    Private Sub SparaProj_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
        ' The default instance is reused by every ShowDialog, so the names are refreshed each
        ' time the dialog appears. These are the names Spara stores.
        If Me.Visible Then
            ProjektLbl.Text = "Projekt: " & energimodul.proj
            ObjektLbl.Text = "Objekt: " & energimodul.objekt
        End If
    End Sub

    Private Sub SparaKnp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SparaKnp.Click
        energimodul.SparaSomFlagga = False
        Oppnabort.Spara()
        Me.Close()
    End Sub

    Private Sub AvbrytKnp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AvbrytKnp.Click
        Me.Close()
    End Sub
End Class
