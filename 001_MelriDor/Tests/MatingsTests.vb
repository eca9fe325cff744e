
''' <summary>
''' Tests the matings list, add and detail screens, the litter screens and the litter report, on two
''' breeds, four breeders and two matings written by the constructor. Names reads column 1 of a
''' grid's bound DataTable, so it sees the data and not the painted cells. Several tests span more
''' than one Run and keep a form in a local variable between them. This lets a confirmation answered
''' No or Yes be followed by further steps on the same form.
''' </summary>
Public Class MatingsTests
    Inherits Ui

    ''' <summary>Two breeds, their four breeders, a mating of 10 days ago (LUNA x REX) and one of 200 (BELLA x MAX).</summary>
    Public Sub New()
        Scalar("INSERT INTO Razze (ID, IDAffisso, Descrizione) VALUES (1, 1, 'Labrador'), (2, 1, 'Golden')")
        Scalar("INSERT INTO Soggetti (ID, IDRazza, Nome, Sesso, Microchip, IDTipo) VALUES (1, 1, 'LUNA', 'F', '001', 2), " & _
               "(2, 1, 'REX', 'M', '002', 2), (3, 2, 'MAX', 'M', '003', 2), (4, 2, 'BELLA', 'F', '004', 2)")
        ' Both mating dates are relative to today. The default 180-day filter therefore includes
        ' the 10-day mating and leaves out the 200-day one on any day the tests run.
        Scalar("INSERT INTO Accoppiamenti (ID, IDFemmina, IDMaschio, DataAccoppiamentoI) VALUES (1, 1, 2, " & _
               Format(Today.AddDays(-10), "yyyyMMdd") & "), (2, 4, 3, " & Format(Today.AddDays(-200), "yyyyMMdd") & ")")
    End Sub

    Private Shared Function Names(ByVal Grid As DataGridView) As String()
        ' Rows come in the DataTable's own order, not in any sort shown by the grid.
        Return CType(Grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(1))).ToArray()
    End Function

    ''' <summary>Types into a bound field and leaves it, which writes the text to the bound row.</summary>
    Private Shared Sub Enter(ByVal Field As Control, ByVal Text As String)
        Field.Text = Text
        ' WriteValue pushes the text through the control's first binding at once, without waiting
        ' for the control to lose focus.
        Field.DataBindings(0).WriteValue()
    End Sub

    <Fact>
    Public Sub ListShowsTheLast180DaysAndSearchesByTheFemaleOrTheMale()
        Run(Sub()
                Dim List As frmAccoppiamenti = Open(Of frmAccoppiamenti)()
                Assert.Equal({"LUNA"}, Names(List.dgvRicerca))
                ' With the day filter off, a new search also brings in BELLA's older mating.
                List.chkGiorno.Checked = False
                List.btnCerca.PerformClick()
                Assert.Equal({"LUNA", "BELLA"}, Names(List.dgvRicerca))
                ' Sex index 2 with the name max finds the mating by its male, and column 1 then
                ' shows MAX.
                List.cbSesso.SelectedIndex = 2
                List.tbNome.Text = "max"
                List.btnCerca.PerformClick()
                Assert.Equal({"MAX"}, Names(List.dgvRicerca))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddListsStudsOfTheFemalesBreedAndSavesTheMatingWithItsNote()
        Run(Sub()
                Dim Add As frmAccoppiamentiAdd = Open(Of frmAccoppiamentiAdd)()
                Add.cbFattrice.SelectedValue = 4
                ' Choosing female 4, BELLA of breed Golden, limits the studs to a blank first
                ' entry and the Golden male MAX, labelled breed - name - microchip.
                Assert.Equal({"", "GOLDEN - MAX - 003"}, CType(Add.cbStallone.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(1))))
                Add.cbStallone.SelectedValue = 3
                Add.tbDataAccoppiamentoI.Text = "01/12/2026"
                Add.tbNote.Text = "PRIMA MONTA"
                Add.btnSalva.PerformClick()
            End Sub)
        ' The new mating takes ID 3 after the two seeded ones, and 01/12/2026 is stored as
        ' 20261201.
        Assert.Equal("4 3 20261201 PRIMA MONTA", Scalar("SELECT CONCAT_WS(' ', IDFemmina, IDMaschio, DataAccoppiamentoI, Nota) FROM Accoppiamenti WHERE ID = 3"))
        Assert.IsType(Of frmAccoppiamenti)(Shc.actForm)
    End Sub

    <Fact>
    Public Sub AddRefusesAMissingFemaleOrStudAndABadDateInOneMessage()
        Run(Sub()
                Dim Add As frmAccoppiamentiAdd = Open(Of frmAccoppiamentiAdd)()
                ' Only a bad heat-start date is given. The expected single message lists the
                ' female, that date and the stud, in that order, and no row is added.
                Add.tbDataCaloreI.Text = "ABC"
                Add.btnSalva.PerformClick()
            End Sub)
        Assert.Equal({"Il campo <FATTRICE> deve essere compilato" & vbCrLf & "Il campo <DATA INIZIO CALORE> deve essere una data (gg/mm/aaaa)" & _
                      vbCrLf & "Il campo <STALLONE> deve essere compilato"}, Messages.ToArray())
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM Accoppiamenti")))
    End Sub

    <Fact>
    Public Sub GravidaUnlocksTheBirthFieldsAndThePuppiesButtonAndTheChangeIsSaved()
        Run(Sub()
                Dim List As frmAccoppiamenti = Open(Of frmAccoppiamenti)()
                DoubleClickRow(List.dgvRicerca, 0)
                Dim Det As frmAccoppiamentiDet = Shc.actForm
                Assert.False(Det.btnCuccioli.Enabled)
                Det.btnModifica.PerformClick()
                ' Before any outcome is chosen, the birth date stays read-only.
                Assert.True(Det.tbDataNascita.ReadOnly)
                ' A save refused for a wrong date leaves the card in MODIFICA.
                Enter(Det.tbDataCaloreI, "XX")
                Det.btnSalva.PerformClick()
                ' Clearing the bad date lets the later save go through.
                Enter(Det.tbDataCaloreI, "")
                ' Index 1 of the outcome combo is stored as GRAVIDA. Writing its binding at once
                ' unlocks the birth fields.
                Det.cbEsito.SelectedIndex = 1
                Det.cbEsito.DataBindings(0).WriteValue()
                Assert.False(Det.tbDataNascita.ReadOnly)
                Enter(Det.tbDataNascita, "05/12/2026")
                Enter(Det.tbMaschi, "3")
                Enter(Det.tbNote, "PARTO REGOLARE")
                Det.btnSalva.PerformClick()
                ' Once a pregnant mating is saved, the puppies button becomes enabled.
                Assert.True(Det.btnCuccioli.Enabled)
            End Sub)
        ' The male count 3 is stored in NMaschi, and 05/12/2026 as 20261205.
        Assert.Equal("GRAVIDA 20261205 3 PARTO REGOLARE", Scalar("SELECT CONCAT_WS(' ', Esito, DataNascita, NMaschi, Nota) FROM Accoppiamenti WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndARefusedDeleteLeavesTheMatingChangeable()
        ' Declared outside the lambdas so every Run can act on the same detail form.
        Dim Det As frmAccoppiamentiDet = Nothing
        Run(Sub()
                Shc.SelectedID = 1
                Det = Open(Of frmAccoppiamentiDet)()
                Det.btnElimina.PerformClick()
            End Sub, DialogResult.No)
        ' After answering No, the mating is still enabled and the same detail form still accepts
        ' Modifica and a save.
        Run(Sub()
                Det.btnModifica.PerformClick()
                Enter(Det.tbDataCaloreI, "20/11/2026")
                Det.btnSalva.PerformClick()
            End Sub)
        Assert.Equal("1 20261120", Scalar("SELECT CONCAT_WS(' ', Abilitato, DataCaloreI) FROM Accoppiamenti WHERE ID = 1"))
        ' Answering Yes deletes: the row stays with Abilitato 0, and the list screen becomes
        ' active.
        Run(Sub() Det.btnElimina.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT Abilitato FROM Accoppiamenti WHERE ID = 1")))
        Assert.IsType(Of frmAccoppiamenti)(Shc.actForm)
    End Sub

    <Fact>
    Public Sub AnnullaAfterASaveShowsAndKeepsTheStoredValues()
        Run(Sub()
                Shc.SelectedID = 1
                Dim Det As frmAccoppiamentiDet = Open(Of frmAccoppiamentiDet)()
                Det.btnModifica.PerformClick()
                Enter(Det.tbDataCaloreI, "20/11/2026")
                Det.btnSalva.PerformClick()
                Det.btnModifica.PerformClick()
                Enter(Det.tbDataAccoppiamentoF, "09/12/2026")
                Det.btnAnnulla.PerformClick()
                ' The joined text equals the heat date alone. So the end date typed before Annulla
                ' was dropped, and the saved heat date was kept.
                Assert.Equal("20/11/2026", Det.tbDataCaloreI.Text & Det.tbDataAccoppiamentoF.Text)
                Det.btnModifica.PerformClick()
                ' Saving again without changes must not bring back the cancelled end date, which
                ' stays 0.
                Det.btnSalva.PerformClick()
            End Sub)
        Assert.Equal("20261120 0", Scalar("SELECT CONCAT_WS(' ', DataCaloreI, DataAccoppiamentoF) FROM Accoppiamenti WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub APuppyIsAddedToTheLitterAndRemoved()
        ' Esito GRAVIDA and a birth date enable the puppies button used below.
        Scalar("UPDATE Accoppiamenti SET Esito = 'GRAVIDA', DataNascita = 20261205 WHERE ID = 1")
        Dim Litter As frmAccoppiamentiCuccioli = Nothing
        Run(Sub()
                Shc.SelectedID = 1
                Open(Of frmAccoppiamentiDet)().btnCuccioli.PerformClick()
                CType(Shc.actForm, frmAccoppiamentiCuccioli).btnAggiungi.PerformClick()
                Dim Add As frmAccoppiamentiCuccioliAdd = Shc.actForm
                ' The new puppy starts with the litter's birth date.
                Assert.Equal("05/12/2026", Add.tbNascita.Text)
                Add.tbNome.Text = "PRIMO"
                Add.cbSesso.SelectedIndex = 2
                Add.btnSalva.PerformClick()
                Litter = Shc.actForm
                Assert.Equal({"PRIMO"}, Names(Litter.dgvRicerca))
            End Sub)
        ' The saved puppy has IDTipo 1, is linked to mating 1, belongs to breed 1 and is male (sex
        ' index 2 gives M). It is born 20261205 and enabled.
        Assert.Equal("1 1 1 M 20261205 1", Scalar("SELECT CONCAT_WS(' ', IDTipo, IDAccoppiamento, IDRazza, Sesso, DataNascita, Abilitato) FROM Soggetti WHERE Nome = 'PRIMO'"))
        Run(Sub() Litter.btnEliminaA.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT Abilitato FROM Soggetti WHERE Nome = 'PRIMO'")))
        ' The litter form kept from the first Run no longer lists the disabled puppy.
        Assert.Empty(Names(Litter.dgvRicerca))
    End Sub

    <Fact>
    Public Sub TheLitterReportShowsTheParentsAndThePuppiesWithTheirOwners()
        Scalar("INSERT INTO Proprietari (ID, Cognome, Nome, CodFisc, Indirizzo, Citta, Provincia) VALUES (1, 'Rossi', 'Mario', 'RSSMRA', 'Via Roma 1', 'Roma', 16)")
        Scalar("UPDATE Accoppiamenti SET ID = 40000 WHERE ID = 1")
        ' Both puppies point to mating 40000. PRIMO has owner 1 and SECONDA owner 0, so only the
        ' first puppy line carries an owner.
        Scalar("INSERT INTO Soggetti (IDRazza, Nome, Sesso, IDProprietario, IDAccoppiamento) VALUES (1, 'PRIMO', 'M', 1, 40000), (1, 'SECONDA', 'F', 0, 40000)")
        Run(Sub()
                Dim List As frmAccoppiamenti = Open(Of frmAccoppiamenti)()
                List.btnReport.PerformClick()
                Dim Report As frmCucciolateDet = Shc.actForm
                Assert.StartsWith("REX - MICROCHIP: 002", Report.lnkPadre.Text)
                Assert.StartsWith("LUNA - MICROCHIP: 001", Report.lnkMadre.Text)
                Dim Puppies As String() = Report.Panel1.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
                Assert.Equal(2, Puppies.Length)
                Assert.Contains("---> Rossi Mario - CF: RSSMRA", Puppies(0))
                Assert.Contains("Via Roma 1 - Roma (Roma)", Puppies(0))
                Assert.StartsWith("SECONDA - F", Puppies(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLitterReportShowsTheBirthDateAndSaysWhenThereAreNoPuppies()
        Scalar("INSERT INTO Soggetti (IDRazza, Nome, Sesso, DataNascita, IDAccoppiamento) VALUES (1, 'PRIMO', 'M', 20261110, 1)")
        Run(Sub()
                Shc.SelectedID = 1
                ' The birth date 20261110 appears as 10/11/2026 in the puppy's line.
                Assert.StartsWith("PRIMO - M - Nato: 10/11/2026 - ", Open(Of frmCucciolateDet)().Panel1.Controls(0).Text)
                Open(Of frmAccoppiamenti)()
                Shc.SelectedID = 2
                ' Mating 2 has no puppies, so the panel holds only the placeholder label.
                Assert.Equal("Non ci sono cuccioli inseriti.", Open(Of frmCucciolateDet)().Panel1.Controls.Cast(Of Control).Single().Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportCucciolataIsEnabledOnlyWhileAMatingIsSelected()
        Run(Sub()
                Dim List As frmAccoppiamenti = Open(Of frmAccoppiamenti)()
                Assert.True(List.btnReport.Enabled)
                List.tbNome.Text = "zzz"
                List.btnCerca.PerformClick()
                ' A search that matches nothing leaves no mating selected, and the report button
                ' is disabled with it.
                Assert.False(List.btnReport.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheNoteStaysChangeableInModificaWhateverTheOutcome()
        Scalar("UPDATE Accoppiamenti SET Esito = 'NON GRAVIDA', Nota = 'PRIMA MONTA' WHERE ID = 1")
        Run(Sub()
                Shc.SelectedID = 1
                Dim Det As frmAccoppiamentiDet = Open(Of frmAccoppiamentiDet)()
                Det.btnModifica.PerformClick()
                ' Index 0 of the outcome combo still leaves the note editable in MODIFICA.
                Det.cbEsito.SelectedIndex = 0
                Assert.False(Det.tbNote.ReadOnly)
                Enter(Det.tbNote, Det.tbNote.Text & " RIPETERE")
                Det.btnSalva.PerformClick()
            End Sub)
        Assert.Equal("PRIMA MONTA RIPETERE", Scalar("SELECT Nota FROM Accoppiamenti WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub AReadOnlyUserFindsAddChangeAndDeleteDisabled()
        Shc.PermissionType = 2
        Run(Sub()
                Assert.False(Open(Of frmAccoppiamenti)().btnAggiungi.Enabled)
                Assert.False(Open(Of frmAccoppiamentiAdd)().btnSalva.Enabled)
                Shc.SelectedID = 1
                Dim Det As frmAccoppiamentiDet = Open(Of frmAccoppiamentiDet)()
                Assert.False(Det.btnModifica.Enabled Or Det.btnElimina.Enabled)
                ' SelectedID is set again, and SelectedID2 with it, before each litter screen, so
                ' both hold 1 whatever the previous open left.
                Shc.SelectedID = 1
                Shc.SelectedID2 = 1
                Dim Litter As frmAccoppiamentiCuccioli = Open(Of frmAccoppiamentiCuccioli)()
                Assert.False(Litter.btnAggiungi.Enabled Or Litter.btnEliminaA.Enabled)
                Shc.SelectedID = 1
                Shc.SelectedID2 = 1
                Assert.False(Open(Of frmAccoppiamentiCuccioliAdd)().btnSalva.Enabled)
            End Sub)
    End Sub
End Class
