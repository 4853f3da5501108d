Option Strict Off
Option Explicit On

''' <summary>
''' Save-as dialog (Arkiv, Spara som). The user names the project and object; Spara with
''' SparaSomFlagga True then stores the current values as a new project, its names taken from
''' the globals proj and objekt.
''' </summary>
Partial Friend Class SparaSomProj

    Private Sub SparaSomProj_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
        ' The default instance is reused by every ShowDialog, so the boxes start from the
        ' current names each time the dialog appears.
        If Me.Visible Then
            ProjektTxt.Text = energimodul.proj
            ObjektTxt.Text = energimodul.objekt
        End If
    End Sub

    Private Sub SparaKnp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SparaKnp.Click
        ' Spara reads the names from the globals, so they are set before it runs.
        energimodul.proj = ProjektTxt.Text
        energimodul.objekt = ObjektTxt.Text
        energimodul.SparaSomFlagga = True
        Oppnabort.Spara()
        Me.Close()
    End Sub

    Private Sub AvbrytKnp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AvbrytKnp.Click
        Me.Close()
    End Sub
End Class
