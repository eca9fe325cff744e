Imports System.Drawing
Imports System.IO

''' <summary>
''' Tests the attachments screen reached from a puppy's detail. The constructor gives every test
''' subject 1 (Fido) and a 40x30 PNG in a temporary folder, and ApriAllegati opens the screen the
''' way a user would.
''' </summary>
Public Class AttachmentsTests
    Inherits Ui

    Private ReadOnly Png As String = Path.Combine(Path.GetTempPath(), "melridor-allegati", "cane.png")

    Public Sub New()
        ' A folder of its own keeps the file dialog's listing short.
        Directory.CreateDirectory(Path.GetDirectoryName(Png))
        ' On an empty table this becomes row 1, the subject ApriAllegati opens through SelectedID
        ' 1.
        Scalar("INSERT INTO Soggetti (IDRazza, Nome, Sesso) VALUES (1, 'Fido', 'M')")
        ' The 40 by 30 size is what the add test later recognises on pbFoto once the image is
        ' loaded.
        Using B As New Bitmap(40, 30)
            B.Save(Png, Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>Opens puppy 1's detail and presses its ALLEGATI button, as a user does.</summary>
    Private Function ApriAllegati() As frmCuccioliAllegati
        Global.MelriDor.My.MyProject.Forms.frmMDIHome.Show()
        Shc.SelectedID = 1
        Shc.OpenForm(New frmCuccioliDet, Global.MelriDor.My.MyProject.Forms.frmMDIHome, True)
        CType(Shc.actForm, frmCuccioliDet).btnAllegati.PerformClick()
        Return Shc.actForm
    End Function

    <Fact>
    Public Sub AnImageIsAttachedListedAndShown()
        Run(Sub()
                Dim Allegati As frmCuccioliAllegati = ApriAllegati()
                Assert.Equal("FIDO", Allegati.lblTitNome.Text)
                Allegati.tbDescrizione.Text = "Foto"
                ' FileName is preset to the PNG, so the add works on this file.
                Allegati.ofdAllegato.FileName = Png
                Allegati.btnAggiungi.PerformClick()
                Assert.Equal(Png, Allegati.dgvRicerca.Rows.Cast(Of DataGridViewRow).Single().Cells(2).Value)
                Assert.Equal(New Size(40, 30), Allegati.pbFoto.Image.Size)
            End Sub)
        ' The table keeps the full path, the description and the enabled flag.
        Assert.Equal(Png, Scalar("SELECT NomeFile FROM Allegati WHERE IDSoggetti = 1 AND Descrizione = 'Foto' AND Abilitato"))
    End Sub

    <Fact>
    Public Sub EliminaDisablesTheSelectedAttachment()
        Scalar("INSERT INTO Allegati (IDSoggetti, Descrizione, NomeFile) VALUES (1, 'Foto', '" & Png & "')")
        Run(Sub()
                Dim Allegati As frmCuccioliAllegati = ApriAllegati()
                Allegati.btnElimina.PerformClick()
                Assert.Equal(0, Allegati.dgvRicerca.Rows.Count)
                Assert.Null(Allegati.pbFoto.Image)
            End Sub, DialogResult.Yes)
        ' Delete keeps the attachment row and only sets its Abilitato to 0.
        Assert.Equal(0, CInt(Scalar("SELECT Abilitato FROM Allegati WHERE ID = 1")))
    End Sub

    <Fact>
    Public Sub TornaReturnsToTheSamePuppy()
        Run(Sub()
                ApriAllegati().btnTorna.PerformClick()
                Assert.Equal("FIDO", CType(Shc.actForm, frmCuccioliDet).tbNome.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OnlyTheAdministratorMayAddOrDelete()
        ' With permission type 2, both add and delete are expected to be disabled as the screen
        ' opens.
        Shc.PermissionType = 2
        Run(Sub()
                Dim Allegati As frmCuccioliAllegati = ApriAllegati()
                Assert.False(Allegati.btnAggiungi.Enabled)
                Assert.False(Allegati.btnElimina.Enabled)
            End Sub)
    End Sub
End Class
