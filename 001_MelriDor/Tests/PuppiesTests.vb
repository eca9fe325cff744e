Imports System.Reflection

''' <summary>
''' Seeds records with explicit IDs: Bella (1) has IDTipo 2, Fido (2) is an enabled puppy with
''' IDTipo 1 owned by Verdi, and Ombra (3) is disabled. As a result only Fido appears in the puppies
''' list, and only Bella appears in the breeders list at first.
''' </summary>
Public Class PuppiesTests
    Inherits Ui

    Public Sub New()
        Scalar("INSERT INTO Razze (ID, Descrizione) VALUES (1, 'Bovaro');" & _
               "INSERT INTO Soggetti (ID, IDRazza, Nome, Sesso, DataNascita, InAllevamento, IDTipo, Abilitato, IDProprietario) VALUES " & _
               "(1, 1, 'Bella', 'F', 20200315, TRUE, 2, TRUE, 0), (2, 1, 'Fido', 'M', 20250301, TRUE, 1, TRUE, 2), (3, 1, 'Ombra', 'M', 0, TRUE, 1, FALSE, 0);" & _
               "INSERT INTO Proprietari (ID, Cognome, Nome, CodFisc, Provincia) VALUES (1, 'Rossi', 'Mario', 'RSSMRA80A01H501U', 1), (2, 'Verdi', 'Anna', 'VRDNNA75B41F205X', 10)")
        ' The main window must exist before any screen can open inside it, and like every form it
        ' is created on the UI thread.
        Run(Sub() Global.MelriDor.My.MyProject.Forms.frmMDIHome.Show())
    End Sub

    ''' <summary>Calls a control's protected On... event raiser, as a user's click or double-click does.</summary>
    Private Shared Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        ' Labels and text boxes have no PerformClick, so reflection calls their protected raiser;
        ' a wrong method name makes GetMethod return Nothing, and Invoke then throws.
        Target.GetType().GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    Private Shared Function OpenPuppy() As frmCuccioliDet
        ' The detail screen loads the record named by Shc.SelectedID, here Fido, whose owner Verdi
        ' it shows.
        Shc.SelectedID = 2
        Shc.OpenForm(New frmCuccioliDet, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
        Return Shc.actForm
    End Function

    <Fact>
    Public Sub MenuListsEnabledPuppiesOnlyAndDoubleClickOpensOne()
        Run(Sub()
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.CuccioliToolStripMenuItem.PerformClick()
                Dim List As frmCuccioli = Shc.actForm
                Assert.Equal(1, List.dgvRicerca.Rows.Count)
                ' The cells are ID, breed, name, sex and birth date: text is upper-cased, and the
                ' stored 20250301 is shown as 01/03/2025.
                Assert.Equal({2, "BOVARO", "FIDO", "M", "01/03/2025"}, List.dgvRicerca.Rows(0).Cells.Cast(Of DataGridViewCell).Take(5).Select(Function(c) c.Value))
                DoubleClickRow(List.dgvRicerca, 0)
                Assert.Equal("FIDO", CType(Shc.actForm, frmCuccioliDet).tbNome.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BreederOpensFromItsListAndSavesTypedDatesTwiceRefusingAWrongOne()
        Run(Sub()
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.RiproduttoriToolStripMenuItem.PerformClick()
                Dim List As frmRiproduttori = Shc.actForm
                DoubleClickRow(List.dgvRicerca, 0)
                Dim Det As frmCuccioliDet = Shc.actForm
                Det.btnModifica.PerformClick()
                Det.tbNascita.Text = "31/02/2020"
                ' ValidateChildren fires the date box's validation as leaving it would; 31/02/2020
                ' is no real date, so the first Salva meets the test's only warning.
                Det.ValidateChildren()
                Det.btnSalva.PerformClick()
                Det.tbNascita.Text = "16/03/2020"
                Det.tbTaglia.Text = "GRANDE"
                Det.ValidateChildren()
                Det.btnSalva.PerformClick()
                Det.btnModifica.PerformClick()
                ' A second Modifica and Salva with no changes must keep the date: it is stored as
                ' 20200316, read back as 16/03/2020 and saved again unchanged.
                Det.btnSalva.PerformClick()
                Assert.Equal("16/03/2020", Det.tbNascita.Text)
            End Sub)
        ' Trim removes any white space around the captured text; a single entry means the later
        ' saves raised no message box.
        Assert.Equal({"Il campo <DATA NASCITA> deve essere una data (gg/mm/aaaa)"}, Messages.Select(Function(m) m.Trim()).ToArray())
        Assert.Equal(20200316, CInt(Scalar("SELECT DataNascita FROM Soggetti WHERE ID = 1")))
        Assert.Equal("GRANDE", Scalar("SELECT Taglia FROM Soggetti WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub EliminaDisablesThePuppyOnlyAfterYes()
        ' No declines the confirmation, so Abilitato stays true and the card stays the active
        ' form.
        Run(Sub() OpenPuppy().btnElimina.PerformClick(), DialogResult.No)
        Assert.True(Scalar("SELECT Abilitato FROM Soggetti WHERE ID = 2"))
        ' Open forms and Shc.actForm persist between Run calls within one test, so the same card
        ' is reached again.
        Run(Sub() CType(Shc.actForm, frmCuccioliDet).btnElimina.PerformClick(), DialogResult.Yes)
        Assert.False(Scalar("SELECT Abilitato FROM Soggetti WHERE ID = 2"))
        ' Yes returned to the puppies list, which is now empty because Fido was its only row.
        Run(Sub() Assert.Equal(0, CType(Shc.actForm, frmCuccioli).dgvRicerca.Rows.Count))
    End Sub

    <Fact>
    Public Sub ARefusedEliminaOrRiproduzioneLeavesThePuppyChangeable()
        Run(Sub()
                Dim Det As frmCuccioliDet = OpenPuppy()
                Det.btnElimina.PerformClick()
                Raise(Det.lblRiproduzione, "OnClick", EventArgs.Empty)
                Det.btnModifica.PerformClick()
                AffixesTests.Type(Det.tbTaglia, "PICCOLA")
                AffixesTests.Click(Det.btnSalva)
            End Sub, DialogResult.No)
        ' Taglia was saved while IDTipo and Abilitato kept 1: neither refusal changed the record
        ' or locked the card.
        Assert.Equal("PICCOLA 1 1", Scalar("SELECT CONCAT_WS(' ', Taglia, IDTipo, Abilitato) FROM Soggetti WHERE ID = 2"))
    End Sub

    <Fact>
    Public Sub InserisciInRiproduzioneMakesThePuppyABreeder()
        Run(Sub() Raise(OpenPuppy().lblRiproduzione, "OnClick", EventArgs.Empty), DialogResult.Yes)
        Assert.Equal(2, CInt(Scalar("SELECT IDTipo FROM Soggetti WHERE ID = 2")))
        Run(Sub()
                Assert.Equal(0, CType(Shc.actForm, frmCuccioli).dgvRicerca.Rows.Count)
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.RiproduttoriToolStripMenuItem.PerformClick()
                ' Bella and Fido are now both breeders, while the puppies list left active has no
                ' rows.
                Assert.Equal(2, CType(Shc.actForm, frmRiproduttori).dgvRicerca.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnnullaAfterASaveShowsAndKeepsTheStoredValues()
        Run(Sub()
                Dim Det As frmCuccioliDet = OpenPuppy()
                Det.btnModifica.PerformClick()
                AffixesTests.Type(Det.tbTaglia, "GRANDE")
                AffixesTests.Click(Det.btnSalva)
                Det.btnModifica.PerformClick()
                AffixesTests.Type(Det.tbColore, "NERO")
                AffixesTests.Click(Det.btnAnnulla)
                ' Annulla drops the unsaved NERO and shows the stored values, so the concatenation
                ' is just GRANDE.
                Assert.Equal("GRANDE", Det.tbTaglia.Text & Det.tbColore.Text)
                Det.btnModifica.PerformClick()
                AffixesTests.Click(Det.btnSalva)
            End Sub)
        ' MySQL CONCAT_WS skips NULL arguments but joins an empty string with a space, so a bare
        ' GRANDE means Colore was still NULL after the last save.
        Assert.Equal("GRANDE", Scalar("SELECT CONCAT_WS(' ', Taglia, Colore) FROM Soggetti WHERE ID = 2"))
    End Sub

    <Fact>
    Public Sub TheOwnerIsShownAndOpens()
        Run(Sub()
                Dim Det As frmCuccioliDet = OpenPuppy()
                Assert.Equal("VERDI ANNA - VRDNNA75B41F205X", Det.tbProprietario.Text)
                Raise(Det.tbProprietario, "OnDoubleClick", EventArgs.Empty)
                Assert.IsType(Of frmProprietariDet)(Shc.actForm)
            End Sub)
    End Sub

    <Fact>
    Public Sub AssociaProprietarioFindsAnOwnerAndAssignsIt()
        Run(Sub()
                Raise(OpenPuppy().lblAssociaProprietario, "OnClick", EventArgs.Empty)
                Dim Rel As frmRelProprietario = Shc.actForm
                Rel.tbNome.Text = "ross"
                Rel.btnCerca.PerformClick()
                ' Single fails unless the search for ross finds exactly one owner; the NULL fourth
                ' cell is mapped to Nothing so it can be compared.
                Assert.Equal({1, "ROSSI MARIO", "RSSMRA80A01H501U", Nothing, "AN"}, Rel.dgvRicerca.Rows.Cast(Of DataGridViewRow).Single().Cells.Cast(Of DataGridViewCell).Select(Function(c) If(IsDBNull(c.Value), Nothing, c.Value)))
                Rel.dgvRicerca.Rows(0).Selected = True
                ' Aggiungi assigns the selected owner and returns to the puppy's card.
                Rel.btnAggiungi.PerformClick()
                Assert.Equal("ROSSI MARIO - RSSMRA80A01H501U", CType(Shc.actForm, frmCuccioliDet).tbProprietario.Text)
            End Sub)
        Assert.Equal(1, CInt(Scalar("SELECT IDProprietario FROM Soggetti WHERE ID = 2")))
    End Sub
    <Fact>
    Public Sub AReadOnlyUserCannotChangeDeleteAssignOrMoveToBreeding()
        ' With permission type 2, every action that changes the card must be disabled; the
        ' non-short-circuit Or is false only if all four are.
        Shc.PermissionType = 2
        Run(Sub()
                Dim Det As frmCuccioliDet = OpenPuppy()
                Assert.False(Det.btnModifica.Enabled Or Det.btnElimina.Enabled Or Det.lblAssociaProprietario.Enabled Or Det.lblRiproduzione.Enabled)
            End Sub)
    End Sub
End Class
