''' <summary>
''' Checks the breed list, add and detail screens reached from the main menu, with affix 1 written
''' by the constructor. The add test saves once empty and once filled. The detail test edits,
''' cancels and deletes across two Run calls, which share the detail form left in Shc.actForm.
''' Fields in the detail are filled with AffixesTests.Type and Click, so leaving a field behaves as
''' it does for a user.
''' </summary>
Public Class BreedsTests
    Inherits Ui

    Public Sub New()
        Scalar("INSERT INTO Affissi (ID, Descrizione) VALUES (1, 'DEL MELO')")
    End Sub

    <Fact>
    Public Sub AddRefusesMissingNameAndAffixThenSavesNameAffixAndNote()
        Run(Sub()
                AffixesTests.Home().RazzeToolStripMenuItem.PerformClick()
                CType(Shc.actForm, frmRazze).btnAggiungi.PerformClick()
                Dim Add As frmRazzeAdd = Shc.actForm
                Add.btnSalva.PerformClick()
                Add.tbRazza.Text = "MALTESE"
                Add.cbAffisso.SelectedValue = 1
                Add.tbNote.Text = "PELO LUNGO"
                Add.btnSalva.PerformClick()
                Assert.Equal("MALTESE", CType(Shc.actForm, frmRazze).dgvRicerca.Rows(0).Cells(1).Value)
            End Sub)
        ' Both missing fields come back in one message joined by vbCrLf, breed first, and the
        ' second save stores affix 1 with the note.
        Assert.Equal({"Il campo <RAZZA> deve essere compilato" & vbCrLf & "Il campo <AFFISSO> deve essere compilato"}, Messages.ToArray())
        Assert.Equal("1 MALTESE PELO LUNGO", Scalar("SELECT CONCAT_WS(' ', IDAffisso, Descrizione, Nota) FROM Razze"))
    End Sub

    <Fact>
    Public Sub DetailChangesTheBreedAndDeleteRemovesItFromTheList()
        Scalar("INSERT INTO Affissi (ID, Descrizione) VALUES (2, 'DEL PERO'); INSERT INTO Razze (IDAffisso, Descrizione, Nota) VALUES (1, 'BEAGLE', '')")
        Run(Sub()
                AffixesTests.Home().RazzeToolStripMenuItem.PerformClick()
                DoubleClickRow(CType(Shc.actForm, frmRazze).dgvRicerca, 0)
                Dim Det As frmRazzeDet = Shc.actForm
                Assert.Equal("BEAGLE", Det.tbRazza.Text)
                Assert.Equal("BEAGLE", Det.lblTitNome.Text)
                Det.btnModifica.PerformClick()
                AffixesTests.Type(Det.tbRazza, "BASSOTTO")
                ' The affix combo is set by its text: DEL PERO is selected and later stored as
                ' IDAffisso 2.
                AffixesTests.Type(Det.cbAffisso, "DEL PERO")
                AffixesTests.Type(Det.tbNote, "PELO CORTO")
                AffixesTests.Click(Det.btnSalva)
                Assert.Equal("BASSOTTO", Det.lblTitNome.Text)
            End Sub)
        Assert.Equal("2 BASSOTTO PELO CORTO", Scalar("SELECT CONCAT_WS(' ', IDAffisso, Descrizione, Nota) FROM Razze"))
        Run(Sub()
                Dim Det As frmRazzeDet = Shc.actForm
                AffixesTests.Click(Det.btnModifica)
                AffixesTests.Type(Det.tbRazza, "BARBONCINO")
                AffixesTests.Click(Det.btnAnnulla)
                Assert.Equal("BASSOTTO", Det.tbRazza.Text)
                AffixesTests.Click(Det.btnElimina)
                Assert.Equal(0, CType(Shc.actForm, frmRazze).dgvRicerca.Rows.Count)
            End Sub, DialogResult.Yes)
        ' Delete keeps the row, sets Abilitato to 0 and removes the breed from the list.
        Assert.Equal("BASSOTTO 0", Scalar("SELECT CONCAT_WS(' ', Descrizione, Abilitato) FROM Razze"))
    End Sub
End Class
