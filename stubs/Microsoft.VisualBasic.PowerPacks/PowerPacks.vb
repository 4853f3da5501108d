' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not on the machine: the line shape in
' its container that BorrhalFrm draws, and PrintForm, which prints an image of a form through a
' PrintDocument, to a preview or to the file that PrintFileName names.
Imports System.Drawing.Printing

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape

        Public Property Name As String

        Public MustOverride Sub Rita(ByVal g As Graphics)

    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Public Overrides Sub Rita(ByVal g As Graphics)
            Using penna As New Pen(SystemColors.WindowText)
                g.DrawLine(penna, X1, Y1, X2, Y2)
            End Using
        End Sub

    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        ' Behind the other controls of its parent, so that they still take the clicks.
        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            SendToBack()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each figur As Shape In Shapes
                figur.Rita(e.Graphics)
            Next
        End Sub

    End Class

End Namespace

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Enum PrintOption
            CompatibleModeClientAreaOnly
        End Enum

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As New PrinterSettings()
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFlags As PrintOption)
            Dim bild As New Bitmap(printForm.ClientSize.Width, printForm.ClientSize.Height)
            ' Mono's DrawToBitmap draws no child controls and clips the form to its screen position,
            ' so the image is taken from the screen, where the form is shown, once it has painted.
            printForm.Refresh()
            Application.DoEvents()
            ' Only the part of the form that lies on the screen can be copied.
            Dim ruta As New Rectangle(printForm.PointToScreen(Point.Empty), bild.Size)
            Dim synlig As Rectangle = Rectangle.Intersect(ruta, Screen.PrimaryScreen.Bounds)
            Using g As Graphics = Graphics.FromImage(bild)
                If Not synlig.IsEmpty Then g.CopyFromScreen(synlig.Location, New Point(synlig.X - ruta.X, synlig.Y - ruta.Y), synlig.Size)
            End Using
            Using dokument As New PrintDocument()
                dokument.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then dokument.PrinterSettings = PrinterSettings
                AddHandler dokument.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                   Dim skala As Double = Math.Min(1.0, Math.Min(e.MarginBounds.Width / bild.Width, e.MarginBounds.Height / bild.Height))
                                                   e.Graphics.DrawImage(bild, e.MarginBounds.X, e.MarginBounds.Y, CInt(bild.Width * skala), CInt(bild.Height * skala))
                                               End Sub
                If PrintAction = PrintAction.PrintToPreview Then
                    Using forhandsgranskning As New PrintPreviewDialog()
                        forhandsgranskning.Document = dokument
                        forhandsgranskning.ShowDialog()
                    End Using
                Else
                    If PrintAction = PrintAction.PrintToFile OrElse Not String.IsNullOrEmpty(PrintFileName) Then
                        dokument.PrinterSettings.PrintToFile = True
                        dokument.PrinterSettings.PrintFileName = PrintFileName
                    End If
                    dokument.Print()
                End If
            End Using
        End Sub

    End Class

End Namespace
