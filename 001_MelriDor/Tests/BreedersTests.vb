
''' <summary>
''' Exercises the breeders list, the add screen and the path to the detail, on two breeds and four
''' subjects written by the constructor. Search presses Cerca and joins the names in grid column 2.
''' Add fills frmRiproduttoriAdd field by field and then saves. Each test therefore reads as a
''' sequence of user steps. Results are checked on the grid, on the messages collected during Run,
''' and on the Soggetti table.
''' </summary>
Public Class BreedersTests
    Inherits Ui

    Public Sub New()
        ' Luna is the only subject that is a breeder (IDTipo 2), in breeding and enabled. Rex is
        ' not in breeding, Fido has IDTipo 1 and Vecchia is disabled. This lets the list filters
        ' and the microchip rule each be told apart.
        DataManagerFactory.GetDataManager("SELECT 1").Execute("INSERT INTO Razze (IDAffisso, Descrizione) VALUES (0, 'Labrador'), (0, 'Beagle'); " & _
            "INSERT INTO Soggetti (IDRazza, Nome, Sesso, Microchip, DataNascita, InAllevamento, Abilitato, IDTipo) VALUES " & _
            "(1, 'Luna', 'F', '111', 20150307, TRUE, TRUE, 2), (2, 'Rex', 'M', '222', 0, FALSE, TRUE, 2), " & _
            "(1, 'Fido', 'M', '333', 0, TRUE, TRUE, 1), (1, 'Vecchia', 'F', '444', 0, TRUE, FALSE, 2)")
    End Sub

    Private Shared Function Search(ByVal f As frmRiproduttori) As String
        f.btnCerca.PerformClick()
        ' Names are joined with commas, so an empty grid gives an empty string and two rows give,
        ' for example, LUNA,REX.
        Return String.Join(",", f.dgvRicerca.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).Value))
    End Function

    ''' <summary>Fills the add screen and saves; the values not given stay empty.</summary>
    Private Shared Sub Add(ByVal Nome As String, ByVal Razza As Integer, ByVal Microchip As String, ParamArray Dates() As String)
        Dim f As frmRiproduttoriAdd = Open(Of frmRiproduttoriAdd)()
        f.tbNome.Text = Nome
        ' The seeded breeds are 1 and 2, so passing 0 leaves no breed chosen, which the validation
        ' test relies on.
        f.cbRazza.SelectedValue = Razza
        f.cbSesso.Text = "M"
        f.tbMicrochip.Text = Microchip
        ' The dates fill these boxes in order: birth, death, purchase, sale. Boxes beyond the
        ' number of dates given keep their text.
        Dim Boxes() As TextBox = {f.tbNascita, f.tbMorte, f.tbAcquistato, f.tbCeduto}
        For i As Integer = 0 To Dates.Length - 1
            Boxes(i).Text = Dates(i)
        Next
        f.btnSalva.PerformClick()
    End Sub

    <Fact>
    Public Sub ListShowsBreedersInBreedingAndSearchFiltersThem()
        Run(Sub()
                Dim f As frmRiproduttori = Open(Of frmRiproduttori)()
                Assert.Equal("LUNA", Search(f))
                ' The stored 20150307 is shown as 07/03/2015.
                Assert.Equal("07/03/2015", f.dgvRicerca.Rows(0).Cells(4).Value)
                ' Clearing the breeding filter removes the default that hid Rex, who is not in
                ' breeding.
                f.cbAllevamento.Text = ""
                Assert.Equal("LUNA,REX", Search(f))
                f.cbRazza.SelectedValue = 2
                Assert.Equal("REX", Search(f))
                f.cbRazza.SelectedValue = 0
                f.tbNome.Text = "un"
                Assert.Equal("LUNA", Search(f))
                f.tbNome.Text = ""
                f.cbSesso.Text = "M"
                Assert.Equal("REX", Search(f))
                f.cbSesso.Text = ""
                f.tbMicrochip.Text = "11"
                Assert.Equal("LUNA", Search(f))
                f.tbMicrochip.Text = ""
                f.cbAllevamento.Text = "NON IN ALLEVAMENTO"
                Assert.Equal("REX", Search(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddSavesTheBreederAndReturnsToTheList()
        Run(Sub() Add("Zeus", 2, "555", "01/02/2020", "", "15/03/2020"))
        Assert.Empty(Messages)
        ' The new row follows the four seeded ones as ID 5. The empty death date is stored as 0
        ' and 15/03/2020 as 20200315. The row is saved in breeding, enabled and with IDTipo 2.
        Assert.Equal("2 ZEUS M 20200201 0 20200315 555 1 1 2", Scalar("SELECT CONCAT_WS(' ', IDRazza, UPPER(Nome), Sesso, DataNascita, DataMorte, DataAcquisto, Microchip, InAllevamento, Abilitato, IDTipo) FROM Soggetti WHERE ID = 5"))
        Assert.IsType(Of frmRiproduttori)(Shc.actForm)
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheBreeder()
        Run(Sub()
                Dim f As frmRiproduttori = Open(Of frmRiproduttori)()
                DoubleClickRow(f.dgvRicerca, 0)
                Assert.Equal("LUNA", DirectCast(Shc.actForm, frmCuccioliDet).tbNome.Text.ToUpper())
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveRequiresNameAndBreedAndRealDates()
        ' Each field is wrong in its own way: no name, breed 0, 31 February, a word, a letter and
        ' month 13. Every rule's line is expected in one message, in field order, and nothing is
        ' added.
        Run(Sub() Add("", 0, "", "31/02/2020", "ieri", "x", "1/13/2020"))
        Assert.Equal("Il campo <NOME> deve essere compilato" & vbCrLf & "Il campo <RAZZA> deve essere compilato" & vbCrLf & _
                     "Il campo <DATA NASCITA> deve essere una data (gg/mm/aaaa)" & vbCrLf & "Il campo <DATA MORTE> deve essere una data (gg/mm/aaaa)" & vbCrLf & _
                     "Il campo <DATA ACQUISTO> deve essere una data (gg/mm/aaaa)" & vbCrLf & "Il campo <DATA CESSIONE> deve essere una data (gg/mm/aaaa)", Messages.Single())
        Assert.Equal(4, CInt(Scalar("SELECT COUNT(*) FROM Soggetti")))
    End Sub

    <Fact>
    Public Sub MicrochipOfAnEnabledAnimalIsRefusedButADisabledOnesOrNoneIsNot()
        Run(Sub()
                Add("Zeus", 1, "111")
                ' Microchip 111 belongs to the enabled Luna and is refused. 444 belongs to the
                ' disabled Vecchia and is accepted. The two empty microchips do not clash with
                ' each other.
                Add("Zeus", 1, "444")
                Add("Argo", 1, "")
                Add("Ares", 1, "")
            End Sub)
        Assert.Equal({"ATTENZIONE: il proprietario che si vuole inserire è già presente"}, Messages.ToArray())
        ' Three rows are added after ID 4, so GROUP_CONCAT gives 444 followed by two empty values.
        Assert.Equal("444,,", Scalar("SELECT GROUP_CONCAT(Microchip ORDER BY ID) FROM Soggetti WHERE ID > 4"))
    End Sub

    <Fact>
    Public Sub ConsultationUserCannotAdd()
        Shc.PermissionType = 2
        Run(Sub()
                Assert.False(Open(Of frmRiproduttori)().btnAggiungi.Enabled)
                Assert.False(Open(Of frmRiproduttoriAdd)().btnSalva.Enabled)
            End Sub)
    End Sub
End Class
