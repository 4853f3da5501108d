Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms on one thread of their own, as the program does, and answers the
''' modal dialogs that they open: a message box gets the next answer in Svar (else its first
''' button), another modal form the next action in Dialoger (else it is closed).
''' </summary>
Friend Module Gui

    Public ReadOnly Svar As New Queue(Of DialogResult)
    Public ReadOnly Dialoger As New Queue(Of Action(Of Form))
    Public ReadOnly Meddelanden As New List(Of String)

    Private ReadOnly Arbete As New BlockingCollection(Of Action)
    Private ReadOnly Hanterade As New HashSet(Of Form)
    Private Vakt As System.Windows.Forms.Timer

    Sub New()
        Dim trad As New Thread(Sub()
                                   For Each uppgift As Action In Arbete.GetConsumingEnumerable()
                                       uppgift()
                                   Next
                               End Sub)
        trad.IsBackground = True
        trad.SetApartmentState(ApartmentState.STA)
        trad.Start()
    End Sub

    ''' <summary>Runs the action on the forms' thread and hands on what it throws.</summary>
    Public Sub Kor(ByVal uppgift As Action)
        Dim fel As Exception = Nothing
        Dim klar As New ManualResetEventSlim()
        Arbete.Add(Sub()
                       Try
                           If Vakt Is Nothing Then
                               Vakt = New System.Windows.Forms.Timer With {.Interval = 50}
                               AddHandler Vakt.Tick, AddressOf Bevaka
                               Vakt.Start()
                           End If
                           uppgift()
                           Application.DoEvents()
                       Catch ex As Exception
                           fel = ex
                       Finally
                           klar.Set()
                       End Try
                   End Sub)
        klar.Wait()
        If fel IsNot Nothing Then Throw New Exception(fel.Message, fel)
    End Sub

    ''' <summary>The main window as the program shows it, its two notices answered.</summary>
    Public Function Huvudfonster() As Energiberakningar
        Dim f As Energiberakningar = Global.energibehov10B.My.MyProject.Forms.Energiberakningar
        If Not f.Visible Then f.Show()
        Return f
    End Function

    Private Sub Bevaka(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse Hanterade.Contains(f) Then Continue For
            Hanterade.Add(f)
            AddHandler f.VisibleChanged, AddressOf Dold
            Vakt.Stop()
            Try
                Dim typ As Type = f.GetType()
                If typ.Name = "MessageBoxForm" Then
                    Meddelanden.Add(CStr(typ.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                    Dim knappar As Button() = typ.GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                    Dim onskat As DialogResult = If(Svar.Count > 0, Svar.Dequeue(), knappar(0).DialogResult)
                    ' Mono's buttons carry no DialogResult but its name as their text.
                    knappar.First(Function(k) k IsNot Nothing AndAlso (k.DialogResult = onskat OrElse k.Text = onskat.ToString())).PerformClick()
                ElseIf Dialoger.Count > 0 Then
                    Dialoger.Dequeue()(f)
                Else
                    f.Close()
                End If
            Finally
                Vakt.Start()
            End Try
        Next
    End Sub

    ''' <summary>A default instance shown again is a new dialog, so a hidden form is forgotten.</summary>
    Private Sub Dold(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As Form = sender
        If f.Visible Then Exit Sub
        Hanterade.Remove(f)
        RemoveHandler f.VisibleChanged, AddressOf Dold
    End Sub

End Module
