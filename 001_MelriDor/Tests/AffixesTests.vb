
''' <summary>
''' Drives the affix screens through the main window's menu and checks both the screens and the
''' Affissi table afterwards. Type and Click move the focus before acting, so a field's leave
''' handling runs before a save or cancel. Home shows the main window so its menu items can be
''' clicked. Each test reaches the next form by reading Shc.actForm after a click. The last test
''' opens all six affix and breed screens with permission type 2 and expects their edit buttons
''' disabled.
''' </summary>
Public Class AffixesTests
    Inherits Ui

    ''' <summary>Types into a field as the user does: the focus moves there first, validating the field it leaves.</summary>
    Friend Shared Sub Type(ByVal Field As Control, ByVal Text As String)
        Field.Focus()
        Field.Text = Text
    End Sub

    ''' <summary>Clicks a button as the user does: the focus leaves the field being edited first.</summary>
    Friend Shared Sub Click(ByVal Button As Button)
        Button.Focus()
        Button.PerformClick()
    End Sub

    ''' <summary>The main window, shown, with its menu.</summary>
    Friend Shared Function Home() As frmMDIHome
        ' Home is the function's own return variable: it is assigned the default form instance and
        ' shown, so callers get that same visible window.
        Home = Global.MelriDor.My.MyProject.Forms.frmMDIHome
        Home.Show()
    End Function

    <Fact>
    Public Sub AddRefusesAMissingNameThenSavesTheAffixAndReturnsToTheList()
        Run(Sub()
                Home().AffissiToolStripMenuItem.PerformClick()
                CType(Shc.actForm, frmAffissi).btnAggiungi.PerformClick()
                Dim Add As frmAffissiAdd = Shc.actForm
                ' The first save runs with the name empty and is expected to produce the single
                ' validation message checked after Run. The second save, with every field filled,
                ' stores the row and returns to the list.
                Add.btnSalva.PerformClick()
                Add.tbAffisso.Text = "DEL MELO"
                Add.tbCodFisc.Text = "RSSMRA80A01H501U"
                Add.tbPIva.Text = "01234567890"
                Add.btnSalva.PerformClick()
                Assert.Equal("DEL MELO", CType(Shc.actForm, frmAffissi).dgvRicerca.Rows(0).Cells(1).Value)
            End Sub)
        Assert.Equal({"Il campo <AFFISSO> deve essere compilato"}, Messages.ToArray())
        ' Abilitato reads 1 for the new row, so an added affix starts enabled.
        Assert.Equal("DEL MELO RSSMRA80A01H501U 01234567890 1", Scalar("SELECT CONCAT_WS(' ', Descrizione, CodFisc, PIva, Abilitato) FROM Affissi"))
    End Sub

    <Fact>
    Public Sub DetailChangesTheAffixAndDeleteDisablesIt()
        ' The tax code and VAT number start empty, so the later CONCAT_WS shows only what the
        ' detail changed.
        Scalar("INSERT INTO Affissi (Descrizione, CodFisc, PIva) VALUES ('DEL MELO', '', '')")
        Run(Sub()
                Home().AffissiToolStripMenuItem.PerformClick()
                DoubleClickRow(CType(Shc.actForm, frmAffissi).dgvRicerca, 0)
                Dim Det As frmAffissiDet = Shc.actForm
                Assert.Equal("DEL MELO", Det.tbAffisso.Text)
                Assert.True(Det.tbAffisso.ReadOnly)
                ' Modifica leaves the read-only state checked just above before any field is
                ' typed.
                Det.btnModifica.PerformClick()
                Type(Det.tbAffisso, "DEL PERO")
                Type(Det.tbPIva, "01234567890")
                Click(Det.btnSalva)
                Assert.Equal("DEL PERO", Det.lblTitNome.Text)
            End Sub)
        Assert.Equal("DEL PERO 01234567890", Scalar("SELECT CONCAT_WS(' ', Descrizione, PIva) FROM Affissi"))
        ' This Run reads Shc.actForm, so it relies on the detail form left open by the previous
        ' Run.
        Run(Sub()
                Dim Det As frmAffissiDet = Shc.actForm
                Click(Det.btnModifica)
                Type(Det.tbAffisso, "DEL FICO")
                Click(Det.btnAnnulla)
                Assert.Equal("DEL PERO", Det.tbAffisso.Text)
                ' Run is given DialogResult.Yes for the confirmation this delete asks. Afterwards
                ' the row is expected to stay in the table with Abilitato 0, and the list form to
                ' be active again.
                Click(Det.btnElimina)
            End Sub, DialogResult.Yes)
        Assert.Equal("DEL PERO 0", Scalar("SELECT CONCAT_WS(' ', Descrizione, Abilitato) FROM Affissi"))
        Assert.IsType(Of frmAffissi)(Shc.actForm)
    End Sub

    <Fact>
    Public Sub SelectingAnAffixListsItsBreedsAndDoubleClickOpensTheBreed()
        ' Affix 2 owns an enabled BEAGLE and a disabled BASSOTTO, so selecting its row is expected
        ' to list only BEAGLE in the breeds grid.
        Scalar("INSERT INTO Affissi (ID, Descrizione) VALUES (1, 'DEL MELO'), (2, 'DEL PERO'); " & _
               "INSERT INTO Razze (ID, IDAffisso, Descrizione, Abilitato) VALUES (1, 1, 'MALTESE', True), (2, 2, 'BEAGLE', True), (3, 2, 'BASSOTTO', False)")
        Run(Sub()
                Home().AffissiToolStripMenuItem.PerformClick()
                Dim List As frmAffissi = Shc.actForm
                List.dgvRicerca.Rows(1).Selected = True
                Assert.Equal({"BEAGLE"}, List.dgvRazze.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToArray())
                DoubleClickRow(List.dgvRazze, 0)
                Assert.Equal("BEAGLE", CType(Shc.actForm, frmRazzeDet).tbRazza.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AConsultingUserFindsAddChangeAndDeleteDisabled()
        Scalar("INSERT INTO Affissi (ID, Descrizione) VALUES (1, 'DEL MELO'); INSERT INTO Razze (ID, IDAffisso, Descrizione) VALUES (1, 1, 'MALTESE')")
        ' Set before any screen is opened, because each button below is expected to be disabled as
        ' soon as its screen shows.
        Shc.PermissionType = 2
        Run(Sub()
                For Each Screen As frmModello In New frmModello() {New frmAffissi, New frmRazze, New frmAffissiAdd, New frmRazzeAdd, New frmAffissiDet, New frmRazzeDet}
                    ' SelectedID is set to 1 before each open, so the detail screens have record 1
                    ' to load.
                    Shc.SelectedID = 1
                    Shc.OpenForm(Screen, Home(), True)
                    For Each Name As String In {"btnAggiungi", "btnSalva", "btnModifica", "btnElimina"}
                        ' Only buttons that are direct children and visible are checked, so a
                        ' screen that lacks one of the four names, or hides it, passes for that
                        ' name. The message names the screen and the button on failure.
                        If Screen.Controls.ContainsKey(Name) AndAlso Screen.Controls(Name).Visible Then Assert.False(Screen.Controls(Name).Enabled, Screen.Name & "." & Name)
                    Next
                Next
            End Sub)
    End Sub
End Class
