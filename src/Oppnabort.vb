' Lets the user step through the saved projects, open one into the program's shared variables and
' the controls of its other forms, delete one, or save the current state back. Load fills the
' three tables of one dataset: Projdata, Energitaxa and Varmepump. The rows that belong to one
' project share one Postindex. inc is the position of the Projdata row shown, and MaxRows counts
' those rows. Opening copies row inc and its two partner rows outward, then calls Energimangd and
' vveffektPrd on Energiberakningar and hides the dialog, while Spara reads the same variables and
' controls back into rows. Load must run before any other member here, since it fills the tables
' and sets MaxRows and inc.
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Convert
Imports System.Math
Public Class Oppnabort
    ''' <summary>
    ''' MaxRows is the number of Projdata rows; Load sets it and each delete lowers it by one. inc
    ''' is the position of the row shown: it is -1 after Load, before anything is shown, and the
    ''' buttons keep it between 0 and MaxRows - 1 after that. Open and delete both act on the row at
    ''' inc, not on PINrProj.
    ''' </summary>
    Public MaxRows, inc As Integer
    ''' <summary>
    ''' The one dataset that all three adapters fill and write back. Open, delete and Spara pair the
    ''' rows of the three tables by their shared Postindex, never by position, except for the
    ''' Projdata row taken at inc.
    ''' </summary>
    Dim DSny As EnDS = New EnDS
    ''' <summary>
    ''' Each adapter reads and writes only its own table, so every save or delete below makes one
    ''' Update call per table, three in all.
    ''' </summary>
    Dim EnergitaxaTableAdapter As EnDSTableAdapters.EnergitaxaTableAdapter = New EnDSTableAdapters.EnergitaxaTableAdapter
    Dim ProjdataTableAdapter As EnDSTableAdapters.ProjdataTableAdapter = New EnDSTableAdapters.ProjdataTableAdapter
    Dim VarmepumpTableAdapter As EnDSTableAdapters.VarmepumpTableAdapter = New EnDSTableAdapters.VarmepumpTableAdapter
    Dim EnergitaxaTabell As EnDS.EnergitaxaDataTable
    ''' <summary>
    ''' The Rad rows hold the stored project that open, delete or a plain Spara is working on. The
    ''' New rows are used only while Spara builds a project under SparaSomFlagga.
    ''' </summary>
    Dim EnergitaxaRad, NewEnergitaxaRow As EnDS.EnergitaxaRow
    Dim ProjDataTabell As EnDS.ProjdataDataTable
    Dim ProjDataRad, NewProjDataRow As EnDS.ProjdataRow
    Dim VarmepumpTabell As EnDS.VarmepumpDataTable
    Dim VarmepumpRad, NewVarmepumpRow As EnDS.VarmepumpRow
    ''' <summary>
    ''' Writes the current globals and control states to the database. When SparaSomFlagga is set,
    ''' new rows are built in all three tables. Otherwise the fields are written into ProjDataRad,
    ''' EnergitaxaRad and VarmepumpRad, found by PINrProj, which Oppnaprojekt_Click and a Spara som
    ''' set. So in that mode a project must have been opened or saved first, or those rows are
    ''' Nothing.
    ''' </summary>
    Public Sub Spara()
        'Sparar
        Me.Cursor = Cursors.WaitCursor
        ' Both branches write the same fields from the same sources, and Oppnaprojekt_Click reads
        ' them back. A field that is added or renamed must be changed in all three places, or it
        ' is saved in one mode only or never restored.
        If SparaSomFlagga Then
            ' NewProjdataRow and the other two calls make rows with their table's columns that are
            ' not yet in any table. They stay detached until the Rows.Add calls after the If, so
            ' nothing reaches the dataset if a line in this branch throws.
            NewProjDataRow = DSny.Projdata.NewProjdataRow
            NewEnergitaxaRow = DSny.Energitaxa.NewEnergitaxaRow
            NewVarmepumpRow = DSny.Varmepump.NewVarmepumpRow
            'Projdata
            NewProjDataRow.ByggnadArValjSDB = ProjektFrm.ByggnadArValj.SelectedIndex
            ' FlaggaAvancerat, the dates and the numbers that follow come from shared variables,
            ' not from controls, so they must have been updated before Spara runs.
            NewProjDataRow.FlaggaAvanceratBooleanDB = FlaggaAvancerat
            NewProjDataRow.Dat1DateDB = Dat1
            NewProjDataRow.Dat2DateDB = Dat2
            NewProjDataRow.Energi1NSDB = Energi1N
            NewProjDataRow.Energi2NSDB = Energi2N
            NewProjDataRow.Flode1NSDB = Flode1N
            NewProjDataRow.Flode2NSDB = Flode2N
            NewProjDataRow.VPQ1PerDB = VPQ1Per
            NewProjDataRow.DTVVSDB = DTVV
            NewProjDataRow.VVAndelSDB = VVAndel
            ' These controls are read directly from the other forms: Energiberakningar,
            ' BorrhalFrm, Energtaxor, VarmepumpIntro and Varmepump. Those forms must hold the
            ' current choices when Spara runs.
            NewProjDataRow.VVOptDB = Energiberakningar.VVOpt.Checked
            NewProjDataRow.KVOptDB = Energiberakningar.KVOpt.Checked
            NewProjDataRow.UtemedelSDB = Utemedel
            NewProjDataRow.InnetemperaturSDB = Innetemperatur
            NewProjDataRow.PannaVSDB = PannaV
            NewProjDataRow.EnergitypDB = Energiberakningar.EnergiCP.SelectedIndex
            NewProjDataRow.OrtDB = Energiberakningar.OrtValjare.SelectedIndex
            NewProjDataRow.UtedimSDB = Energiberakningar.DimuteValj.SelectedIndex
            NewProjDataRow.BhBergartValjDB = BorrhalFrm.BergartCBox.SelectedIndex
            NewProjDataRow.BhKollektorValjDB = BorrhalFrm.BhKollektorCBox.SelectedIndex
            NewProjDataRow.BhKBValjDB = BorrhalFrm.BhKBCBox.SelectedIndex
            NewProjDataRow.BhBorrhalValjDB = BorrhalFrm.BhBorrhalCBox.SelectedIndex
            NewProjDataRow.BhTidValjSDB = BorrhalFrm.BhTidCBox.SelectedIndex
            NewProjDataRow.BhRorGemDNValjDB = BorrhalFrm.BhRorGemDNCBox.SelectedIndex
            NewProjDataRow.BhVarmeledSDB = BhVarmeledMark
            NewProjDataRow.BhMarkTempSDB = BhMarkTemp
            NewProjDataRow.BhKBFlodeSDB = BhKBFlode
            NewProjDataRow.BhLangdSDB = BhLangd
            NewProjDataRow.BhLangdEjAktSDB = BhLangdEjAkt
            NewProjDataRow.BhKBMangdSDB = BhKBMangd
            NewProjDataRow.BhKBAvstRorSDB = BhKBAvstRor
            NewProjDataRow.BhVarmeledVattenSDB = BhVarmeledVatten
            NewProjDataRow.BhBorrhalAntalSDB = BhBorrhalAntal
            NewProjDataRow.BhKBPumpVerknSDB = BhKBPumpVerkn
            NewProjDataRow.BhKBTryckfallOvrigtSDB = BhKBTryckfallOvrigt
            NewProjDataRow.BhRorLangdGemSDB = BhRorLangdGem
            ' The twelve entries of PannaVerknM, index 0 to 11, go to the columns numbered 1 to
            ' 12, so index k lands in column k + 1. For example, PannaVerknM(0) goes to
            ' PannaVerknM1SDB and PannaVerknM(11) to PannaVerknM12SDB. Every twelve-entry array
            ' below follows the same shift.
            NewProjDataRow.PannaVerknM1SDB = PannaVerknM(0)
            NewProjDataRow.PannaVerknM2SDB = PannaVerknM(1)
            NewProjDataRow.PannaVerknM3SDB = PannaVerknM(2)
            NewProjDataRow.PannaVerknM4SDB = PannaVerknM(3)
            NewProjDataRow.PannaVerknM5SDB = PannaVerknM(4)
            NewProjDataRow.PannaVerknM6SDB = PannaVerknM(5)
            NewProjDataRow.PannaVerknM7SDB = PannaVerknM(6)
            NewProjDataRow.PannaVerknM8SDB = PannaVerknM(7)
            NewProjDataRow.PannaVerknM9SDB = PannaVerknM(8)
            NewProjDataRow.PannaVerknM10SDB = PannaVerknM(9)
            NewProjDataRow.PannaVerknM11SDB = PannaVerknM(10)
            NewProjDataRow.PannaVerknM12SDB = PannaVerknM(11)
            ' VVKorr goes to columns named only VV1 to VV12, with the same shift of one between
            ' index and column number. Open reads them back under those names.
            NewProjDataRow.VV1 = VVKorr(0)
            NewProjDataRow.VV2 = VVKorr(1)
            NewProjDataRow.VV3 = VVKorr(2)
            NewProjDataRow.VV4 = VVKorr(3)
            NewProjDataRow.VV5 = VVKorr(4)
            NewProjDataRow.VV6 = VVKorr(5)
            NewProjDataRow.VV7 = VVKorr(6)
            NewProjDataRow.VV8 = VVKorr(7)
            NewProjDataRow.VV9 = VVKorr(8)
            NewProjDataRow.VV10 = VVKorr(9)
            NewProjDataRow.VV11 = VVKorr(10)
            NewProjDataRow.VV12 = VVKorr(11)
            ' proj and objekt fill the ProjSDB and ObjektSDB columns that NavigateRecords reads by
            ' name, so they are what the list in this dialog shows.
            NewProjDataRow.projSDB = proj
            NewProjDataRow.objektSDB = objekt
            NewProjDataRow.BOASDB = BOA
            'Energitaxa
            NewEnergitaxaRow.FastAvgiftGasSDB = FastAvgiftGas
            NewEnergitaxaRow.OljekostSDB = Oljekost
            NewEnergitaxaRow.FastAvgiftElSDB = FastAvgiftEl
            NewEnergitaxaRow.FastAvgiftSDB = FastAvgift
            NewEnergitaxaRow.EavgiftEgetSDB = EavgiftEget
            NewEnergitaxaRow.EffektAvgiftSDB = EffektAvgift
            NewEnergitaxaRow.ElHogAvgiftM1SDB = ElHogAvgiftM(0)
            NewEnergitaxaRow.ElHogAvgiftM2SDB = ElHogAvgiftM(1)
            NewEnergitaxaRow.ElHogAvgiftM3SDB = ElHogAvgiftM(2)
            NewEnergitaxaRow.ElHogAvgiftM4SDB = ElHogAvgiftM(3)
            NewEnergitaxaRow.ElHogAvgiftM5SDB = ElHogAvgiftM(4)
            NewEnergitaxaRow.ElHogAvgiftM6SDB = ElHogAvgiftM(5)
            NewEnergitaxaRow.ElHogAvgiftM7SDB = ElHogAvgiftM(6)
            NewEnergitaxaRow.ElHogAvgiftM8SDB = ElHogAvgiftM(7)
            NewEnergitaxaRow.ElHogAvgiftM9SDB = ElHogAvgiftM(8)
            NewEnergitaxaRow.ElHogAvgiftM10SDB = ElHogAvgiftM(9)
            NewEnergitaxaRow.ElHogAvgiftM11SDB = ElHogAvgiftM(10)
            NewEnergitaxaRow.ElHogAvgiftM12SDB = ElHogAvgiftM(11)
            NewEnergitaxaRow.ElLogAvgiftM1SDB = ElLogAvgiftM(0)
            NewEnergitaxaRow.ElLogAvgiftM2SDB = ElLogAvgiftM(1)
            NewEnergitaxaRow.ElLogAvgiftM3SDB = ElLogAvgiftM(2)
            NewEnergitaxaRow.ElLogAvgiftM4SDB = ElLogAvgiftM(3)
            NewEnergitaxaRow.ElLogAvgiftM5SDB = ElLogAvgiftM(4)
            NewEnergitaxaRow.ElLogAvgiftM6SDB = ElLogAvgiftM(5)
            NewEnergitaxaRow.ElLogAvgiftM7SDB = ElLogAvgiftM(6)
            NewEnergitaxaRow.ElLogAvgiftM8SDB = ElLogAvgiftM(7)
            NewEnergitaxaRow.ElLogAvgiftM9SDB = ElLogAvgiftM(8)
            NewEnergitaxaRow.ElLogAvgiftM10SDB = ElLogAvgiftM(9)
            NewEnergitaxaRow.ElLogAvgiftM11SDB = ElLogAvgiftM(10)
            NewEnergitaxaRow.ElLogAvgiftM12SDB = ElLogAvgiftM(11)

            ' ElLogTidM is stored beside the two price arrays, with the same index shift as
            ' theirs.
            NewEnergitaxaRow.ElLogTidM1SDB = ElLogTidM(0)
            NewEnergitaxaRow.ElLogTidM2SDB = ElLogTidM(1)
            NewEnergitaxaRow.ElLogTidM3SDB = ElLogTidM(2)
            NewEnergitaxaRow.ElLogTidM4SDB = ElLogTidM(3)
            NewEnergitaxaRow.ElLogTidM5SDB = ElLogTidM(4)
            NewEnergitaxaRow.ElLogTidM6SDB = ElLogTidM(5)
            NewEnergitaxaRow.ElLogTidM7SDB = ElLogTidM(6)
            NewEnergitaxaRow.ElLogTidM8SDB = ElLogTidM(7)
            NewEnergitaxaRow.ElLogTidM9SDB = ElLogTidM(8)
            NewEnergitaxaRow.ElLogTidM10SDB = ElLogTidM(9)
            NewEnergitaxaRow.ElLogTidM11SDB = ElLogTidM(10)
            NewEnergitaxaRow.ElLogTidM12SDB = ElLogTidM(11)

            NewEnergitaxaRow.EnergiavgiftM1SDB = EnergiavgiftM(0)
            NewEnergitaxaRow.EnergiavgiftM2SDB = EnergiavgiftM(1)
            NewEnergitaxaRow.EnergiavgiftM3SDB = EnergiavgiftM(2)
            NewEnergitaxaRow.EnergiavgiftM4SDB = EnergiavgiftM(3)
            NewEnergitaxaRow.EnergiavgiftM5SDB = EnergiavgiftM(4)
            NewEnergitaxaRow.EnergiavgiftM6SDB = EnergiavgiftM(5)
            NewEnergitaxaRow.EnergiavgiftM7SDB = EnergiavgiftM(6)
            NewEnergitaxaRow.EnergiavgiftM8SDB = EnergiavgiftM(7)
            NewEnergitaxaRow.EnergiavgiftM9SDB = EnergiavgiftM(8)
            NewEnergitaxaRow.EnergiavgiftM10SDB = EnergiavgiftM(9)
            NewEnergitaxaRow.EnergiavgiftM11SDB = EnergiavgiftM(10)
            NewEnergitaxaRow.EnergiavgiftM12SDB = EnergiavgiftM(11)

            NewEnergitaxaRow.FlodesavgiftM1SDB = FlodesavgiftM(0)
            NewEnergitaxaRow.FlodesavgiftM2SDB = FlodesavgiftM(1)
            NewEnergitaxaRow.FlodesavgiftM3SDB = FlodesavgiftM(2)
            NewEnergitaxaRow.FlodesavgiftM4SDB = FlodesavgiftM(3)
            NewEnergitaxaRow.FlodesavgiftM5SDB = FlodesavgiftM(4)
            NewEnergitaxaRow.FlodesavgiftM6SDB = FlodesavgiftM(5)
            NewEnergitaxaRow.FlodesavgiftM7SDB = FlodesavgiftM(6)
            NewEnergitaxaRow.FlodesavgiftM8SDB = FlodesavgiftM(7)
            NewEnergitaxaRow.FlodesavgiftM9SDB = FlodesavgiftM(8)
            NewEnergitaxaRow.FlodesavgiftM10SDB = FlodesavgiftM(9)
            NewEnergitaxaRow.FlodesavgiftM11SDB = FlodesavgiftM(10)
            NewEnergitaxaRow.FlodesavgiftM12SDB = FlodesavgiftM(11)
            NewEnergitaxaRow.EffektavgiftFJVM1SDB = EffektavgiftFJVM(0)
            NewEnergitaxaRow.EffektavgiftFJVM2SDB = EffektavgiftFJVM(1)
            NewEnergitaxaRow.EffektavgiftFJVM3SDB = EffektavgiftFJVM(2)
            NewEnergitaxaRow.EffektavgiftFJVM4SDB = EffektavgiftFJVM(3)
            NewEnergitaxaRow.EffektavgiftFJVM5SDB = EffektavgiftFJVM(4)
            NewEnergitaxaRow.EffektavgiftFJVM6SDB = EffektavgiftFJVM(5)
            NewEnergitaxaRow.EffektavgiftFJVM7SDB = EffektavgiftFJVM(6)
            NewEnergitaxaRow.EffektavgiftFJVM8SDB = EffektavgiftFJVM(7)
            NewEnergitaxaRow.EffektavgiftFJVM9SDB = EffektavgiftFJVM(8)
            NewEnergitaxaRow.EffektavgiftFJVM10SDB = EffektavgiftFJVM(9)
            NewEnergitaxaRow.EffektavgiftFJVM11SDB = EffektavgiftFJVM(10)
            NewEnergitaxaRow.EffektavgiftFJVM12SDB = EffektavgiftFJVM(11)

            ' The four Eavgift option states are saved as four separate Booleans rather than as
            ' one choice. Open sets all four back in this same order.
            NewEnergitaxaRow.EavgiftBerOptDB = Energtaxor.EavgiftBerOpt.Checked
            NewEnergitaxaRow.EavgiftEne22OptDB = Energtaxor.EavgiftEne22Opt.Checked
            NewEnergitaxaRow.EavgiftEne21OptDB = Energtaxor.EavgiftEne21Opt.Checked
            NewEnergitaxaRow.EavgiftEgetOptDB = Energtaxor.EavgiftEgetOpt.Checked
            'Varmepump
            NewVarmepumpRow.VPQ1SDB = VPQ1
            NewVarmepumpRow.VPQ2SDB = VPQ2
            NewVarmepumpRow.VPESDB = VPE
            NewVarmepumpRow.VPCOPSDB1 = VPCOP
            NewVarmepumpRow.KondenseringSDB = Kondensering
            NewVarmepumpRow.ForangningSDB = Forangning
            NewVarmepumpRow.Q1CkbDB = VarmepumpIntro.Q1Ckb.Checked
            NewVarmepumpRow.Q2CkbDB = VarmepumpIntro.Q2Ckb.Checked
            NewVarmepumpRow.ElCkbDB = VarmepumpIntro.ElCkb.Checked
            NewVarmepumpRow.COPCkbDB = VarmepumpIntro.COPCkb.Checked
            ' EgnavardenFlagga is kept in the Varmepump row rather than in Projdata, and open
            ' reads it from there.
            NewVarmepumpRow.EgnavardenFlaggaBooleanDB1 = EgnavardenFlagga
            ' VPRTyp and KBX are saved as plain numbers. Open turns them back into a checked radio
            ' button only for the values it lists: 1, 3, 4 and 5 for VPRTyp, and 1 to 5 for KBX.
            NewVarmepumpRow.VPRTypDB = VPRTyp
            NewVarmepumpRow.KomptypHeOptDB = Varmepump.KomptypHeOpt.Checked
            NewVarmepumpRow.KomptypScOptDB = Varmepump.KomptypScOpt.Checked
            NewVarmepumpRow.KomptypSeOptDB = Varmepump.KomptypSeOpt.Checked
            NewVarmepumpRow.VPForeOptDB = Varmepump.VPForeOpt.Checked
            NewVarmepumpRow.VPEfterOptDB = Varmepump.VPEfterOpt.Checked
            NewVarmepumpRow.VPParallellOptDB = Varmepump.VPParallellOpt.Checked
            ' The four R options are stored as one Boolean each, like the Komptyp and VP options
            ' above it.
            NewVarmepumpRow.R5545OptDB = Varmepump.R5545Opt.Checked
            NewVarmepumpRow.R6040OptDB = Varmepump.R6040Opt.Checked
            NewVarmepumpRow.R7045OptDB = Varmepump.R7045Opt.Checked
            NewVarmepumpRow.R8060OptDB = Varmepump.R8060Opt.Checked

            NewVarmepumpRow.KBXDB = KBX

            ' These four are stored as the raw text of their boxes, not as parsed numbers.
            ' Whatever was typed, even text that is not a number, comes back unchanged on open.
            NewVarmepumpRow.Q2VVTxtDB = Varmepump.Q2VVTxt.Text
            NewVarmepumpRow.Q1VVTxtDB = Varmepump.Q1VVTxt.Text
            NewVarmepumpRow.EVVTxtDB = Varmepump.EVVTxt.Text
            NewVarmepumpRow.COPVVTxtDB = Varmepump.COPVVTxt.Text

            ' Q1M, Q2M, EM, COPM and VPtimKorr use the same index shift as the arrays above; for
            ' example, Q1M(5) goes to Q1M6SDB and VPtimKorr(11) to VPtimKorr12SDB.
            NewVarmepumpRow.Q1M1SDB = Q1M(0)
            NewVarmepumpRow.Q1M2SDB = Q1M(1)
            NewVarmepumpRow.Q1M3SDB = Q1M(2)
            NewVarmepumpRow.Q1M4SDB = Q1M(3)
            NewVarmepumpRow.Q1M5SDB = Q1M(4)
            NewVarmepumpRow.Q1M6SDB = Q1M(5)
            NewVarmepumpRow.Q1M7SDB = Q1M(6)
            NewVarmepumpRow.Q1M8SDB = Q1M(7)
            NewVarmepumpRow.Q1M9SDB = Q1M(8)
            NewVarmepumpRow.Q1M10SDB = Q1M(9)
            NewVarmepumpRow.Q1M11SDB = Q1M(10)
            NewVarmepumpRow.Q1M12SDB = Q1M(11)
            NewVarmepumpRow.Q2M1SDB = Q2M(0)
            NewVarmepumpRow.Q2M2SDB = Q2M(1)
            NewVarmepumpRow.Q2M3SDB = Q2M(2)
            NewVarmepumpRow.Q2M4SDB = Q2M(3)
            NewVarmepumpRow.Q2M5SDB = Q2M(4)
            NewVarmepumpRow.Q2M6SDB = Q2M(5)
            NewVarmepumpRow.Q2M7SDB = Q2M(6)
            NewVarmepumpRow.Q2M8SDB = Q2M(7)
            NewVarmepumpRow.Q2M9SDB = Q2M(8)
            NewVarmepumpRow.Q2M10SDB = Q2M(9)
            NewVarmepumpRow.Q2M11SDB = Q2M(10)
            NewVarmepumpRow.Q2M12SDB = Q2M(11)
            NewVarmepumpRow.EM1SDB = EM(0)
            NewVarmepumpRow.EM2SDB = EM(1)
            NewVarmepumpRow.EM3SDB = EM(2)
            NewVarmepumpRow.EM4SDB = EM(3)
            NewVarmepumpRow.EM5SDB = EM(4)
            NewVarmepumpRow.EM6SDB = EM(5)
            NewVarmepumpRow.EM7SDB = EM(6)
            NewVarmepumpRow.EM8SDB = EM(7)
            NewVarmepumpRow.EM9SDB = EM(8)
            NewVarmepumpRow.EM10SDB = EM(9)
            NewVarmepumpRow.EM11SDB = EM(10)
            NewVarmepumpRow.EM12SDB = EM(11)
            NewVarmepumpRow.COPM1SDB = COPM(0)
            NewVarmepumpRow.COPM2SDB = COPM(1)
            NewVarmepumpRow.COPM3SDB = COPM(2)
            NewVarmepumpRow.COPM4SDB = COPM(3)
            NewVarmepumpRow.COPM5SDB = COPM(4)
            NewVarmepumpRow.COPM6SDB = COPM(5)
            NewVarmepumpRow.COPM7SDB = COPM(6)
            NewVarmepumpRow.COPM8SDB = COPM(7)
            NewVarmepumpRow.COPM9SDB = COPM(8)
            NewVarmepumpRow.COPM10SDB = COPM(9)
            NewVarmepumpRow.COPM11SDB = COPM(10)
            NewVarmepumpRow.COPM12SDB = COPM(11)
            NewVarmepumpRow.VPtimKorr1SDB = VPtimKorr(0)
            NewVarmepumpRow.VPtimKorr2SDB = VPtimKorr(1)
            NewVarmepumpRow.VPtimKorr3SDB = VPtimKorr(2)
            NewVarmepumpRow.VPtimKorr4SDB = VPtimKorr(3)
            NewVarmepumpRow.VPtimKorr5SDB = VPtimKorr(4)
            NewVarmepumpRow.VPtimKorr6SDB = VPtimKorr(5)
            NewVarmepumpRow.VPtimKorr7SDB = VPtimKorr(6)
            NewVarmepumpRow.VPtimKorr8SDB = VPtimKorr(7)
            NewVarmepumpRow.VPtimKorr9SDB = VPtimKorr(8)
            NewVarmepumpRow.VPtimKorr10SDB = VPtimKorr(9)
            NewVarmepumpRow.VPtimKorr11SDB = VPtimKorr(10)
            NewVarmepumpRow.VPtimKorr12SDB = VPtimKorr(11)
        Else
            ' Load fills the tables anew at each showing of the dialog, which takes the rows out of
            ' them, so the rows of the project opened or saved last are found again by its Postindex.
            ProjDataRad = DSny.Projdata.FindByPostindex(PINrProj)
            EnergitaxaRad = DSny.Energitaxa.FindByPostindex(PINrProj)
            VarmepumpRad = DSny.Varmepump.FindByPostindex(PINrProj)
            'Projdata
            ProjDataRad.ByggnadArValjSDB = ProjektFrm.ByggnadArValj.SelectedIndex
            ProjDataRad.FlaggaAvanceratBooleanDB = FlaggaAvancerat
            ProjDataRad.Dat1DateDB = Dat1
            ProjDataRad.Dat2DateDB = Dat2
            ProjDataRad.Energi1NSDB = Energi1N
            ProjDataRad.Energi2NSDB = Energi2N
            ProjDataRad.Flode1NSDB = Flode1N
            ProjDataRad.Flode2NSDB = Flode2N
            ProjDataRad.VPQ1PerDB = VPQ1Per
            ProjDataRad.DTVVSDB = DTVV
            ProjDataRad.VVAndelSDB = VVAndel
            ProjDataRad.VVOptDB = Energiberakningar.VVOpt.Checked
            ProjDataRad.KVOptDB = Energiberakningar.KVOpt.Checked
            ProjDataRad.UtemedelSDB = Utemedel
            ProjDataRad.InnetemperaturSDB = Innetemperatur
            ProjDataRad.PannaVSDB = PannaV
            ProjDataRad.EnergitypDB = Energiberakningar.EnergiCP.SelectedIndex
            ProjDataRad.OrtDB = Energiberakningar.OrtValjare.SelectedIndex
            ProjDataRad.UtedimSDB = Energiberakningar.DimuteValj.SelectedIndex
            ProjDataRad.BhBergartValjDB = BorrhalFrm.BergartCBox.SelectedIndex
            ProjDataRad.BhKollektorValjDB = BorrhalFrm.BhKollektorCBox.SelectedIndex
            ProjDataRad.BhKBValjDB = BorrhalFrm.BhKBCBox.SelectedIndex
            ProjDataRad.BhBorrhalValjDB = BorrhalFrm.BhBorrhalCBox.SelectedIndex
            ProjDataRad.BhTidValjSDB = BorrhalFrm.BhTidCBox.SelectedIndex
            ProjDataRad.BhRorGemDNValjDB = BorrhalFrm.BhRorGemDNCBox.SelectedIndex
            ProjDataRad.BhVarmeledSDB = BhVarmeledMark
            ProjDataRad.BhMarkTempSDB = BhMarkTemp
            ProjDataRad.BhKBFlodeSDB = BhKBFlode
            ProjDataRad.BhLangdSDB = BhLangd
            ProjDataRad.BhLangdEjAktSDB = BhLangdEjAkt
            ProjDataRad.BhKBMangdSDB = BhKBMangd
            ProjDataRad.BhKBAvstRorSDB = BhKBAvstRor
            ProjDataRad.BhVarmeledVattenSDB = BhVarmeledVatten
            ProjDataRad.BhBorrhalAntalSDB = BhBorrhalAntal
            ProjDataRad.BhKBPumpVerknSDB = BhKBPumpVerkn
            ProjDataRad.BhKBTryckfallOvrigtSDB = BhKBTryckfallOvrigt
            ProjDataRad.BhRorLangdGemSDB = BhRorLangdGem
            ProjDataRad.PannaVerknM1SDB = PannaVerknM(0)
            ProjDataRad.PannaVerknM2SDB = PannaVerknM(1)
            ProjDataRad.PannaVerknM3SDB = PannaVerknM(2)
            ProjDataRad.PannaVerknM4SDB = PannaVerknM(3)
            ProjDataRad.PannaVerknM5SDB = PannaVerknM(4)
            ProjDataRad.PannaVerknM6SDB = PannaVerknM(5)
            ProjDataRad.PannaVerknM7SDB = PannaVerknM(6)
            ProjDataRad.PannaVerknM8SDB = PannaVerknM(7)
            ProjDataRad.PannaVerknM9SDB = PannaVerknM(8)
            ProjDataRad.PannaVerknM10SDB = PannaVerknM(9)
            ProjDataRad.PannaVerknM11SDB = PannaVerknM(10)
            ProjDataRad.PannaVerknM12SDB = PannaVerknM(11)
            ProjDataRad.VV1 = VVKorr(0)
            ProjDataRad.VV2 = VVKorr(1)
            ProjDataRad.VV3 = VVKorr(2)
            ProjDataRad.VV4 = VVKorr(3)
            ProjDataRad.VV5 = VVKorr(4)
            ProjDataRad.VV6 = VVKorr(5)
            ProjDataRad.VV7 = VVKorr(6)
            ProjDataRad.VV8 = VVKorr(7)
            ProjDataRad.VV9 = VVKorr(8)
            ProjDataRad.VV10 = VVKorr(9)
            ProjDataRad.VV11 = VVKorr(10)
            ProjDataRad.VV12 = VVKorr(11)
            ' The names of the stored project are overwritten here. A plain save made under new
            ' names therefore changes the existing project and keeps its Postindex, rather than
            ' adding a new one.
            ProjDataRad.projSDB = proj
            ProjDataRad.objektSDB = objekt
            ProjDataRad.BOASDB = BOA
            'Energitaxa
            EnergitaxaRad.FastAvgiftGasSDB = FastAvgiftGas
            EnergitaxaRad.OljekostSDB = Oljekost
            EnergitaxaRad.FastAvgiftElSDB = FastAvgiftEl
            EnergitaxaRad.FastAvgiftSDB = FastAvgift
            EnergitaxaRad.EavgiftEgetSDB = EavgiftEget
            EnergitaxaRad.EffektAvgiftSDB = EffektAvgift
            EnergitaxaRad.ElHogAvgiftM1SDB = ElHogAvgiftM(0)
            EnergitaxaRad.ElHogAvgiftM2SDB = ElHogAvgiftM(1)
            EnergitaxaRad.ElHogAvgiftM3SDB = ElHogAvgiftM(2)
            EnergitaxaRad.ElHogAvgiftM4SDB = ElHogAvgiftM(3)
            EnergitaxaRad.ElHogAvgiftM5SDB = ElHogAvgiftM(4)
            EnergitaxaRad.ElHogAvgiftM6SDB = ElHogAvgiftM(5)
            EnergitaxaRad.ElHogAvgiftM7SDB = ElHogAvgiftM(6)
            EnergitaxaRad.ElHogAvgiftM8SDB = ElHogAvgiftM(7)
            EnergitaxaRad.ElHogAvgiftM9SDB = ElHogAvgiftM(8)
            EnergitaxaRad.ElHogAvgiftM10SDB = ElHogAvgiftM(9)
            EnergitaxaRad.ElHogAvgiftM11SDB = ElHogAvgiftM(10)
            EnergitaxaRad.ElHogAvgiftM12SDB = ElHogAvgiftM(11)
            EnergitaxaRad.ElLogAvgiftM1SDB = ElLogAvgiftM(0)
            EnergitaxaRad.ElLogAvgiftM2SDB = ElLogAvgiftM(1)
            EnergitaxaRad.ElLogAvgiftM3SDB = ElLogAvgiftM(2)
            EnergitaxaRad.ElLogAvgiftM4SDB = ElLogAvgiftM(3)
            EnergitaxaRad.ElLogAvgiftM5SDB = ElLogAvgiftM(4)
            EnergitaxaRad.ElLogAvgiftM6SDB = ElLogAvgiftM(5)
            EnergitaxaRad.ElLogAvgiftM7SDB = ElLogAvgiftM(6)
            EnergitaxaRad.ElLogAvgiftM8SDB = ElLogAvgiftM(7)
            EnergitaxaRad.ElLogAvgiftM9SDB = ElLogAvgiftM(8)
            EnergitaxaRad.ElLogAvgiftM10SDB = ElLogAvgiftM(9)
            EnergitaxaRad.ElLogAvgiftM11SDB = ElLogAvgiftM(10)
            EnergitaxaRad.ElLogAvgiftM12SDB = ElLogAvgiftM(11)

            EnergitaxaRad.ElLogTidM1SDB = ElLogTidM(0)
            EnergitaxaRad.ElLogTidM2SDB = ElLogTidM(1)
            EnergitaxaRad.ElLogTidM3SDB = ElLogTidM(2)
            EnergitaxaRad.ElLogTidM4SDB = ElLogTidM(3)
            EnergitaxaRad.ElLogTidM5SDB = ElLogTidM(4)
            EnergitaxaRad.ElLogTidM6SDB = ElLogTidM(5)
            EnergitaxaRad.ElLogTidM7SDB = ElLogTidM(6)
            EnergitaxaRad.ElLogTidM8SDB = ElLogTidM(7)
            EnergitaxaRad.ElLogTidM9SDB = ElLogTidM(8)
            EnergitaxaRad.ElLogTidM10SDB = ElLogTidM(9)
            EnergitaxaRad.ElLogTidM11SDB = ElLogTidM(10)
            EnergitaxaRad.ElLogTidM12SDB = ElLogTidM(11)

            EnergitaxaRad.EnergiavgiftM1SDB = EnergiavgiftM(0)
            EnergitaxaRad.EnergiavgiftM2SDB = EnergiavgiftM(1)
            EnergitaxaRad.EnergiavgiftM3SDB = EnergiavgiftM(2)
            EnergitaxaRad.EnergiavgiftM4SDB = EnergiavgiftM(3)
            EnergitaxaRad.EnergiavgiftM5SDB = EnergiavgiftM(4)
            EnergitaxaRad.EnergiavgiftM6SDB = EnergiavgiftM(5)
            EnergitaxaRad.EnergiavgiftM7SDB = EnergiavgiftM(6)
            EnergitaxaRad.EnergiavgiftM8SDB = EnergiavgiftM(7)
            EnergitaxaRad.EnergiavgiftM9SDB = EnergiavgiftM(8)
            EnergitaxaRad.EnergiavgiftM10SDB = EnergiavgiftM(9)
            EnergitaxaRad.EnergiavgiftM11SDB = EnergiavgiftM(10)
            EnergitaxaRad.EnergiavgiftM12SDB = EnergiavgiftM(11)

            EnergitaxaRad.FlodesavgiftM1SDB = FlodesavgiftM(0)
            EnergitaxaRad.FlodesavgiftM2SDB = FlodesavgiftM(1)
            EnergitaxaRad.FlodesavgiftM3SDB = FlodesavgiftM(2)
            EnergitaxaRad.FlodesavgiftM4SDB = FlodesavgiftM(3)
            EnergitaxaRad.FlodesavgiftM5SDB = FlodesavgiftM(4)
            EnergitaxaRad.FlodesavgiftM6SDB = FlodesavgiftM(5)
            EnergitaxaRad.FlodesavgiftM7SDB = FlodesavgiftM(6)
            EnergitaxaRad.FlodesavgiftM8SDB = FlodesavgiftM(7)
            EnergitaxaRad.FlodesavgiftM9SDB = FlodesavgiftM(8)
            EnergitaxaRad.FlodesavgiftM10SDB = FlodesavgiftM(9)
            EnergitaxaRad.FlodesavgiftM11SDB = FlodesavgiftM(10)
            EnergitaxaRad.FlodesavgiftM12SDB = FlodesavgiftM(11)
            EnergitaxaRad.EffektavgiftFJVM1SDB = EffektavgiftFJVM(0)
            EnergitaxaRad.EffektavgiftFJVM2SDB = EffektavgiftFJVM(1)
            EnergitaxaRad.EffektavgiftFJVM3SDB = EffektavgiftFJVM(2)
            EnergitaxaRad.EffektavgiftFJVM4SDB = EffektavgiftFJVM(3)
            EnergitaxaRad.EffektavgiftFJVM5SDB = EffektavgiftFJVM(4)
            EnergitaxaRad.EffektavgiftFJVM6SDB = EffektavgiftFJVM(5)
            EnergitaxaRad.EffektavgiftFJVM7SDB = EffektavgiftFJVM(6)
            EnergitaxaRad.EffektavgiftFJVM8SDB = EffektavgiftFJVM(7)
            EnergitaxaRad.EffektavgiftFJVM9SDB = EffektavgiftFJVM(8)
            EnergitaxaRad.EffektavgiftFJVM10SDB = EffektavgiftFJVM(9)
            EnergitaxaRad.EffektavgiftFJVM11SDB = EffektavgiftFJVM(10)
            EnergitaxaRad.EffektavgiftFJVM12SDB = EffektavgiftFJVM(11)

            EnergitaxaRad.EavgiftBerOptDB = Energtaxor.EavgiftBerOpt.Checked
            EnergitaxaRad.EavgiftEne22OptDB = Energtaxor.EavgiftEne22Opt.Checked
            EnergitaxaRad.EavgiftEne21OptDB = Energtaxor.EavgiftEne21Opt.Checked
            EnergitaxaRad.EavgiftEgetOptDB = Energtaxor.EavgiftEgetOpt.Checked
            'Varmepump
            VarmepumpRad.VPQ1SDB = VPQ1
            VarmepumpRad.VPQ2SDB = VPQ2
            VarmepumpRad.VPESDB = VPE
            VarmepumpRad.VPCOPSDB1 = VPCOP
            VarmepumpRad.KondenseringSDB = Kondensering
            VarmepumpRad.ForangningSDB = Forangning
            VarmepumpRad.Q1CkbDB = VarmepumpIntro.Q1Ckb.Checked
            VarmepumpRad.Q2CkbDB = VarmepumpIntro.Q2Ckb.Checked
            VarmepumpRad.ElCkbDB = VarmepumpIntro.ElCkb.Checked
            VarmepumpRad.COPCkbDB = VarmepumpIntro.COPCkb.Checked
            VarmepumpRad.EgnavardenFlaggaBooleanDB1 = EgnavardenFlagga
            VarmepumpRad.VPRTypDB = VPRTyp
            VarmepumpRad.KomptypHeOptDB = Varmepump.KomptypHeOpt.Checked
            VarmepumpRad.KomptypScOptDB = Varmepump.KomptypScOpt.Checked
            VarmepumpRad.KomptypSeOptDB = Varmepump.KomptypSeOpt.Checked
            VarmepumpRad.VPForeOptDB = Varmepump.VPForeOpt.Checked
            VarmepumpRad.VPEfterOptDB = Varmepump.VPEfterOpt.Checked
            VarmepumpRad.VPParallellOptDB = Varmepump.VPParallellOpt.Checked
            VarmepumpRad.R5545OptDB = Varmepump.R5545Opt.Checked
            VarmepumpRad.R6040OptDB = Varmepump.R6040Opt.Checked
            VarmepumpRad.R7045OptDB = Varmepump.R7045Opt.Checked
            VarmepumpRad.R8060OptDB = Varmepump.R8060Opt.Checked

            VarmepumpRad.KBXDB = KBX

            VarmepumpRad.Q2VVTxtDB = Varmepump.Q2VVTxt.Text
            VarmepumpRad.Q1VVTxtDB = Varmepump.Q1VVTxt.Text
            VarmepumpRad.EVVTxtDB = Varmepump.EVVTxt.Text
            VarmepumpRad.COPVVTxtDB = Varmepump.COPVVTxt.Text

            VarmepumpRad.Q1M1SDB = Q1M(0)
            VarmepumpRad.Q1M2SDB = Q1M(1)
            VarmepumpRad.Q1M3SDB = Q1M(2)
            VarmepumpRad.Q1M4SDB = Q1M(3)
            VarmepumpRad.Q1M5SDB = Q1M(4)
            VarmepumpRad.Q1M6SDB = Q1M(5)
            VarmepumpRad.Q1M7SDB = Q1M(6)
            VarmepumpRad.Q1M8SDB = Q1M(7)
            VarmepumpRad.Q1M9SDB = Q1M(8)
            VarmepumpRad.Q1M10SDB = Q1M(9)
            VarmepumpRad.Q1M11SDB = Q1M(10)
            VarmepumpRad.Q1M12SDB = Q1M(11)
            VarmepumpRad.Q2M1SDB = Q2M(0)
            VarmepumpRad.Q2M2SDB = Q2M(1)
            VarmepumpRad.Q2M3SDB = Q2M(2)
            VarmepumpRad.Q2M4SDB = Q2M(3)
            VarmepumpRad.Q2M5SDB = Q2M(4)
            VarmepumpRad.Q2M6SDB = Q2M(5)
            VarmepumpRad.Q2M7SDB = Q2M(6)
            VarmepumpRad.Q2M8SDB = Q2M(7)
            VarmepumpRad.Q2M9SDB = Q2M(8)
            VarmepumpRad.Q2M10SDB = Q2M(9)
            VarmepumpRad.Q2M11SDB = Q2M(10)
            VarmepumpRad.Q2M12SDB = Q2M(11)
            VarmepumpRad.EM1SDB = EM(0)
            VarmepumpRad.EM2SDB = EM(1)
            VarmepumpRad.EM3SDB = EM(2)
            VarmepumpRad.EM4SDB = EM(3)
            VarmepumpRad.EM5SDB = EM(4)
            VarmepumpRad.EM6SDB = EM(5)
            VarmepumpRad.EM7SDB = EM(6)
            VarmepumpRad.EM8SDB = EM(7)
            VarmepumpRad.EM9SDB = EM(8)
            VarmepumpRad.EM10SDB = EM(9)
            VarmepumpRad.EM11SDB = EM(10)
            VarmepumpRad.EM12SDB = EM(11)
            VarmepumpRad.COPM1SDB = COPM(0)
            VarmepumpRad.COPM2SDB = COPM(1)
            VarmepumpRad.COPM3SDB = COPM(2)
            VarmepumpRad.COPM4SDB = COPM(3)
            VarmepumpRad.COPM5SDB = COPM(4)
            VarmepumpRad.COPM6SDB = COPM(5)
            VarmepumpRad.COPM7SDB = COPM(6)
            VarmepumpRad.COPM8SDB = COPM(7)
            VarmepumpRad.COPM9SDB = COPM(8)
            VarmepumpRad.COPM10SDB = COPM(9)
            VarmepumpRad.COPM11SDB = COPM(10)
            VarmepumpRad.COPM12SDB = COPM(11)
            VarmepumpRad.VPtimKorr1SDB = VPtimKorr(0)
            VarmepumpRad.VPtimKorr2SDB = VPtimKorr(1)
            VarmepumpRad.VPtimKorr3SDB = VPtimKorr(2)
            VarmepumpRad.VPtimKorr4SDB = VPtimKorr(3)
            VarmepumpRad.VPtimKorr5SDB = VPtimKorr(4)
            VarmepumpRad.VPtimKorr6SDB = VPtimKorr(5)
            VarmepumpRad.VPtimKorr7SDB = VPtimKorr(6)
            VarmepumpRad.VPtimKorr8SDB = VPtimKorr(7)
            VarmepumpRad.VPtimKorr9SDB = VPtimKorr(8)
            VarmepumpRad.VPtimKorr10SDB = VPtimKorr(9)
            VarmepumpRad.VPtimKorr11SDB = VPtimKorr(10)
            VarmepumpRad.VPtimKorr12SDB = VPtimKorr(11)
        End If
        If SparaSomFlagga Then
            ' Projdata is added and written first because its Postindex is the key the other two
            ' rows take. The Energitaxa and Varmepump rows must not be added and written before
            ' that value has been copied into them.
            DSny.Projdata.Rows.Add(NewProjDataRow)
            ProjdataTableAdapter.Update(DSny.Projdata)
            ' The new Projdata row now holds the Postindex that the database gave it.
            NewEnergitaxaRow.Postindex = NewProjDataRow.Postindex
            NewVarmepumpRow.Postindex = NewProjDataRow.Postindex
            ' Each table-wide Update sends every pending change in that table, not only the new
            ' row, so any other change waiting in Energitaxa or Varmepump goes out with it.
            DSny.Energitaxa.Rows.Add(NewEnergitaxaRow)
            EnergitaxaTableAdapter.Update(DSny.Energitaxa)
            DSny.Varmepump.Rows.Add(NewVarmepumpRow)
            VarmepumpTableAdapter.Update(DSny.Varmepump)
            ' A later plain Spara writes into the project just saved.
            PINrProj = NewProjDataRow.Postindex
        Else
            ' Each found row is written on its own first. These three calls stand outside any Try,
            ' so an error in one of them leaves Spara at once, before the table-wide writes and
            ' before the cursor is reset.
            ProjdataTableAdapter.Update(ProjDataRad)
            EnergitaxaTableAdapter.Update(EnergitaxaRad)
            VarmepumpTableAdapter.Update(VarmepumpRad)
            ' The table-wide writes then send any other pending changes. Each table has its own
            ' Try, so a failure shows its message and the remaining tables are still written.
            ' Validate asks the form to validate its active control before each write.
            Try
                Validate()
                ProjdataTableAdapter.Update(DSny.Projdata)
            Catch exc As Exception
                MsgBox("Update projdata failed")
            End Try
            Try
                Validate()
                EnergitaxaTableAdapter.Update(DSny.Energitaxa)
            Catch exc As Exception
                MsgBox("Update Energitaxa failed")
            End Try
            Try
                Validate()
                VarmepumpTableAdapter.Update(DSny.Varmepump)
            Catch exc As Exception
                MsgBox("Update Varmepump failed")
            End Try

        End If
        ' The cursor returns to default only when both the field copy and the writes finish
        ' without an error escaping Spara.
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Shows only the project and object names of the row at inc, read by column name from
    ''' Projdata; it does not load the project, which only Oppnaprojekt_Click does. inc must lie
    ''' between 0 and MaxRows - 1 when it is called, and every caller in this class sets inc just
    ''' before the call.
    ''' </summary>
    Private Sub NavigateRecords()

        ProjektTxt.Text = DSny.Tables("Projdata").Rows(inc).Item("ProjSDB")
        ObjektTxt.Text = DSny.Tables("Projdata").Rows(inc).Item("ObjektSDB")

    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three tables are filled before navigation, open, delete or save can run, since each
        ' of them reads rows from DSny.
        EnergitaxaTableAdapter.Fill(DSny.Energitaxa)
        ProjdataTableAdapter.Fill(DSny.Projdata)
        VarmepumpTableAdapter.Fill(DSny.Varmepump)
        ForstaPostLabel.Text = ""
        SistaPostLabel.Text = ""

        ' MaxRows counts Projdata alone, because navigation moves through Projdata rows; the other
        ' two tables are reached by Postindex.
        MaxRows = DSny.Tables("Projdata").Rows.Count

        ' inc = -1 means that no row has been shown yet. Shown then moves to row 0, and btnNext
        ' would also move from -1 to 0.
        inc = -1
    End Sub

    ''' <summary>
    ''' Moves one row forward while inc is below the last index, MaxRows - 1; at the end it stays
    ''' put and sets the end label instead. For example, with MaxRows = 3, inc = 1 moves to 2, while
    ''' inc = 2 stays at 2 and shows the label. The first-row label is cleared in both cases.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If inc <> MaxRows - 1 Then
            inc = inc + 1
            NavigateRecords()
            SistaPostLabel.Text = ""
        Else
            SistaPostLabel.Text = "Sista post"
        End If
        ForstaPostLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Moves one row back while inc is above 0. At 0, or at -1 before Shown has run, it stays put
    ''' and sets the first-row label. The last-row label is always cleared, since the position is
    ''' then no longer the end.
    ''' </summary>
    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If inc > 0 Then
            inc = inc - 1
            NavigateRecords()
            ForstaPostLabel.Text = ""
        Else
            ForstaPostLabel.Text = "Första post"
        End If
        SistaPostLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Jumps to index MaxRows - 1 unless it is already there; with MaxRows = 5, that is row 4. Only
    ''' the first-row label is cleared here, and the last-row label is left as it was.
    ''' </summary>
    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        If inc <> MaxRows - 1 Then
            inc = MaxRows - 1
            NavigateRecords()
        End If
        ForstaPostLabel.Text = ""
    End Sub
    ''' <summary>
    ''' Jumps to index 0 unless it is already there, and clears only the last-row label.
    ''' </summary>
    Private Sub btnFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
        End If
        SistaPostLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Hides the dialog and brings Energiberakningar forward without changing inc, the dataset or
    ''' any shared variable.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.Hide()
        Energiberakningar.BringToFront()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim TaBortPpst As DialogResult
        ' A Postindex of its own, so that a later Spara still writes into the project opened or saved.
        Dim PINrProj As Integer
        ' At least one project must always remain. With MaxRows = 1 the delete is refused, while
        ' with 2 it goes ahead and leaves 1.
        If MaxRows < 2 Then
            MsgBox("Det går inte att ta bort sista posten")
            Exit Sub
        End If
        ' Only a No answer stops here, since the box offers just Yes and No.
        TaBortPpst = MessageBox.Show("Ta bort projektet?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If TaBortPpst = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' The Projdata row is taken by its position inc, and the other two rows by that row's
        ' Postindex, so the three rows removed are those of the project shown.
        PINrProj = DSny.Projdata(inc).Postindex
        ProjDataRad = DSny.Projdata(inc)
        EnergitaxaRad = DSny.Energitaxa.FindByPostindex(PINrProj)
        VarmepumpRad = DSny.Varmepump.FindByPostindex(PINrProj)
        ' Delete only marks the loaded rows as Deleted. They leave the tables once the Update
        ' calls below send the deletions.
        ProjDataRad.Delete()
        EnergitaxaRad.Delete()
        VarmepumpRad.Delete()

        ' Each table is written in its own Try, with Validate before it as in Spara. If one write
        ' fails, its message shows and the other two tables are still written.
        Try
            Validate()
            ProjdataTableAdapter.Update(DSny.Projdata)
        Catch exc As Exception
            MsgBox("Spara projekt proj misslyckades")
        End Try
        Try
            Validate()
            EnergitaxaTableAdapter.Update(DSny.Energitaxa)
        Catch exc As Exception
            MsgBox("Spara projekt energi misslyckades")
        End Try
        Try
            Validate()
            VarmepumpTableAdapter.Update(DSny.Varmepump)
        Catch exc As Exception
            MsgBox("Spara projekt värmepump misslyckades")
        End Try
        ' MaxRows drops by one to match the Projdata row removed. The view then returns to row 0,
        ' which is whichever row now comes first.
        MaxRows = MaxRows - 1

        inc = 0
        NavigateRecords()
    End Sub
    Private Sub Oppnaprojekt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Oppnaprojekt.Click
        Dim Felmedd As String = ""
        Dim Teckensträng As String = ""
        ' From here on, any run-time error jumps to LaddslutFel. The handler shows a message and
        ' resumes at the next line, so one failing field does not stop the rest of the project
        ' from loading.
        On Error GoTo LaddslutFel
        Me.Cursor = Cursors.WaitCursor
        ForstagangenBorr = ForstagangenBorr + 2
        ' ProjDataRad and DSny.Projdata(inc) are the same row, and the method reads Projdata
        ' through both. Energitaxa and Varmepump are reached only through the rows found by
        ' Postindex.
        PINrProj = DSny.Projdata(inc).Postindex
        ProjDataRad = DSny.Projdata(inc)
        EnergitaxaRad = DSny.Energitaxa.FindByPostindex(PINrProj)
        VarmepumpRad = DSny.Varmepump.FindByPostindex(PINrProj)
        'Projdata
        Energityp = DSny.Projdata(inc).EnergitypDB
        Energiberakningar.EnergiCP.SelectedIndex = Energityp
        Energiberakningar.EnergitypPrd()
        Ortvaljnr = DSny.Projdata(inc).OrtDB
        Energiberakningar.OrtValjare.SelectedIndex = Ortvaljnr
        ' DimuteValj gets its index straight from the row with no shared variable. This differs
        ' from EnergiCP and OrtValjare, whose indexes also go into Energityp and Ortvaljnr.
        Energiberakningar.DimuteValj.SelectedIndex = DSny.Projdata(inc).UtedimSDB

        ProjektFrm.ByggnadArValj.SelectedIndex = DSny.Projdata(inc).ByggnadArValjSDB
        FlaggaAvancerat = DSny.Projdata(inc).FlaggaAvanceratBooleanDB

        ' The two dates go only into the text boxes. Dat1 and Dat2 are not assigned in this
        ' method, while Spara saves them from Dat1 and Dat2.
        Energiberakningar.datum1.Text = DSny.Projdata(inc).Dat1DateDB
        Energiberakningar.datum2.Text = DSny.Projdata(inc).Dat2DateDB

        ' Each number is shown formatted and also copied into its shared variable. "0.###" keeps
        ' up to three decimals, so 3.14159 shows as 3.142 and 2.5 as 2.5; "0.#" keeps one, so
        ' 21.46 shows as 21.5.
        Energiberakningar.Flode1.Text = Format(DSny.Projdata(inc).Flode1NSDB, "0.###")
        Flode1N = DSny.Projdata(inc).Flode1NSDB
        Energiberakningar.Flode2.Text = Format(DSny.Projdata(inc).Flode2NSDB, "0.###")
        Flode2N = DSny.Projdata(inc).Flode2NSDB
        Energiberakningar.Energi1.Text = Format(DSny.Projdata(inc).Energi1NSDB, "0.###")
        Energi1N = DSny.Projdata(inc).Energi1NSDB
        Energiberakningar.Energi2.Text = Format(DSny.Projdata(inc).Energi2NSDB, "0.###")
        Energi2N = DSny.Projdata(inc).Energi2NSDB

        ' VPQ1Per is shown on VarmepumpIntro, not on Energiberakningar, though it is stored in
        ' Projdata.
        VPQ1Per = DSny.Projdata(inc).VPQ1PerDB
        VarmepumpIntro.VPQ1PerTxt.Text = Format(DSny.Projdata(inc).VPQ1PerDB, "0.###")

        Energiberakningar.DTVVTxt.Text = Format(DSny.Projdata(inc).DTVVSDB, "0.#")
        DTVV = DSny.Projdata(inc).DTVVSDB
        ' The two option states are restored from separate Booleans, VVOpt first and then KVOpt.
        Energiberakningar.VVOpt.Checked = DSny.Projdata(inc).VVOptDB
        Energiberakningar.KVOpt.Checked = DSny.Projdata(inc).KVOptDB
        Energiberakningar.VVAndelTxt.Text = Format(DSny.Projdata(inc).VVAndelSDB, "0.#")
        VVAndel = DSny.Projdata(inc).VVAndelSDB
        Energiberakningar.UtetemperaturTxt.Text = Format(DSny.Projdata(inc).UtemedelSDB, "0.#")
        Utemedel = DSny.Projdata(inc).UtemedelSDB
        ' Innetemperatur goes into its text box without a format, unlike the values around it.
        Energiberakningar.UppvStartTempTxt.Text = DSny.Projdata(inc).InnetemperaturSDB
        Innetemperatur = DSny.Projdata(inc).InnetemperaturSDB
        Energiberakningar.PannaVTxT.Text = Format(DSny.Projdata(inc).PannaVSDB, "0.#")
        PannaV = DSny.Projdata(inc).PannaVSDB
        'Energitaxa
        FastAvgiftGas = EnergitaxaRad.FastAvgiftGasSDB
        Oljekost = EnergitaxaRad.OljekostSDB
        FastAvgiftEl = EnergitaxaRad.FastAvgiftElSDB
        FastAvgift = EnergitaxaRad.FastAvgiftSDB
        EavgiftEget = EnergitaxaRad.EavgiftEgetSDB
        EffektAvgift = EnergitaxaRad.EffektAvgiftSDB
        'BorrhalFrm
        BorrhalFrm.BergartCBox.SelectedIndex = ProjDataRad.BhBergartValjDB
        BorrhalFrm.BhKollektorCBox.SelectedIndex = ProjDataRad.BhKollektorValjDB
        BorrhalFrm.BhKBCBox.SelectedIndex = ProjDataRad.BhKBValjDB
        BorrhalFrm.BhBorrhalCBox.SelectedIndex = ProjDataRad.BhBorrhalValjDB
        BorrhalFrm.BhTidCBox.SelectedIndex = ProjDataRad.BhTidValjSDB
        BorrhalFrm.BhRorGemDNCBox.SelectedIndex = ProjDataRad.BhRorGemDNValjDB
        BhVarmeledMark = ProjDataRad.BhVarmeledSDB
        BorrhalFrm.BhVarmeledTxt.Text = Format(ProjDataRad.BhVarmeledSDB, "0.###")
        BhMarkTemp = ProjDataRad.BhMarkTempSDB
        BorrhalFrm.BhMarkTempTxt.Text = Format(ProjDataRad.BhMarkTempSDB, "0.#")
        BhKBFlode = ProjDataRad.BhKBFlodeSDB
        BorrhalFrm.BhKBFlodeTxt.Text = Format(ProjDataRad.BhKBFlodeSDB, "0.#")
        BhLangd = ProjDataRad.BhLangdSDB
        ' With "0" the value is rounded to a whole number, so a stored 149.6 shows as 150.
        BorrhalFrm.BhLangdTxt.Text = Format(ProjDataRad.BhLangdSDB, "0")
        BhLangdEjAkt = ProjDataRad.BhLangdEjAktSDB
        BorrhalFrm.BhLangdEjAktTxt.Text = Format(ProjDataRad.BhLangdEjAktSDB, "0.#")
        BhKBMangd = ProjDataRad.BhKBMangdSDB
        BorrhalFrm.BhKBMangdTxt.Text = Format(ProjDataRad.BhKBMangdSDB, "0")
        BhKBAvstRor = ProjDataRad.BhKBAvstRorSDB
        ' The text box shows the stored value times 1000, while BhKBAvstRor keeps the stored value
        ' itself; a stored 0.032 shows as 32.
        BorrhalFrm.BhKBAvstRorTxt.Text = Format(ProjDataRad.BhKBAvstRorSDB * 1000, "0.###")
        BhVarmeledVatten = ProjDataRad.BhVarmeledVattenSDB
        BorrhalFrm.BhVarmeledVattenTxt.Text = Format(ProjDataRad.BhVarmeledVattenSDB, "0.###")
        BhBorrhalAntal = ProjDataRad.BhBorrhalAntalSDB
        ' BhBorrhalAntalSDB goes into the text box with no format, converted to text as it stands.
        BorrhalFrm.BhBorrhalAntalTxt.Text = ProjDataRad.BhBorrhalAntalSDB
        BhKBPumpVerkn = ProjDataRad.BhKBPumpVerknSDB
        BorrhalFrm.BhKBPumpVerknTxt.Text = Format(ProjDataRad.BhKBPumpVerknSDB, "0.#")
        BhKBTryckfallOvrigt = ProjDataRad.BhKBTryckfallOvrigtSDB
        BorrhalFrm.BhKBTryckfallOvrigtTxt.Text = Format(ProjDataRad.BhKBTryckfallOvrigtSDB, "0.#")
        BhRorLangdGem = ProjDataRad.BhRorLangdGemSDB
        BorrhalFrm.BhRorLangdGemTxt.Text = Format(ProjDataRad.BhRorLangdGemSDB, "0.#")

        ' Column k + 1 goes back to index k, mirroring Spara, so PannaVerknM1SDB fills
        ' PannaVerknM(0).
        PannaVerknM(0) = DSny.Projdata(inc).PannaVerknM1SDB
        PannaVerknM(1) = DSny.Projdata(inc).PannaVerknM2SDB
        PannaVerknM(2) = DSny.Projdata(inc).PannaVerknM3SDB
        PannaVerknM(3) = DSny.Projdata(inc).PannaVerknM4SDB
        PannaVerknM(4) = DSny.Projdata(inc).PannaVerknM5SDB
        PannaVerknM(5) = DSny.Projdata(inc).PannaVerknM6SDB
        PannaVerknM(6) = DSny.Projdata(inc).PannaVerknM7SDB
        PannaVerknM(7) = DSny.Projdata(inc).PannaVerknM8SDB
        PannaVerknM(8) = DSny.Projdata(inc).PannaVerknM9SDB
        PannaVerknM(9) = DSny.Projdata(inc).PannaVerknM10SDB
        PannaVerknM(10) = DSny.Projdata(inc).PannaVerknM11SDB
        PannaVerknM(11) = DSny.Projdata(inc).PannaVerknM12SDB

        VVKorr(0) = DSny.Projdata(inc).VV1
        VVKorr(1) = DSny.Projdata(inc).VV2
        VVKorr(2) = DSny.Projdata(inc).VV3
        VVKorr(3) = DSny.Projdata(inc).VV4
        VVKorr(4) = DSny.Projdata(inc).VV5
        VVKorr(5) = DSny.Projdata(inc).VV6
        VVKorr(6) = DSny.Projdata(inc).VV7
        VVKorr(7) = DSny.Projdata(inc).VV8
        VVKorr(8) = DSny.Projdata(inc).VV9
        VVKorr(9) = DSny.Projdata(inc).VV10
        VVKorr(10) = DSny.Projdata(inc).VV11
        VVKorr(11) = DSny.Projdata(inc).VV12

        'Energitaxa
        ElHogAvgiftM(0) = EnergitaxaRad.ElHogAvgiftM1SDB
        ElHogAvgiftM(1) = EnergitaxaRad.ElHogAvgiftM2SDB
        ElHogAvgiftM(2) = EnergitaxaRad.ElHogAvgiftM3SDB
        ElHogAvgiftM(3) = EnergitaxaRad.ElHogAvgiftM4SDB
        ElHogAvgiftM(4) = EnergitaxaRad.ElHogAvgiftM5SDB
        ElHogAvgiftM(5) = EnergitaxaRad.ElHogAvgiftM6SDB
        ElHogAvgiftM(6) = EnergitaxaRad.ElHogAvgiftM7SDB
        ElHogAvgiftM(7) = EnergitaxaRad.ElHogAvgiftM8SDB
        ElHogAvgiftM(8) = EnergitaxaRad.ElHogAvgiftM9SDB
        ElHogAvgiftM(9) = EnergitaxaRad.ElHogAvgiftM10SDB
        ElHogAvgiftM(10) = EnergitaxaRad.ElHogAvgiftM11SDB
        ElHogAvgiftM(11) = EnergitaxaRad.ElHogAvgiftM12SDB

        ElLogAvgiftM(0) = EnergitaxaRad.ElLogAvgiftM1SDB
        ElLogAvgiftM(1) = EnergitaxaRad.ElLogAvgiftM2SDB
        ElLogAvgiftM(2) = EnergitaxaRad.ElLogAvgiftM3SDB
        ElLogAvgiftM(3) = EnergitaxaRad.ElLogAvgiftM4SDB
        ElLogAvgiftM(4) = EnergitaxaRad.ElLogAvgiftM5SDB
        ElLogAvgiftM(5) = EnergitaxaRad.ElLogAvgiftM6SDB
        ElLogAvgiftM(6) = EnergitaxaRad.ElLogAvgiftM7SDB
        ElLogAvgiftM(7) = EnergitaxaRad.ElLogAvgiftM8SDB
        ElLogAvgiftM(8) = EnergitaxaRad.ElLogAvgiftM9SDB
        ElLogAvgiftM(9) = EnergitaxaRad.ElLogAvgiftM10SDB
        ElLogAvgiftM(10) = EnergitaxaRad.ElLogAvgiftM11SDB
        ElLogAvgiftM(11) = EnergitaxaRad.ElLogAvgiftM12SDB

        ElLogTidM(0) = EnergitaxaRad.ElLogTidM1SDB
        ElLogTidM(1) = EnergitaxaRad.ElLogTidM2SDB
        ElLogTidM(2) = EnergitaxaRad.ElLogTidM3SDB
        ElLogTidM(3) = EnergitaxaRad.ElLogTidM4SDB
        ElLogTidM(4) = EnergitaxaRad.ElLogTidM5SDB
        ElLogTidM(5) = EnergitaxaRad.ElLogTidM6SDB
        ElLogTidM(6) = EnergitaxaRad.ElLogTidM7SDB
        ElLogTidM(7) = EnergitaxaRad.ElLogTidM8SDB
        ElLogTidM(8) = EnergitaxaRad.ElLogTidM9SDB
        ElLogTidM(9) = EnergitaxaRad.ElLogTidM10SDB
        ElLogTidM(10) = EnergitaxaRad.ElLogTidM11SDB
        ElLogTidM(11) = EnergitaxaRad.ElLogTidM12SDB

        EnergiavgiftM(0) = EnergitaxaRad.EnergiavgiftM1SDB
        EnergiavgiftM(1) = EnergitaxaRad.EnergiavgiftM2SDB
        EnergiavgiftM(2) = EnergitaxaRad.EnergiavgiftM3SDB
        EnergiavgiftM(3) = EnergitaxaRad.EnergiavgiftM4SDB
        EnergiavgiftM(4) = EnergitaxaRad.EnergiavgiftM5SDB
        EnergiavgiftM(5) = EnergitaxaRad.EnergiavgiftM6SDB
        EnergiavgiftM(6) = EnergitaxaRad.EnergiavgiftM7SDB
        EnergiavgiftM(7) = EnergitaxaRad.EnergiavgiftM8SDB
        EnergiavgiftM(8) = EnergitaxaRad.EnergiavgiftM9SDB
        EnergiavgiftM(9) = EnergitaxaRad.EnergiavgiftM10SDB
        EnergiavgiftM(10) = EnergitaxaRad.EnergiavgiftM11SDB
        EnergiavgiftM(11) = EnergitaxaRad.EnergiavgiftM12SDB

        FlodesavgiftM(0) = EnergitaxaRad.FlodesavgiftM1SDB
        FlodesavgiftM(1) = EnergitaxaRad.FlodesavgiftM2SDB
        FlodesavgiftM(2) = EnergitaxaRad.FlodesavgiftM3SDB
        FlodesavgiftM(3) = EnergitaxaRad.FlodesavgiftM4SDB
        FlodesavgiftM(4) = EnergitaxaRad.FlodesavgiftM5SDB
        FlodesavgiftM(5) = EnergitaxaRad.FlodesavgiftM6SDB
        FlodesavgiftM(6) = EnergitaxaRad.FlodesavgiftM7SDB
        FlodesavgiftM(7) = EnergitaxaRad.FlodesavgiftM8SDB
        FlodesavgiftM(8) = EnergitaxaRad.FlodesavgiftM9SDB
        FlodesavgiftM(9) = EnergitaxaRad.FlodesavgiftM10SDB
        FlodesavgiftM(10) = EnergitaxaRad.FlodesavgiftM11SDB
        FlodesavgiftM(11) = EnergitaxaRad.FlodesavgiftM12SDB
        EffektavgiftFJVM(0) = EnergitaxaRad.EffektavgiftFJVM1SDB
        EffektavgiftFJVM(1) = EnergitaxaRad.EffektavgiftFJVM2SDB
        EffektavgiftFJVM(2) = EnergitaxaRad.EffektavgiftFJVM3SDB
        EffektavgiftFJVM(3) = EnergitaxaRad.EffektavgiftFJVM4SDB
        EffektavgiftFJVM(4) = EnergitaxaRad.EffektavgiftFJVM5SDB
        EffektavgiftFJVM(5) = EnergitaxaRad.EffektavgiftFJVM6SDB
        EffektavgiftFJVM(6) = EnergitaxaRad.EffektavgiftFJVM7SDB
        EffektavgiftFJVM(7) = EnergitaxaRad.EffektavgiftFJVM8SDB
        EffektavgiftFJVM(8) = EnergitaxaRad.EffektavgiftFJVM9SDB
        EffektavgiftFJVM(9) = EnergitaxaRad.EffektavgiftFJVM10SDB
        EffektavgiftFJVM(10) = EnergitaxaRad.EffektavgiftFJVM11SDB
        EffektavgiftFJVM(11) = EnergitaxaRad.EffektavgiftFJVM12SDB

        ' The four Eavgift radio states are set one by one, in the order Spara saved them.
        Energtaxor.EavgiftBerOpt.Checked = EnergitaxaRad.EavgiftBerOptDB
        Energtaxor.EavgiftEne22Opt.Checked = EnergitaxaRad.EavgiftEne22OptDB
        Energtaxor.EavgiftEne21Opt.Checked = EnergitaxaRad.EavgiftEne21OptDB
        Energtaxor.EavgiftEgetOpt.Checked = EnergitaxaRad.EavgiftEgetOptDB

        ' The project and object names go both into shared variables and into this dialog's text
        ' boxes, and the title below is built from them.
        proj = DSny.Projdata(inc).projSDB
        ProjektTxt.Text = DSny.Projdata(inc).projSDB
        objekt = DSny.Projdata(inc).objektSDB
        ObjektTxt.Text = DSny.Projdata(inc).objektSDB
        BOA = DSny.Projdata(inc).BOASDB
        ' BOA is shown rounded to a whole number, so 120.6 appears as 121.
        ProjektFrm.BOATxt.Text = Format(DSny.Projdata(inc).BOASDB, "0")

        EgnavardenFlagga = VarmepumpRad.EgnavardenFlaggaBooleanDB1
        ' The input boxes and the shared VPQ1, VPQ2, VPE and VPCOP are cleared first, so a box
        ' stays empty when its check box is off. The shared values are not read back from the row
        ' here.
        VarmepumpIntro.IndataQ1Txt.Text = "" : VarmepumpIntro.IndataQ2Txt.Text = "" : VarmepumpIntro.IndataETxt.Text = "" : VarmepumpIntro.IndataCOPTxt.Text = ""
        VPQ1 = 0 : VPQ2 = 0 : VPE = 0 : VPCOP = 0
        VarmepumpIntro.Q1Ckb.Checked = VarmepumpRad.Q1CkbDB
        VarmepumpIntro.Q2Ckb.Checked = VarmepumpRad.Q2CkbDB
        VarmepumpIntro.ElCkb.Checked = VarmepumpRad.ElCkbDB
        VarmepumpIntro.COPCkb.Checked = VarmepumpRad.COPCkbDB

        ' Only a checked box gets its stored value, with one decimal. For example, Q1Ckb checked
        ' and VPQ1SDB = 12.34 give 12.3 in IndataQ1Txt, while VPQ1 stays 0.
        If VarmepumpIntro.Q1Ckb.Checked Then VarmepumpIntro.IndataQ1Txt.Text = Format(VarmepumpRad.VPQ1SDB, "0.#")
        If VarmepumpIntro.Q2Ckb.Checked Then VarmepumpIntro.IndataQ2Txt.Text = Format(VarmepumpRad.VPQ2SDB, "0.#")
        If VarmepumpIntro.ElCkb.Checked Then VarmepumpIntro.IndataETxt.Text = Format(VarmepumpRad.VPESDB, "0.#")
        If VarmepumpIntro.COPCkb.Checked Then VarmepumpIntro.IndataCOPTxt.Text = Format(VarmepumpRad.VPCOPSDB1, "0.#")

        Kondensering = VarmepumpRad.KondenseringSDB
        ' A stored value outside the NumericUpDown's Minimum to Maximum range raises an error,
        ' which the handler reports before going on. Kondensering has already taken the value on
        ' the line above.
        VarmepumpIntro.KondNumUpDown.Value = VarmepumpRad.KondenseringSDB

        Forangning = VarmepumpRad.ForangningSDB
        VarmepumpIntro.ForangNumUpDow.Value = VarmepumpRad.ForangningSDB

        EgnavardenFlagga = VarmepumpRad.EgnavardenFlaggaBooleanDB1
        VPRTyp = VarmepumpRad.VPRTypDB
        ' Only the values 1, 3, 4 and 5 check a VPRTyp radio button. Any other value, such as 0 or
        ' 2, leaves those buttons as they were, though VPRTyp itself still takes the stored value.
        If VPRTyp = 4 Then Varmepump.R407Opt.Checked = True
        If VPRTyp = 1 Then Varmepump.R134Opt.Checked = True
        If VPRTyp = 3 Then Varmepump.R404Opt.Checked = True
        If VPRTyp = 5 Then Varmepump.R22Opt.Checked = True
        KBX = VarmepumpRad.KBXDB
        ' KBX values 1 to 5 check the matching KB button; any other value leaves all five buttons
        ' as they were.
        If KBX = 1 Then Varmepump.KB1Opt.Checked = True
        If KBX = 2 Then Varmepump.KB2Opt.Checked = True
        If KBX = 3 Then Varmepump.KB3Opt.Checked = True
        If KBX = 4 Then Varmepump.KB4Opt.Checked = True
        If KBX = 5 Then Varmepump.KB5Opt.Checked = True
        ' The Komptyp, VP and R option states are set from their saved Booleans one by one, in the
        ' same order Spara read them.
        Varmepump.KomptypHeOpt.Checked = VarmepumpRad.KomptypHeOptDB
        Varmepump.KomptypScOpt.Checked = VarmepumpRad.KomptypScOptDB
        Varmepump.KomptypSeOpt.Checked = VarmepumpRad.KomptypSeOptDB
        Varmepump.VPForeOpt.Checked = VarmepumpRad.VPForeOptDB
        Varmepump.VPEfterOpt.Checked = VarmepumpRad.VPEfterOptDB
        Varmepump.VPParallellOpt.Checked = VarmepumpRad.VPParallellOptDB
        Varmepump.R5545Opt.Checked = VarmepumpRad.R5545OptDB
        Varmepump.R6040Opt.Checked = VarmepumpRad.R6040OptDB
        Varmepump.R7045Opt.Checked = VarmepumpRad.R7045OptDB
        Varmepump.R8060Opt.Checked = VarmepumpRad.R8060OptDB

        ' Restored as text, exactly as Spara stored it, with no conversion.
        Varmepump.Q2VVTxt.Text = VarmepumpRad.Q2VVTxtDB
        Varmepump.Q1VVTxt.Text = VarmepumpRad.Q1VVTxtDB
        Varmepump.EVVTxt.Text = VarmepumpRad.EVVTxtDB
        Varmepump.COPVVTxt.Text = VarmepumpRad.COPVVTxtDB

        ' The five twelve-entry arrays take the same index shift as in Spara, so Q1M1SDB fills
        ' Q1M(0) and VPtimKorr12SDB fills VPtimKorr(11).
        Q1M(0) = VarmepumpRad.Q1M1SDB
        Q1M(1) = VarmepumpRad.Q1M2SDB
        Q1M(2) = VarmepumpRad.Q1M3SDB
        Q1M(3) = VarmepumpRad.Q1M4SDB
        Q1M(4) = VarmepumpRad.Q1M5SDB
        Q1M(5) = VarmepumpRad.Q1M6SDB
        Q1M(6) = VarmepumpRad.Q1M7SDB
        Q1M(7) = VarmepumpRad.Q1M8SDB
        Q1M(8) = VarmepumpRad.Q1M9SDB
        Q1M(9) = VarmepumpRad.Q1M10SDB
        Q1M(10) = VarmepumpRad.Q1M11SDB
        Q1M(11) = VarmepumpRad.Q1M12SDB
        Q2M(0) = VarmepumpRad.Q2M1SDB
        Q2M(1) = VarmepumpRad.Q2M2SDB
        Q2M(2) = VarmepumpRad.Q2M3SDB
        Q2M(3) = VarmepumpRad.Q2M4SDB
        Q2M(4) = VarmepumpRad.Q2M5SDB
        Q2M(5) = VarmepumpRad.Q2M6SDB
        Q2M(6) = VarmepumpRad.Q2M7SDB
        Q2M(7) = VarmepumpRad.Q2M8SDB
        Q2M(8) = VarmepumpRad.Q2M9SDB
        Q2M(9) = VarmepumpRad.Q2M10SDB
        Q2M(10) = VarmepumpRad.Q2M11SDB
        Q2M(11) = VarmepumpRad.Q2M12SDB
        EM(0) = VarmepumpRad.EM1SDB
        EM(1) = VarmepumpRad.EM2SDB
        EM(2) = VarmepumpRad.EM3SDB
        EM(3) = VarmepumpRad.EM4SDB
        EM(4) = VarmepumpRad.EM5SDB
        EM(5) = VarmepumpRad.EM6SDB
        EM(6) = VarmepumpRad.EM7SDB
        EM(7) = VarmepumpRad.EM8SDB
        EM(8) = VarmepumpRad.EM9SDB
        EM(9) = VarmepumpRad.EM10SDB
        EM(10) = VarmepumpRad.EM11SDB
        EM(11) = VarmepumpRad.EM12SDB
        COPM(0) = VarmepumpRad.COPM1SDB
        COPM(1) = VarmepumpRad.COPM2SDB
        COPM(2) = VarmepumpRad.COPM3SDB
        COPM(3) = VarmepumpRad.COPM4SDB
        COPM(4) = VarmepumpRad.COPM5SDB
        COPM(5) = VarmepumpRad.COPM6SDB
        COPM(6) = VarmepumpRad.COPM7SDB
        COPM(7) = VarmepumpRad.COPM8SDB
        COPM(8) = VarmepumpRad.COPM9SDB
        COPM(9) = VarmepumpRad.COPM10SDB
        COPM(10) = VarmepumpRad.COPM11SDB
        COPM(11) = VarmepumpRad.COPM12SDB
        VPtimKorr(0) = VarmepumpRad.VPtimKorr1SDB
        VPtimKorr(1) = VarmepumpRad.VPtimKorr2SDB
        VPtimKorr(2) = VarmepumpRad.VPtimKorr3SDB
        VPtimKorr(3) = VarmepumpRad.VPtimKorr4SDB
        VPtimKorr(4) = VarmepumpRad.VPtimKorr5SDB
        VPtimKorr(5) = VarmepumpRad.VPtimKorr6SDB
        VPtimKorr(6) = VarmepumpRad.VPtimKorr7SDB
        VPtimKorr(7) = VarmepumpRad.VPtimKorr8SDB
        VPtimKorr(8) = VarmepumpRad.VPtimKorr9SDB
        VPtimKorr(9) = VarmepumpRad.VPtimKorr10SDB
        VPtimKorr(10) = VarmepumpRad.VPtimKorr11SDB
        VPtimKorr(11) = VarmepumpRad.VPtimKorr12SDB

        ' Energimangd and vveffektPrd run only after every field above is loaded, so they work
        ' from the opened project's values.
        Energiberakningar.Energimangd()
        Energiberakningar.vveffektPrd()
        ' For proj = P1 and objekt = O2, the title becomes the application title followed by "
        ' Projekt: P1, O2".
        Titel = "   Projekt: " & proj & ", " & objekt
        Energiberakningar.Text = My.Application.Info.Title & Titel

        Me.Cursor = Cursors.Default
        Me.Hide()
        Energiberakningar.BringToFront()
        ' Exit Sub keeps a load that has finished from running into the error handler below.
        Exit Sub
LaddslutFel:
        ' Error 13 is Visual Basic's type mismatch, such as a stored value that cannot be
        ' converted for its target, and it gets a short message asking the user to check the
        ' entered values. Other errors get a message with their number and description. In both
        ' cases Resume Next carries on at the line after the one that failed.
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
            Resume Next
        End If
        ' Str puts a space before a positive number, and the description follows with no
        ' separator. Error 91, for example, gives "Oväntat fel # 91" followed directly by the
        ' description.
        Felmedd = "Oväntat fel #" & Str(Err.Number) & Err.Description
        MessageBox.Show(Felmedd, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Resume Next
    End Sub
    ''' <summary>
    ''' Saves through Spara, so SparaSomFlagga decides whether new rows are made or the opened
    ''' project is overwritten.
    ''' </summary>
    Private Sub SparaKnp_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Spara()
    End Sub

    ''' <summary>
    ''' Each time the dialog is shown, it moves to row 0 unless it is already there. Because Load
    ''' leaves inc at -1, the first showing always displays row 0. Only the last-row label is
    ''' cleared here.
    ''' </summary>
    Private Sub Oppnabort_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If inc <> 0 Then
            inc = 0
            NavigateRecords()
        End If
        SistaPostLabel.Text = ""
    End Sub
End Class
