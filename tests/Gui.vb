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
    Private ReadOnly Hanterade As New Dictionary(Of Form, Date)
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
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub(s, e) Kor(AddressOf SlappFonstren)
    End Sub

    ''' <summary>
    ''' Disposes the program's default form instances, the main window last, before the test domain
    ''' unloads: Mono finalizes the forms that are left, and a form finalized after the form that
    ''' owns it fails in the drawing library and ends the run before its summary.
    ''' </summary>
    Private Sub SlappFonstren()
        Dim falt As FieldInfo() = GetType(Global.energibehov10B.My.MyProject.MyForms).GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim formular As IEnumerable(Of Form) = falt.Select(Function(f) TryCast(f.GetValue(Fonster), Form)).Where(Function(f) f IsNot Nothing AndAlso Not f.IsDisposed)
        For Each f As Form In formular.OrderBy(Function(x) TypeOf x Is Energiberakningar).ToList()
            f.Dispose()
        Next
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
                           Application.RaiseIdle(EventArgs.Empty)
                       Catch ex As Exception
                           fel = ex
                       Finally
                           klar.Set()
                       End Try
                   End Sub)
        If Not klar.Wait(TimeSpan.FromSeconds(60)) Then
            Throw New TimeoutException("Öppna fönster: " & String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name & If(f.Modal, " (modal)", "") & If(f.IsDisposed, " (disposed)", "") & If(f.Visible, "", " (dold)"))))
        End If
        If fel IsNot Nothing Then Throw New Exception(fel.Message, fel)
    End Sub

    ''' <summary>The program's default form instances (My.Forms) of the forms' thread.</summary>
    Public ReadOnly Property Fonster As Global.energibehov10B.My.MyProject.MyForms
        Get
            Return Global.energibehov10B.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The main window as the program shows it, its two notices answered.</summary>
    Public Function Huvudfonster() As Energiberakningar
        If Application.OpenForms.OfType(Of Energiberakningar)().Count = 0 Then
            ' A new main window starts as the program does, with no results yet (its Load sets the
            ' design temperature before the location, and a result left by an earlier test would
            ' be recalculated before the location is chosen).
            energimodul.Medeleffekt = 0
        End If
        Dim f As Energiberakningar = Global.energibehov10B.My.MyProject.Forms.Energiberakningar
        If Not f.Visible Then f.Show()
        ' The heat-pump form recalculates through the main window every ten seconds, also just after
        ' a test has closed it, when that makes a main window that never loaded; the tests
        ' recalculate by their own steps.
        Fonster.Varmepump.Timer1.Stop()
        Return f
    End Function

    Private Sub Bevaka(ByVal sender As Object, ByVal e As EventArgs)
        ' A form hidden again may be shown once more (the program keeps its default instances).
        ' A dialog that is still up a second after it was answered (Mono may drop a Close that
        ' comes while the dialog is still being shown) is answered again.
        For Each f As Form In Hanterade.Keys.Where(Function(x) x.IsDisposed OrElse Not x.Visible OrElse Hanterade(x) < Date.Now.AddSeconds(-1)).ToList()
            Hanterade.Remove(f)
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse Hanterade.ContainsKey(f) Then Continue For
            Hanterade(f) = Date.Now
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

End Module
