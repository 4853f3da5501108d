''' <summary>
''' Projects saved (Arkiv, Spara som / Spara), stepped through, opened and deleted (Arkiv,
''' Öppna/Ta bort projekt), each test on a new database of its own in a temporary folder, which
''' holds the one project that EnDS.sql puts in (Postindex 1, Projekt).
''' </summary>
Public Class ProjektTest
    Implements IDisposable

    ''' <summary>Closes the main window, so that the next test starts the program anew.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs on the forms' thread, like every other step on the program's forms, and waits there
        ' for the main window to close.
        Gui.Kor(Sub()
                    ' Mono leaves it disabled after Öppna/Ta bort (the dialog hides itself).
                    Gui.Fonster.Energiberakningar.Enabled = True
                    ' Closing the main window means the next test's Huvudfonster finds no open
                    ' Energiberakningar. It then resets the results and gets a main window that
                    ' loads anew.
                    Gui.Fonster.Energiberakningar.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub Spara_som_lagger_projektet_i_tre_rader_med_den_nya_nyckeln()
        ' The saves run inside Kor. The table reads after it run on the test thread, which sees
        ' the same DataDirectory because that setting belongs to the whole AppDomain.
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = NyDatabas()
                    ' These two values are the same for both saves. They show up as Energi1NSDB
                    ' 100 and FastAvgiftSDB 1200 in the new rows 2 and 3.
                    energimodul.Energi1N = 100
                    energimodul.FastAvgift = 1200
                    SparaSom(f, "Villa", 350.5)
                    SparaSom(f, "Skola", 420)
                End Sub)
        Dim projekt As EnDS.ProjdataDataTable = New EnDSTableAdapters.ProjdataTableAdapter().GetData()
        ' The seeded project keeps key 1, and each Spara som takes the next key, 2 and then 3. The
        ' object name comes from SparaSom, which writes "Hus " before the project name.
        Assert.Equal({"1 Projekt Objekt 0 0", "2 Villa Hus Villa 100 350,5", "3 Skola Hus Skola 100 420"},
                     projekt.Select(Function(r) r.Postindex & " " & r.projSDB & " " & r.objektSDB & " " & r.Energi1NSDB & " " & r.Energi2NSDB))
        ' Key 1 keeps the fixed fee that the new database starts with. Only the rows the test
        ' saved carry 1200.
        Assert.Equal({"1 5625", "2 1200", "3 1200"}, New EnDSTableAdapters.EnergitaxaTableAdapter().GetData().Select(Function(r) r.Postindex & " " & r.FastAvgiftSDB))
        Assert.Equal({1, 2, 3}, New EnDSTableAdapters.VarmepumpTableAdapter().GetData().Select(Function(r) r.Postindex))
        ' Saving opens no message box of its own. The only one allowed is the heat-pump message
        ' that Gui records whatever the project.
        Assert.Empty(Gui.Meddelanden.Where(Function(m) Not m.StartsWith(VarmepumpensIndata)))
    End Sub

    <Fact>
    Public Sub Spara_skriver_i_projektet_som_sparades_eller_oppnades_sist()
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = NyDatabas()
                    SparaSom(f, "Villa", 350.5)
                    SparaSom(f, "Skola", 420)
                    energimodul.Energi2N = 430
                    energimodul.FastAvgift = 900
                    ' Skola was saved last, so this Spara writes 430 and 900 into key 3. Villa
                    ' keeps 350.5 until it is opened below.
                    Spara(f)
                    ' The dialog starts at the first row, Projekt, so one step forward reaches
                    ' Villa.
                    OppnaBort(f, Sub(d)
                                     d.btnNext.PerformClick()
                                     d.Oppnaprojekt.PerformClick()
                                 End Sub)
                    energimodul.Energi2N = 360
                    ' Villa is now the project opened last, so 360 goes into Villa and Skola keeps
                    ' 430.
                    Spara(f)
                End Sub)
        Assert.Equal({"Projekt 0", "Villa 360", "Skola 430"}, New EnDSTableAdapters.ProjdataTableAdapter().GetData().Select(Function(r) r.projSDB & " " & r.Energi2NSDB))
        Dim taxor As EnDS.EnergitaxaDataTable = New EnDSTableAdapters.EnergitaxaTableAdapter().GetData()
        ' Spara overwrites the rows that exist and adds none, so there are still only the three
        ' tariff rows.
        Assert.Equal(3, taxor.Count)
        Assert.Equal(900.0, taxor.FindByPostindex(3).FastAvgiftSDB)
        Assert.Empty(Gui.Meddelanden.Where(Function(m) Not m.StartsWith(VarmepumpensIndata)))
    End Sub

    <Fact>
    Public Sub Pilarna_stegar_genom_projekten()
        Dim visat As New List(Of String)
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = NyDatabas()
                    SparaSom(f, "Villa", 1)
                    SparaSom(f, "Skola", 2)
                    SparaSom(f, "Kontor", 3)
                    OppnaBort(f, Sub(d)
                                     ' Nothing records the first row before any click. The rest
                                     ' try to step back past the start, step forward, jump to the
                                     ' end, step past the end and return to the start.
                                     Dim knappar As Button() = {Nothing, d.btnPrevious, d.btnNext, d.btnLast, d.btnNext, d.btnFirst}
                                     For Each knapp As Button In knappar
                                         If knapp IsNot Nothing Then knapp.PerformClick()
                                         visat.Add(d.ProjektTxt.Text & "/" & d.ObjektTxt.Text & "/" & d.ForstaPostLabel.Text & d.SistaPostLabel.Text)
                                     Next
                                 End Sub)
                End Sub)
        ' The two end labels are empty except after a click that tries to move past an end. The
        ' Skola row is skipped because btnLast jumps straight from Villa to Kontor.
        Assert.Equal({"Projekt/Objekt/", "Projekt/Objekt/Första post", "Villa/Hus Villa/", "Kontor/Hus Kontor/", "Kontor/Hus Kontor/Sista post", "Projekt/Objekt/"}, visat)
    End Sub

    <Fact>
    Public Sub Oppna_laddar_projektet_i_huvudfonstret_och_raknar_om()
        Dim f As Energiberakningar = Nothing
        Gui.Kor(Sub()
                    f = NyDatabas()
                    energimodul.Energi1N = 10
                    SparaSom(f, "Villa", 350.5)
                    energimodul.Energi1N = 100.25
                    SparaSom(f, "Skola", 520)
                    ' These values and texts differ from both saved projects. The assertions
                    ' therefore prove that Öppna loaded Skola into the globals and into the boxes.
                    energimodul.Energi1N = 7
                    energimodul.Energi2N = 8
                    f.Energi1.Text = "7"
                    f.Energi2.Text = "8"
                    OppnaBort(f, Sub(d)
                                     d.btnNext.PerformClick()
                                     ' Two steps from the first row, Projekt, lead past Villa to
                                     ' Skola.
                                     d.btnNext.PerformClick()
                                     d.Oppnaprojekt.PerformClick()
                                 End Sub)
                End Sub)
        Assert.Equal(100.25, energimodul.Energi1N)
        Assert.Equal(520.0, energimodul.Energi2N)
        Assert.Equal("100,25", f.Energi1.Text)
        Assert.Equal("520", f.Energi2.Text)
        ' 520 - 100,25 = 419,75 MWh, in the format "# ##0.###"
        Assert.Equal(" 419,75", f.EnergiTxt.Text)
        Assert.Equal("Skola", energimodul.proj)
        Assert.EndsWith("   Projekt: Skola, Hus Skola", f.Text)
        ' After Öppna the dialog is hidden, not closed, which is why Dispose enables the main
        ' window again.
        Assert.False(Gui.Fonster.Oppnabort.Visible)
        Assert.Empty(Gui.Meddelanden.Where(Function(m) Not m.StartsWith(VarmepumpensIndata)))
    End Sub

    <Fact>
    Public Sub Ta_bort_tar_bort_projektets_tre_rader_efter_fragan()
        Dim visat As String = ""
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = NyDatabas()
                    SparaSom(f, "Villa", 1)
                    SparaSom(f, "Skola", 2)
                    SparaSom(f, "Kontor", 3)
                    ' This answers the confirmation box that btnDelete opens. Gui takes answers in
                    ' order, one per message box.
                    Gui.Svar.Enqueue(DialogResult.Yes)
                    OppnaBort(f, Sub(d)
                                     d.btnNext.PerformClick()
                                     ' The first row is Projekt, so one step forward deletes
                                     ' Villa, key 2.
                                     d.btnDelete.PerformClick()
                                     ' After the delete the dialog shows the first row again,
                                     ' which is why visat is Projekt.
                                     visat = d.ProjektTxt.Text
                                 End Sub)
                End Sub)
        Assert.Equal({"Ta bort projektet?"}, Gui.Meddelanden)
        ' Kontor keeps key 4, so deleting a row leaves a gap and no key is given out again. The
        ' same gap shows in all three tables.
        Assert.Equal({"1 Projekt", "3 Skola", "4 Kontor"}, New EnDSTableAdapters.ProjdataTableAdapter().GetData().Select(Function(r) r.Postindex & " " & r.projSDB))
        Assert.Equal({1, 3, 4}, New EnDSTableAdapters.EnergitaxaTableAdapter().GetData().Select(Function(r) r.Postindex))
        Assert.Equal({1, 3, 4}, New EnDSTableAdapters.VarmepumpTableAdapter().GetData().Select(Function(r) r.Postindex))
        Assert.Equal("Projekt", visat)
    End Sub

    <Fact>
    Public Sub Spara_efter_att_ett_annat_projekt_tagits_bort_skriver_i_det_oppnade()
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = NyDatabas()
                    SparaSom(f, "Villa", 1)
                    SparaSom(f, "Skola", 2)
                    OppnaBort(f, Sub(d)
                                     d.btnNext.PerformClick()
                                     d.Oppnaprojekt.PerformClick()
                                 End Sub)
                    ' The dialog loads anew at each showing and starts again at the first row.
                    Gui.Svar.Enqueue(DialogResult.Yes)
                    ' Two steps from Projekt reach Skola. The project deleted here is not the one
                    ' opened above.
                    OppnaBort(f, Sub(d)
                                     d.btnNext.PerformClick()
                                     d.btnNext.PerformClick()
                                     d.btnDelete.PerformClick()
                                 End Sub)
                    energimodul.Energi2N = 999
                    ' Spara still writes into Villa, the project opened last. Skola's row is gone
                    ' and is not made again.
                    Spara(f)
                End Sub)
        ' The seeded project has 0 in Energi2NSDB.
        Assert.Equal({"Projekt 0", "Villa 999"}, New EnDSTableAdapters.ProjdataTableAdapter().GetData().Select(Function(r) r.projSDB & " " & r.Energi2NSDB))
    End Sub

    <Fact>
    Public Sub Ta_bort_med_Nej_behaller_projektet()
        Gui.Kor(Sub()
                    Dim f As Energiberakningar = NyDatabas()
                    SparaSom(f, "Villa", 1)
                    Gui.Svar.Enqueue(DialogResult.No)
                    ' At the first row this would delete Projekt. Answering No leaves both
                    ' projects and their rows in place.
                    OppnaBort(f, Sub(d) d.btnDelete.PerformClick())
                End Sub)
        Assert.Equal({"Ta bort projektet?"}, Gui.Meddelanden)
        Assert.Equal({"Projekt", "Villa"}, New EnDSTableAdapters.ProjdataTableAdapter().GetData().Select(Function(r) r.projSDB))
        Assert.Equal(2, New EnDSTableAdapters.EnergitaxaTableAdapter().GetData().Count)
        Assert.Equal(2, New EnDSTableAdapters.VarmepumpTableAdapter().GetData().Count)
    End Sub

    <Fact>
    Public Sub En_ny_databas_har_ett_projekt_som_oppnas_men_inte_tas_bort()
        Dim visat As String = ""
        Dim f As Energiberakningar = Nothing
        Gui.Kor(Sub()
                    f = NyDatabas()
                    OppnaBort(f, Sub(d)
                                     visat = d.ProjektTxt.Text & "/" & d.ObjektTxt.Text
                                     ' With one project left, the delete shows the message box
                                     ' below instead of the question. Svar is empty, so Gui
                                     ' answers that box with its first button.
                                     d.btnDelete.PerformClick()
                                     d.Oppnaprojekt.PerformClick()
                                 End Sub)
                End Sub)
        Assert.Equal("Projekt/Objekt", visat)
        Assert.Equal({"Det går inte att ta bort sista posten"}, Gui.Meddelanden.Where(Function(m) Not m.StartsWith(VarmepumpensIndata)))
        ' Opening the only project still puts its name and object into the main window's title.
        Assert.EndsWith("   Projekt: Projekt, Objekt", f.Text)
        Assert.Single(New EnDSTableAdapters.ProjdataTableAdapter().GetData())
    End Sub

    ''' <summary>
    ''' The main window as shown, then a new database in a new folder: DataDirectory points there
    ''' and Oppnabort is made anew, so its adapters create the database on first use.
    ''' </summary>
    ''' <summary>
    ''' The heat-pump intro's own message about its boxes, which Öppna fills: it depends on what
    ''' an earlier heat-pump test left in them, not on the project.
    ''' </summary>
    Private Const VarmepumpensIndata As String = "Fel, kontrollera inslagna värden 3"

    ''' <summary>
    ''' Every test in the class starts here. The main window is shown first, so its Load runs before
    ''' the database folder changes.
    ''' </summary>
    Private Shared Function NyDatabas() As Energiberakningar
        Dim f As Energiberakningar = Gui.Huvudfonster()
        ' Each test gets a new GUID, so no two tests share a database file. The folder itself is
        ' not made here.
        AppDomain.CurrentDomain.SetData("DataDirectory", IO.Path.Combine(IO.Path.GetTempPath(), "energi-" & Guid.NewGuid().ToString("N")))
        Gui.Fonster.Oppnabort = Nothing
        ' Clearing the messages makes the later checks see only the message boxes of this test.
        Gui.Meddelanden.Clear()
        ' The reading dates of the projects saved, as Öppna puts them back into datum1 and datum2.
        energimodul.Dat1 = #1/1/2020#
        energimodul.Dat2 = #12/31/2020#
        Return f
    End Function

    ''' <summary>Arkiv, Spara som: the project is named in the dialog and saved.</summary>
    Private Shared Sub SparaSom(ByVal f As Energiberakningar, ByVal projekt As String, ByVal energi2 As Double)
        energimodul.Energi2N = energi2
        ' The action must be queued before the click. The click shows the dialog modally and
        ' returns only after the action has closed it, and Gui hands out the queued actions in
        ' order.
        Gui.Dialoger.Enqueue(Sub(d)
                                 Dim dialog As SparaSomProj = d
                                 dialog.ProjektTxt.Text = projekt
                                 dialog.ObjektTxt.Text = "Hus " & projekt
                                 dialog.SparaKnp.PerformClick()
                             End Sub)
        ' PerformClick returns only when the save dialog has closed. Any exception in the dialog
        ' step reaches Kor, which passes it on to the test.
        f.SparaSomMnu.PerformClick()
    End Sub

    ''' <summary>Arkiv, Spara, and Spara in the dialog.</summary>
    Private Shared Sub Spara(ByVal f As Energiberakningar)
        Gui.Dialoger.Enqueue(Sub(d) CType(d, SparaProj).SparaKnp.PerformClick())
        f.SparaMnu.PerformClick()
    End Sub

    ''' <summary>
    ''' Arkiv, Öppna/Ta bort projekt. The clicks run once the dialog is shown, so that the message
    ''' boxes they open are answered; Avbryt closes the dialog if they leave it open.
    ''' </summary>
    Private Shared Sub OppnaBort(ByVal f As Energiberakningar, ByVal klick As Action(Of Oppnabort))
        Dim fel As Exception = Nothing
        ' BeginInvoke delays the clicks until Gui's watcher has returned and restarted its timer.
        ' A message box opened straight from the queued action would otherwise never be answered.
        Gui.Dialoger.Enqueue(Sub(d) d.BeginInvoke(Sub()
                                                      Dim dialog As Oppnabort = d
                                                      Try
                                                          klick(dialog)
                                                      Catch ex As Exception
                                                          ' The clicks run from the dialog's message loop and
                                                          ' not inside the menu click. The error is kept here
                                                          ' and thrown once the menu click has returned.
                                                          fel = ex
                                                      End Try
                                                      ' If the clicks left the dialog open, Avbryt closes
                                                      ' it. Without this, the menu click would not return
                                                      ' and Kor would run out of time.
                                                      If dialog.Visible Then dialog.btnClear.PerformClick()
                                                  End Sub))
        f.OppnaMnu.PerformClick()
        If fel IsNot Nothing Then Throw fel
    End Sub

End Class
