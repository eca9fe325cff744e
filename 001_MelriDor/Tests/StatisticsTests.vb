''' <summary>
''' Checks the statistics screen's five counts, in this order: puppies in the range, sold,
''' remaining, breeders and litters. Each test seeds Soggetti and Accoppiamenti directly, then fills
''' the filters and presses Cerca inside Run.
''' </summary>
Public Class StatisticsTests
    Inherits Ui

    <Fact>
    Public Sub FiveCountsForADateRangeAndABreed()
        Scalar("INSERT INTO Razze (ID, IDAffisso, Descrizione) VALUES (1, 1, 'Labrador'), (2, 1, 'Golden')")
        ' In range: three Labrador puppies (one sold, one disabled), a Golden puppy and a Labrador breeder; out of range: one puppy.
        Scalar("INSERT INTO Soggetti (ID, IDRazza, Nome, Sesso, DataNascita, IDTipo, IDStato, Abilitato) VALUES " & _
               "(1, 1, 'LUNA', 'F', 20260301, 2, 1, 1), (2, 1, 'A', 'M', 20260601, 1, 1, 1), (3, 1, 'B', 'F', 20260601, 1, 3, 1), " & _
               "(4, 1, 'C', 'F', 20260601, 1, 1, 0), (5, 2, 'D', 'M', 20260601, 1, 1, 1), (6, 1, 'E', 'M', 20250601, 1, 1, 1)")
        ' Only the GRAVIDA mating born 20260601 falls within 2026; the 2025 one and the NON
        ' GRAVIDA one dated 0 stay out.
        Scalar("INSERT INTO Accoppiamenti (IDFemmina, IDMaschio, Esito, DataNascita) VALUES (1, 0, 'GRAVIDA', 20260601), (1, 0, 'GRAVIDA', 20250601), (1, 0, 'NON GRAVIDA', 0)")
        Dim Counts As String = ""
        Run(Sub()
                Dim Stats As New frmStatistiche
                Global.MelriDor.My.MyProject.Forms.frmMDIHome.Show()
                Shc.OpenForm(Stats, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
                Stats.tbDataI.Text = "01/01/2026"
                Stats.tbDataF.Text = "31/12/2026"
                Stats.cbRazza.SelectedValue = 1
                Stats.btnCerca.PerformClick()
                Counts = String.Join(" ", Stats.lblNCuccioliTot.Text, Stats.lblNCuccioliVenduti.Text, Stats.lblNCucciolRimasti.Text, Stats.lblNRiproduzione.Text, Stats.lblNCucciolate.Text)
            End Sub)
        ' Labrador puppies 2 and 3 count, since 4 is disabled, 5 is Golden and 6 was born in 2025;
        ' 3 is the sold one, 2 remains, LUNA is the one breeder, and there is one litter.
        Assert.Equal("2 1 1 1 1", Counts)
    End Sub

    <Fact>
    Public Sub TheRangeCountsTheBirthsOnItsStartAndEndDates()
        ' A puppy and a litter born on DATA INIZIO, a puppy born today, the default DATA FINE.
        Scalar("INSERT INTO Soggetti (ID, Nome, DataNascita, IDTipo) VALUES (1, 'LUNA', 0, 2), (2, 'A', " & Format(Today.AddDays(-30), "yyyyMMdd") & ", 1), (3, 'B', " & Format(Today, "yyyyMMdd") & ", 1)")
        Scalar("INSERT INTO Accoppiamenti (IDFemmina, Esito, DataNascita) VALUES (1, 'GRAVIDA', " & Format(Today.AddDays(-30), "yyyyMMdd") & ")")
        Dim Counts As String = ""
        Run(Sub()
                Dim Stats As frmStatistiche = Open(Of frmStatistiche)()
                Stats.tbDataI.Text = Format(Today.AddDays(-30), "dd/MM/yyyy")
                Stats.btnCerca.PerformClick()
                Counts = String.Join(" ", Stats.lblNCuccioliTot.Text, Stats.lblNCuccioliVenduti.Text, Stats.lblNCucciolRimasti.Text, Stats.lblNRiproduzione.Text, Stats.lblNCucciolate.Text)
            End Sub)
        ' Both ends of the range are inclusive: A on the start date and B today make 2 puppies,
        ' none sold and 2 remaining; LUNA, born 0, is outside the range, and the litter on the
        ' start date counts.
        Assert.Equal("2 0 2 0 1", Counts)
    End Sub
End Class
