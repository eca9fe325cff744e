''' <summary>
''' Lets the user unlock the program with a code. On load it creates the AbLL32 helper and shows its
''' code in lblCode. The user types a code across five text boxes, and each box moves focus to the
''' next once it holds five characters. Every text change calls CheckCode, which enables the unlock
''' button only while all five boxes hold exactly five characters. Clicking that button joins the
''' boxes into one 25-character string and passes it to DBCheckItOut.
''' </summary>
Public Class frmActivation
    ''' <summary>
    ''' Assigned in the Load handler and used by cmdSblocca_Click to validate the joined code.
    ''' </summary>
    Dim GestActiv As AbLL32

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub frmActivation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GestActiv = New AbLL32

        lblCode.Text = GestActiv.GetCode()
        ' This overwrites the GetCode result, so the label ends up showing SplitCode's value.
        lblCode.Text = GestActiv.SplitCode


        txtSblocco1.Focus()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSblocco2.TextChanged
        If txtSblocco2.Text.Length = 5 Then txtSblocco3.Focus()
        CheckCode()
    End Sub

    Private Sub txtSblocco1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSblocco1.TextChanged
        If txtSblocco1.Text.Length = 5 Then txtSblocco2.Focus()
        CheckCode()
    End Sub

    Private Sub txtSblocco3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSblocco3.TextChanged
        If txtSblocco3.Text.Length = 5 Then txtSblocco4.Focus()
        CheckCode()
    End Sub

    Private Sub txtSblocco4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSblocco4.TextChanged
        If txtSblocco4.Text.Length = 5 Then txtSblocco5.Focus()
        CheckCode()
    End Sub

    Private Sub cmdSblocca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSblocca.Click
        If GestActiv.DBCheckItOut(txtSblocco1.Text & txtSblocco2.Text & txtSblocco3.Text & txtSblocco4.Text & txtSblocco5.Text) Then
            MessageBox.Show("Attivazione completata.")
            Me.Close()
        Else
            MessageBox.Show("Attivazione fallita. Controllare il codice immesso.")
            ' The button stays disabled only until the next edit, because any text change runs
            ' CheckCode again.
            cmdSblocca.Enabled = False
            txtSblocco1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' As the last box, it has no next box to advance focus to.
    ''' </summary>
    Private Sub txtSblocco5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSblocco5.TextChanged
        CheckCode()
    End Sub

    Private Sub CheckCode()
        ' For example, lengths 5, 5, 5, 5 and 4 leave the button disabled.
        If txtSblocco1.Text.Length = 5 And txtSblocco2.Text.Length = 5 And txtSblocco3.Text.Length = 5 And txtSblocco4.Text.Length = 5 And txtSblocco5.Text.Length = 5 Then
            cmdSblocca.Enabled = True
        Else
            cmdSblocca.Enabled = False
        End If
    End Sub
End Class
