''' <summary>
''' The health records (frmSanitaria, frmSanitariaDet) and the reminders of frmHome, on breeders, a
''' puppy and matings written into the test database.
''' </summary>
Public Class HealthTests
    Inherits Ui

    ''' <summary>
    ''' Gives the day n days before today as a yyyyMMdd string, which the SQL uses unquoted. This
    ''' keeps the reminders relative to the day the tests run.
    ''' </summary>
    Private Shared Function Giorni(ByVal n As Integer) As String
        Return Format(Today.AddDays(-n), "yyyyMMdd")
    End Function

    ''' <summary>
    ''' After writing the data, shows the main window inside Run, so each test starts with that
    ''' window and its first screen open.
    ''' </summary>
    Public Sub New()
        ' Breeders Luna (400 days), Rex (500) and Neve (30), puppy Pippo (10); litters born 30, 100 and
        ' 5 days ago; one record each for Luna (with reminder), Neve and Pippo.
        Scalar("INSERT INTO Razze (ID, IDAffisso, Descrizione) VALUES (1, 1, 'Maltese'); " & _
               "INSERT INTO Soggetti (ID, IDRazza, Nome, Sesso, DataNascita, Microchip, IDTipo) VALUES " & _
               "(1, 1, 'Luna', 'F', " & Giorni(400) & ", '111', 2), (2, 1, 'Rex', 'M', " & Giorni(500) & ", '222', 2), " & _
               "(3, 1, 'Neve', 'F', " & Giorni(30) & ", '333', 2), (4, 1, 'Pippo', 'M', " & Giorni(10) & ", '444', 1); " & _
               "INSERT INTO Accoppiamenti (IDFemmina, IDMaschio, DataNascita) VALUES (1, 2, " & Giorni(30) & "), (1, 2, " & Giorni(100) & "), (1, 2, " & Giorni(5) & "); " & _
               "INSERT INTO Sanitaria (ID, IDSoggetti, Data, Descrizione, Ripetizione, Promemoria) VALUES " & _
               "(1, 1, " & Giorni(10) & ", 'Vaccino', 30, True), (2, 3, " & Giorni(10) & ", 'Vermifugo', 0, False), (3, 4, 20261110, 'Visita', 0, False)")
        Run(Sub() Global.MelriDor.My.MyProject.Forms.frmMDIHome.Show())
    End Sub

    <Fact>
    Public Sub HomeListsTheDueRemindersOpensOneAndTheAdministratorDismissesThem()
        ' Every health record and mating ID is moved up by 40000. The final queries address these
        ' rows as 40001 to 40003.
        Scalar("UPDATE Sanitaria SET ID = ID + 40000; UPDATE Accoppiamenti SET ID = ID + 40000")
        Run(Sub()
                ' The screen opened when the main window was shown is closed, and a fresh frmHome
                ' is opened, so the lists are read after the IDs were changed.
                Shc.actForm.Close()
                Shc.OpenForm(New frmHome, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
                Dim H As frmHome = Shc.actForm
                Assert.Equal({2, 1, 2, 1, 1}, {H.dgvModA.Rows.Count, H.dgvModB.Rows.Count, H.dgvSverminazioni.Rows.Count, H.dgvVaccinazioni.Rows.Count, H.dgvVarie.Rows.Count})
                Assert.Equal("LUNA", H.dgvVaccinazioni.Rows(0).Cells(2).Value)
                ' Luna's Vaccino was 10 days ago with Ripetizione 30. Its next date is 30 − 10 =
                ' 20 days from today, and the Varie grid shows it in column 5.
                Assert.Equal(Today.AddDays(20), H.dgvVarie.Rows(0).Cells(5).Value)
                ' Double-clicking the reminder opens the health record it came from.
                DoubleClickRow(H.dgvVarie, 0)
                Assert.Equal("Vaccino", CType(Shc.actForm, frmSanitariaDet).tbDescrizione.Text)
                ' A new frmHome is opened at the end, so the next Run finds it in Shc.actForm.
                Shc.OpenForm(New frmHome, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
            End Sub)
        Run(Sub()
                Dim H As frmHome = Shc.actForm
                For Each Lista In {Tuple.Create(H.dgvModA, H.btnEliminaModA), Tuple.Create(H.dgvModB, H.btnEliminaModB), Tuple.Create(H.dgvSverminazioni, H.btnEliminaSv), _
                                   Tuple.Create(H.dgvVaccinazioni, H.btnEliminaVac), Tuple.Create(H.dgvVarie, H.btnEliminaVarie)}
                    ' Each dismissal is expected to remove the selected row, so the loop always
                    ' selects row 0 and ends only when the grid is empty.
                    Do While Lista.Item1.Rows.Count > 0
                        Lista.Item1.Rows(0).Selected = True
                        Lista.Item2.PerformClick()
                    Loop
                    ' With its grid empty, each dismiss button is expected to be disabled.
                    Assert.False(Lista.Item2.Enabled)
                Next
            End Sub, DialogResult.Yes)
        ' Dismissals are stored as flags on the source rows: ModA on matings 40001 and 40002, and
        ' ModB on 40002.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Accoppiamenti WHERE (ModA = False AND ID < 40003) OR (ModB = False AND ID = 40002)")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Sanitaria WHERE ID < 40003 AND SverminazionePromemoria = False")))
        ' Dismissing Luna's vaccination sets VaccinazionePromemoria to 1 and clears both
        ' Promemoria and Ripetizione to 0 on record 40001.
        Assert.Equal("1 0 0", Scalar("SELECT CONCAT(VaccinazionePromemoria, ' ', Promemoria, ' ', Ripetizione) FROM Sanitaria WHERE ID = 40001"))
    End Sub

    <Fact>
    Public Sub HomeSkipsDeletedHealthRecordsAndUnbornLittersAlsoAfterADismissal()
        ' Luna's reminder record is disabled, a new record 5 days old is added for her, and a
        ' mating with no birth date is added. The expected counts match the previous test, so
        ' neither extra row shows.
        Scalar("UPDATE Sanitaria SET Abilitato = False WHERE ID = 1; INSERT INTO Sanitaria (IDSoggetti, Data) VALUES (1, " & Giorni(5) & "); " & _
               "INSERT INTO Accoppiamenti (IDFemmina, IDMaschio) VALUES (1, 2)")
        Run(Sub()
                ' The menu leaves HOME and comes back to it, which reads the lists anew.
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.SanitariaToolStripMenuItem.PerformClick()
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.HomeToolStripMenuItem.PerformClick()
                Dim H As frmHome = Shc.actForm
                Dim Liste = {H.dgvModA, H.dgvModB, H.dgvSverminazioni, H.dgvVaccinazioni}
                Assert.Equal({2, 1, 2, 1}, Liste.Select(Function(g) g.Rows.Count))
                Dim Elimina = {H.btnEliminaModA, H.btnEliminaModB, H.btnEliminaSv, H.btnEliminaVac}
                ' One dismissal per list. The counts go from {2,1,2,1} to {1,0,1,0}, so a
                ' refreshed list does not bring back disabled records or unborn litters.
                For i As Integer = 0 To 3
                    Liste(i).Rows(0).Selected = True
                    Elimina(i).PerformClick()
                Next
                Assert.Equal({1, 0, 1, 0}, Liste.Select(Function(g) g.Rows.Count))
            End Sub, DialogResult.Yes)
    End Sub

    <Fact>
    Public Sub PuppyHealthRecordListsItsOwnAndAddsOneForIt()
        Run(Sub()
                ' Subject 4 is the puppy Pippo, whose only record is the Visita.
                Shc.SelectedID = 4
                Shc.OpenForm(New frmCuccioliDet, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
                CType(Shc.actForm, frmCuccioliDet).btnCartella.PerformClick()
                Dim L As frmSanitaria = Shc.actForm
                Assert.Equal("VISITA", L.dgvRicerca.Rows.Cast(Of DataGridViewRow).Single().Cells(3).Value)
                L.btnAggiungi.PerformClick()
                Dim D As frmSanitariaDet = Shc.actForm
                ' The add screen opened from the puppy's record list arrives with that puppy
                ' already selected.
                Assert.Equal(4, D.cbSoggetto.SelectedValue)
                D.tbData.Text = "01/12/2026"
                D.tbDescrizione.Text = "VACCINO"
                D.btnSalva.PerformClick()
                ' The puppy's list now holds the Visita and the new record. The menu's list then
                ' holds the three seeded records plus this one.
                Assert.Equal(2, CType(Shc.actForm, frmSanitaria).dgvRicerca.Rows.Count)
                ' SANITARIA from the menu lists every animal's records.
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.SanitariaToolStripMenuItem.PerformClick()
                Assert.Equal(4, CType(Shc.actForm, frmSanitaria).dgvRicerca.Rows.Count)
            End Sub)
        ' ID > 3 picks out the new row, and 01/12/2026 is stored as 20261201.
        Assert.Equal("20261201 VACCINO", Scalar("SELECT CONCAT(Data, ' ', Descrizione) FROM Sanitaria WHERE IDSoggetti = 4 AND ID > 3"))
    End Sub

    <Fact>
    Public Sub DetailCancelsChangesSavesAndDeletes()
        Run(Sub()
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.SanitariaToolStripMenuItem.PerformClick()
                Dim L As frmSanitaria = Shc.actForm
                Assert.Equal(3, L.dgvRicerca.Rows.Count)
                ' Row 2 holds record 3, the Visita of 10/11/2026, as the values checked after
                ' Annulla show.
                DoubleClickRow(L.dgvRicerca, 2)
                Dim D As frmSanitariaDet = Shc.actForm
                D.btnModifica.PerformClick()
                D.tbDescrizione.Text = "ALTRO"
                D.tbData.Text = "xx"
                ' Annulla drops both the new text and the invalid date, and the stored values come
                ' back.
                D.btnAnnulla.PerformClick()
                Assert.Equal({"VISITA", "10/11/2026"}, {D.tbDescrizione.Text.ToUpper(), D.tbData.Text})
                D.btnModifica.PerformClick()
                D.tbData.Text = "05/12/2026"
                D.chkPromemoria.Checked = True
                D.btnSalva.PerformClick()
                Assert.True(D.tbData.ReadOnly)
            End Sub)
        ' The new date is stored as 20261205 with Promemoria 1, and after the save the detail is
        ' read-only again.
        Assert.Equal("20261205 1", Scalar("SELECT CONCAT(Data, ' ', Promemoria) FROM Sanitaria WHERE ID = 3"))
        Run(Sub() CType(Shc.actForm, frmSanitariaDet).btnElimina.PerformClick(), DialogResult.Yes)
        Assert.Equal(0, CInt(Scalar("SELECT Abilitato FROM Sanitaria WHERE ID = 3")))
        Run(Sub() Assert.Equal(0, CType(Shc.actForm, frmSanitaria).dgvRicerca.Rows.Count))
    End Sub

    <Fact>
    Public Sub SaveRefusesAMissingAnimalAndAWrongDate()
        Run(Sub()
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.SanitariaToolStripMenuItem.PerformClick()
                CType(Shc.actForm, frmSanitaria).btnAggiungi.PerformClick()
                Dim D As frmSanitariaDet = Shc.actForm
                D.tbData.Text = "31/02/2026"
                D.btnSalva.PerformClick()
            End Sub)
        ' Both failures are joined in one message, animal first. The count stays at the three
        ' seeded rows.
        Assert.Equal("Il campo <SOGGETTO> deve essere selezionato" & vbCrLf & "Il campo <DATA> deve essere una data (gg/mm/aaaa)", Messages.Single())
        Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM Sanitaria")))
    End Sub

    <Fact>
    Public Sub ReadOnlyUserCannotAddChangeOrDismiss()
        Shc.PermissionType = 2
        Run(Sub()
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.SanitariaToolStripMenuItem.PerformClick()
                Dim L As frmSanitaria = Shc.actForm
                Assert.False(L.btnAggiungi.Enabled)
                DoubleClickRow(L.dgvRicerca, 0)
                Dim D As frmSanitariaDet = Shc.actForm
                ' Or on Booleans does not short-circuit, so both buttons are read, and the
                ' assertion fails if either is enabled.
                Assert.False(D.btnModifica.Enabled Or D.btnElimina.Enabled)
                Shc.OpenForm(New frmHome, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
                Dim H As frmHome = Shc.actForm
                ' A row is selected in Varie so that the dismiss buttons are checked with a
                ' selection present.
                H.dgvVarie.Rows(0).Selected = True
                Assert.False(H.btnEliminaModA.Enabled Or H.btnEliminaModB.Enabled Or H.btnEliminaSv.Enabled Or H.btnEliminaVac.Enabled Or H.btnEliminaVarie.Enabled)
            End Sub)
    End Sub
End Class
