' Stand-in for Artinsoft's VB6 upgrade helpers (Artinsoft.VB6.Gui): the active-form marker that
' the forms' Activated handlers keep, and VB6's PrintForm, which prints an image of the form.
' With no printer on the machine, the page is shown in a print preview.
Imports System.Drawing.Printing

Namespace Artinsoft.VB6.Gui

    Public NotInheritable Class ActivateHelper

        Public Shared myActiveForm As Form

    End Class

    Public NotInheritable Class FormHelper

        Public Shared Sub PrintForm(ByVal form As Form)
            Dim bild As New Bitmap(form.ClientSize.Width, form.ClientSize.Height)
            ' Mono's DrawToBitmap draws no child controls and clips the form to its screen position,
            ' so the image is taken from the screen, where the form is shown, once it has painted.
            form.Refresh()
            Application.DoEvents()
            ' Only the part of the form that lies on the screen can be copied.
            Dim ruta As New Rectangle(form.PointToScreen(Point.Empty), bild.Size)
            Dim synlig As Rectangle = Rectangle.Intersect(ruta, Screen.PrimaryScreen.Bounds)
            Using g As Graphics = Graphics.FromImage(bild)
                If Not synlig.IsEmpty Then g.CopyFromScreen(synlig.Location, New Point(synlig.X - ruta.X, synlig.Y - ruta.Y), synlig.Size)
            End Using
            Using dokument As New PrintDocument()
                dokument.DocumentName = form.Text
                AddHandler dokument.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                   Dim skala As Double = Math.Min(1.0, Math.Min(e.MarginBounds.Width / bild.Width, e.MarginBounds.Height / bild.Height))
                                                   e.Graphics.DrawImage(bild, e.MarginBounds.X, e.MarginBounds.Y, CInt(bild.Width * skala), CInt(bild.Height * skala))
                                               End Sub
                Using forhandsgranskning As New PrintPreviewDialog()
                    forhandsgranskning.Document = dokument
                    forhandsgranskning.ShowDialog()
                End Using
            End Using
        End Sub

    End Class

End Namespace
