
''' <summary>
''' Drives the owners screens as a user would, on the database that the base class rebuilds for each
''' test. The constructor seeds two enabled owners and one disabled owner. Lista opens the list from
''' the main window's menu, and Scheda double-clicks a surname there to reach that owner's card.
''' Each step runs inside Run on the UI thread, the next screen is read back from Shc.actForm, and
''' stored rows are checked with Scalar after Run returns.
''' </summary>
Public Class OwnersTests
    Inherits Ui

    Public Sub New()
        ' Runs after the base constructor has recreated the database, so these three are the only
        ' owners: Rossi with province 1, Bianchi with a NULL province, and Verdi stored disabled
        ' so that the list must leave her out.
        Sql("INSERT INTO Proprietari (Cognome, Nome, CodFisc, Citta, Provincia) VALUES ('Rossi', 'Mario', 'RSSMRA80A01H501U', 'Roma', 1), ('Bianchi', 'Anna', 'BNCNNA85B41F205X', 'Milano', NULL)")
        Sql("INSERT INTO Proprietari (Cognome, Nome, Abilitato) VALUES ('Verdi', 'Rita', FALSE)")
    End Sub

    Private Shared Sub Sql(ByVal Text As String)
        ' The statement goes through a data manager from DataManagerFactory, so it reaches the
        ' test database whose ConnectionString the base constructor set; no result is returned.
        DataManagerFactory.GetDataManager("SELECT 1").Execute(Text)
    End Sub

    ''' <summary>The owners list, opened from the main window's menu.</summary>
    Private Shared Function Lista() As frmProprietari
        Dim Home = Global.MelriDor.My.MyProject.Forms.frmMDIHome
        Home.Show()
        Home.ProprietariToolStripMenuItem.PerformClick()
        ' The menu click leaves the opened list in Shc.actForm; if another screen opened instead,
        ' the cast fails the test.
        Return CType(Shc.actForm, frmProprietari)
    End Function

    Private Shared Function Colonna(ByVal Grid As DataGridView, ByVal Index As Integer) As String()
        ' Reads one column top to bottom; CStr throws on a DBNull cell, so nullable columns such
        ' as the province are read separately.
        Return Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Index).Value)).ToArray()
    End Function

    ''' <summary>Opens the owner with this surname from the list by double-click.</summary>
    Private Shared Function Scheda(ByVal Cognome As String) As frmProprietariDet
        Dim Grid As DataGridView = Lista().dgvRicerca
        ' The grid shows surnames upper-cased, so callers pass 'ROSSI'; a surname that is not
        ' listed gives -1, and Rows(-1) in DoubleClickRow throws.
        Dim Riga As Integer = Array.IndexOf(Colonna(Grid, 1), Cognome)
        DoubleClickRow(Grid, Riga)
        Return CType(Shc.actForm, frmProprietariDet)
    End Function

    <Fact>
    Public Sub ListShowsEnabledOwnersWithTheirProvince()
        Run(Sub()
                Dim Grid As DataGridView = Lista().dgvRicerca
                ' Verdi is disabled and so absent; the two enabled owners keep their insertion
                ' order.
                Assert.Equal({"ROSSI", "BIANCHI"}, Colonna(Grid, 1))
                ' Column 5 holds the province: 1 is shown as AN, and Bianchi's NULL arrives as
                ' DBNull, which is mapped to an empty string here.
                Assert.Equal({"AN", ""}, Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) If(IsDBNull(r.Cells(5).Value), "", r.Cells(5).Value)).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub CercaFindsByName()
        Run(Sub()
                Dim Form As frmProprietari = Lista()
                ' A lower-case fragment of the given name still finds Anna.
                Form.tbNome.Text = "ann"
                Form.btnCerca.PerformClick()
                Assert.Equal({"BIANCHI"}, Colonna(Form.dgvRicerca, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub CercaFindsByTaxCode()
        Run(Sub()
                Dim Form As frmProprietari = Lista()
                Form.tbCodFisc.Text = "H501"
                Form.btnCerca.PerformClick()
                Assert.Equal({"ROSSI"}, Colonna(Form.dgvRicerca, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub AggiungiSavesTheOwnerAndReturnsToTheList()
        Run(Sub()
                Lista().btnAggiungi.PerformClick()
                Dim Add As frmProprietariAdd = CType(Shc.actForm, frmProprietariAdd)
                Add.tbCognome.Text = "Neri"
                Add.tbNome.Text = "Luca"
                Add.tbCodFisc.Text = "NRELCU90C03A271Z"
                Add.tbCitta.Text = "Bari"
                Add.cbProvincia.SelectedValue = 2
                Add.btnSalva.PerformClick()
                Assert.Contains("NERI", Colonna(CType(Shc.actForm, frmProprietari).dgvRicerca, 1))
            End Sub)
        ' Checked on the test thread after Run has returned; the form never set Abilitato, yet the
        ' row must be stored with 1.
        Assert.Equal("Neri Luca NRELCU90C03A271Z Bari 2 1", Scalar("SELECT CONCAT_WS(' ', Cognome, Nome, CodFisc, Citta, Provincia, Abilitato) FROM Proprietari WHERE Cognome = 'Neri'"))
    End Sub

    <Fact>
    Public Sub AggiungiRefusesAMissingSurnameAndAnnullaSavesNothing()
        Run(Sub()
                Lista().btnAggiungi.PerformClick()
                Dim Add As frmProprietariAdd = CType(Shc.actForm, frmProprietariAdd)
                Add.tbNome.Text = "Luca"
                Add.btnSalva.PerformClick()
                ' Without a surname, Salva shows a message box, answered with OK, and the add
                ' screen stays active.
                Assert.Same(Add, Shc.actForm)
                Add.btnAnnulla.PerformClick()
                Assert.IsType(Of frmProprietari)(Shc.actForm)
            End Sub)
        ' Messages collects every message box of the test, so exactly one warning was shown and
        ' Annulla asked nothing.
        Assert.Equal({"Il campo <COGNOME> deve essere compilato"}, Messages.ToArray())
        ' Still the constructor's three rows: neither the refused Salva nor Annulla inserted one.
        Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM Proprietari")))
    End Sub

    <Fact>
    Public Sub SchedaShowsTheOwnerAndSavesAChange()
        Run(Sub()
                Dim Det As frmProprietariDet = Scheda("ROSSI")
                Assert.Equal({"Mario", "RSSMRA80A01H501U", "Roma"}, {Det.tbNome.Text, Det.tbCodFisc.Text, Det.tbCitta.Text})
                Assert.Equal(1, CInt(Det.cbProvincia.SelectedValue))
                ' The card opens read-only; Modifica unlocks it and Salva locks it again.
                Assert.True(Det.tbNome.ReadOnly)
                Det.btnModifica.PerformClick()
                Det.tbNome.Text = "Marco"
                Det.btnSalva.PerformClick()
                Assert.True(Det.tbNome.ReadOnly)
            End Sub)
        Assert.Equal("Marco", Scalar("SELECT Nome FROM Proprietari WHERE Cognome = 'Rossi'"))
    End Sub

    <Fact>
    Public Sub AnnullaShowsTheStoredValuesAgain()
        Run(Sub()
                Dim Det As frmProprietariDet = Scheda("ROSSI")
                Det.btnModifica.PerformClick()
                Det.tbCitta.Text = "Lecce"
                Det.btnAnnulla.PerformClick()
                Assert.Equal("Roma", Det.tbCitta.Text)
                Assert.True(Det.tbCitta.ReadOnly)
            End Sub)
    End Sub

    <Fact>
    Public Sub EliminaDisablesTheOwnerAndReturnsToTheList()
        Run(Sub()
                Scheda("BIANCHI").btnElimina.PerformClick()
                Assert.Equal({"ROSSI"}, Colonna(CType(Shc.actForm, frmProprietari).dgvRicerca, 1))
            End Sub, DialogResult.Yes)
        Assert.False(CBool(Scalar("SELECT Abilitato FROM Proprietari WHERE Cognome = 'Bianchi'")))
    End Sub

    <Fact>
    Public Sub CuccioliListsTheOwnersAnimalsAndTornaReturnsToHisCard()
        Sql("INSERT INTO Razze (Descrizione) VALUES ('Maltese')")
        ' Fido goes to owner 1 and Lola to owner 2, which the test relies on being Rossi and
        ' Bianchi; dates are stored as yyyyMMdd numbers.
        Sql("INSERT INTO Soggetti (IDRazza, Nome, Sesso, DataCessione, Microchip, IDProprietario) VALUES (1, 'Fido', 'M', 20240315, '380260000000001', 1), (1, 'Lola', 'F', 0, '', 2)")
        Run(Sub()
                Scheda("ROSSI").btnCuccioli.PerformClick()
                Dim Cuccioli As frmProprietariCuccioli = CType(Shc.actForm, frmProprietariCuccioli)
                ' The title keeps the stored case, unlike the upper-cased grid.
                Assert.Equal("Rossi Mario", Cuccioli.lblTitNome.Text)
                Assert.Equal({"Fido"}, Colonna(Cuccioli.dgvRicerca, 2))
                ' The stored 20240315 in column 4 is shown day-first.
                Assert.Equal("15/03/2024", Cuccioli.dgvRicerca.Rows(0).Cells(4).Value)
                Cuccioli.btnTorna.PerformClick()
                ' Torna returns to the same owner's card, not to the list.
                Assert.Equal("Rossi", CType(Shc.actForm, frmProprietariDet).tbCognome.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OnlyTheAdministratorMayAddChangeOrDelete()
        ' Set after the base constructor reset it to 1; with 2, Aggiungi, Modifica and Elimina
        ' must all be disabled.
        Shc.PermissionType = 2
        Run(Sub()
                Assert.False(Lista().btnAggiungi.Enabled)
                Dim Det As frmProprietariDet = Scheda("ROSSI")
                ' Or on Booleans evaluates both sides, so the assertion holds only when both
                ' buttons are disabled.
                Assert.False(Det.btnModifica.Enabled Or Det.btnElimina.Enabled)
            End Sub)
    End Sub
End Class
