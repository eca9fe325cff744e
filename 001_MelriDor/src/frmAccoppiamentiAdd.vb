Imports DataManager

Public Class frmAccoppiamentiAdd

    ''' <summary>
    ''' Manager opened on the Accoppiamenti query in the Load handler; btnSalva_Click inserts the
    ''' new row through it and then calls Update, so it must exist before saving.
    ''' </summary>
    Private WithEvents WorkingData As IDataManager
    ''' <summary>
    ''' Used only for the breed lookup in cbFattrice_SelectedIndexChanged and replaced on each new
    ''' female selection.
    ''' </summary>
    Private WithEvents WorkingData1 As IDataManager

    ''' <summary>
    ''' Never changed in this class, so the Load query is always built with WHERE ID = 0.
    ''' </summary>
    Dim localID As Integer = 0

    ''' <summary>
    ''' Does the same as btnAnnulla_Click: reopens the list form inside the MDI home form.
    ''' </summary>
    Private Sub lblAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Shc.OpenForm(New frmAccoppiamenti(), My.Forms.frmMDIHome, True)

    End Sub

    Private Sub frmAccoppiamentiAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Non-administrators can still open the form and fill it in, but they cannot save.
        If Shc.PermissionType <> Shc.PermissionTypes.Amministratore Then
            btnSalva.Enabled = False
        End If

        Dim QST As String = "SELECT ID, IDFemmina, IDMaschio, DataCaloreI, DataCaloreF, DataAccoppiamentoI, " & _
                            "DataAccoppiamentoF, Nota as NOTA, Abilitato FROM Accoppiamenti " & _
                            "WHERE ID = {0}"
        ' String.Format puts localID in place of {0}, giving WHERE ID = 0.
        QST = String.Format(QST, localID)


        Me.WorkingData = DataManagerFactory.GetDataManager(QST)

        ' Females come from enabled Soggetti rows with IDTipo 2 and Sesso 'F'. Each label is the
        ' breed, name and microchip joined by " - " and uppercased.
        Call Shc.PopolaCombo(Me.cbFattrice, "SELECT Soggetti.ID, UCASE(Razze.Descrizione+' - '+Soggetti.Nome+' - '+Soggetti.Microchip) " & _
                                            "as NOME FROM Soggetti INNER JOIN Razze ON Soggetti.IDRazza = Razze.ID " & _
                                            "WHERE Soggetti.Abilitato = True AND Soggetti.IDTipo = 2 AND Soggetti.Sesso = 'F' " & _
                                            "ORDER BY Nome", True)
        ' At load the stallion list covers every breed; choosing a female later narrows it to her
        ' breed.
        Call Shc.PopolaCombo(Me.cbStallone, "SELECT Soggetti.ID, UCASE(Razze.Descrizione+' - '+Soggetti.Nome+' - '+Soggetti.Microchip) " & _
                                            "as NOME FROM Soggetti INNER JOIN Razze ON Soggetti.IDRazza = Razze.ID " & _
                                            "WHERE Soggetti.Abilitato = True AND Soggetti.IDTipo = 2 AND Soggetti.Sesso = 'M' " & _
                                            "ORDER BY Nome", True)
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Call Shc.OpenForm(New frmAccoppiamenti(), My.Forms.frmMDIHome, True)
    End Sub

    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        ' Messages are joined with vbCrLf so that every failed check is shown together in one
        ' dialog.
        Dim errore As String = ""

        ' A SelectedValue below 1 counts as no female chosen; this first check assigns the message
        ' instead of appending it.
        If cbFattrice.SelectedValue < 1 Then errore = "Il campo <FATTRICE> deve essere compilato"

        ' The dates are optional: an empty box passes, and a filled box must pass IsDate.
        If tbDataCaloreI.Text <> "" And IsDate(tbDataCaloreI.Text) = False Then
            errore = errore & vbCrLf & "Il campo <DATA INIZIO CALORE> deve essere una data (gg/mm/aaaa)"
        End If

        If tbDataCaloreF.Text <> "" And IsDate(tbDataCaloreF.Text) = False Then
            errore = errore & vbCrLf & "Il campo <DATA FINE CALORE> deve essere una data (gg/mm/aaaa)"
        End If

        If cbStallone.SelectedValue < 1 Then errore = errore & vbCrLf & "Il campo <STALLONE> deve essere compilato"

        If tbDataAccoppiamentoI.Text <> "" And IsDate(tbDataAccoppiamentoI.Text) = False Then
            errore = errore & vbCrLf & "Il campo <DATA PRIMA MONTA> deve essere una data (gg/mm/aaaa)"
        End If

        If tbDataAccoppiamentoF.Text <> "" And IsDate(tbDataAccoppiamentoF.Text) = False Then
            errore = errore & vbCrLf & "Il campo <DATA ULTIMA MONTA> deve essere una data (gg/mm/aaaa)"
        End If

        If errore <> "" Then
            MessageBox.Show(errore, "ERRORE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            ' The values follow the SELECT column order: ID 0, female, stallion, four dates
            ' through Shc.SetData, the note, and Abilitato set to 1.
            Me.WorkingData.Insert(0, cbFattrice.SelectedValue, cbStallone.SelectedValue, Shc.SetData(tbDataCaloreI.Text), _
                                  Shc.SetData(tbDataCaloreF.Text), Shc.SetData(tbDataAccoppiamentoI.Text), _
                                  Shc.SetData(tbDataAccoppiamentoF.Text), tbNote.Text, 1)
            Me.WorkingData.Update()

            ' The form closes only after a save; if there are errors it stays open for correction.
            Call Shc.OpenForm(New frmAccoppiamenti(), My.Forms.frmMDIHome, True)
        End If
    End Sub

    Private Sub cbFattrice_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbFattrice.SelectedIndexChanged
        ' Zero means no breed filter, so it covers both no female selected and a lookup that
        ' returned 0.
        Dim razza As Int16 = 0

        If cbFattrice.SelectedValue > 0 Then
            Dim QST As String = "SELECT IDRazza FROM Soggetti WHERE ID = " & CLng(Me.cbFattrice.SelectedValue)

            Me.WorkingData1 = DataManagerFactory.GetDataManager(QST)
            ' Reads the first column of the first row, which is the female's IDRazza, narrowed to
            ' Int16.
            razza = Me.WorkingData1.Table.Rows(0).Item(0)
        End If

        ' A nonzero breed limits stallions to the same IDRazza. For example, a female with IDRazza
        ' 3 gives only males with IDRazza = 3.
        If razza <> 0 Then
            Call Shc.PopolaCombo(Me.cbStallone, "SELECT Soggetti.ID, UCASE(Razze.Descrizione+' - '+Soggetti.Nome+' - '+Soggetti.Microchip) " & _
                                                "as NOME FROM Soggetti INNER JOIN Razze ON Soggetti.IDRazza = Razze.ID " & _
                                                "WHERE Soggetti.Abilitato = True AND Soggetti.IDTipo = 2 AND Soggetti.Sesso = 'M' " & _
                                                "AND Soggetti.IDRazza = " & CStr(razza) & " ORDER BY Nome", True)
        Else
            ' Otherwise the full male list from the Load handler is rebuilt.
            Call Shc.PopolaCombo(Me.cbStallone, "SELECT Soggetti.ID, UCASE(Razze.Descrizione+' - '+Soggetti.Nome+' - '+Soggetti.Microchip) " & _
                                                "as NOME FROM Soggetti INNER JOIN Razze ON Soggetti.IDRazza = Razze.ID " & _
                                                "WHERE Soggetti.Abilitato = True AND Soggetti.IDTipo = 2 AND Soggetti.Sesso = 'M' ORDER BY Nome", True)

        End If
    End Sub
End Class
