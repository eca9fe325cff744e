''' <summary>
''' Navigation handlers for a template form, each of which shows another form and then closes this
''' one, so only one section stays open at a time. The top menu and the side labels reach the same
''' target forms, and both the side Sanitaria label and the Nuova Prestazione item open the same
''' form. The target forms are reached through Visual Basic's default instances, so the same
''' instance is shown again rather than a new one being created.
''' </summary>
Public Class frmModello

#Region "Menù"
    Private Sub RiproduttoriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The target form is made visible before this one closes, so there is never a moment with
        ' neither window open.
        frmRiproduttori.Visible = True
        Me.Close()
    End Sub

    Private Sub ProprietariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmProprietari.Visible = True
        Me.Close()
    End Sub

    Private Sub RazzeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRazze.Visible = True
        Me.Close()
    End Sub

    Private Sub AffissiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAffissi.Visible = True
        Me.Close()
    End Sub

    Private Sub AccoppiamentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAccoppiamenti.Visible = True
        Me.Close()
    End Sub

    Private Sub CucciolateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCuccioli.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The End statement stops the whole process at once, so form Closing events and Finally blocks
    ''' elsewhere do not run.
    ''' </summary>
    Private Sub UscitaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub
#End Region

#Region "Menù Laterale"
    Private Sub lblMRiproduttori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRiproduttori.Visible = True
        Me.Close()
    End Sub

    Private Sub lblMProprietari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmProprietari.Visible = True
        Me.Close()
    End Sub

    Private Sub lblmAccoppiamenti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAccoppiamenti.Visible = True
        Me.Close()
    End Sub

    Private Sub lblmCuccioli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCuccioli.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unlike the top menu, the side menu has no entries for Razze or Affissi but does have one for
    ''' Sanitaria.
    ''' </summary>
    Private Sub lblmSanitaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSanitaria.Visible = True
        Me.Close()
    End Sub


#End Region

  
    Private Sub NuovaPrestazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSanitaria.Visible = True
        Me.Close()
    End Sub

  
End Class
