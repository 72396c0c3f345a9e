''' <summary>
''' Edits operation types one record at a time, with DetrompeTypeOpe flags tracking whether the
''' shown record is new (Creat) or edited (Modif). Loading the form calls ConnectTypeOpe. Typing
''' marks an existing record as modified. The toolbar chooses its action from each button's tooltip
''' text, and NumTypeOpe holds the current record number between calls to Precedente and Suivante.
''' </summary>
Public Class FrmOpe

    Private Sub FrmOpe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectTypeOpe(Me)

    End Sub

    Private Sub TxtTypeOpe_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtTypeOpe.KeyUp
        ' While a new record is being typed, only Creat stays set, so Modif is never raised for
        ' it.
        If DetrompeTypeOpe.Creat = False Then
            DetrompeTypeOpe.Modif = True
        End If

    End Sub

    Private Sub TlbOpe_ButtonClick(ByVal sender As Object, ByVal e As TD.SandBar.ToolBarItemEventArgs) Handles TlbOpe.ButtonClick
        Dim r As Integer
        Dim F As FrmSommaire
        Select Case e.Item.ToolTipText
            Case "Nouveau"
                ' Creating resets Modif and gives an empty, enabled text box for the new type.
                DetrompeTypeOpe.Creat = True
                DetrompeTypeOpe.Modif = False
                TxtTypeOpe.Enabled = True
                TxtTypeOpe.Text = ""
            Case "Precedent"
                If (DetrompeTypeOpe.Creat = True) Or (DetrompeTypeOpe.Modif = True) Then
                    r = MsgBox("Voulez vous sauver les modifs ?", MsgBoxStyle.YesNo)
                    ' Only a No answer moves back and clears both flags; Yes leaves the record and
                    ' flags unchanged.
                    If r = vbNo Then
                        NumTypeOpe = Precedente(NumTypeOpe, Me)
                        DetrompeTypeOpe.Creat = False
                        DetrompeTypeOpe.Modif = False
                    End If
                Else
                    NumTypeOpe = Precedente(NumTypeOpe, Me)
                End If

            Case "Suivant"
                If (DetrompeTypeOpe.Creat = True) Or (DetrompeTypeOpe.Modif = True) Then
                    r = MsgBox("Voulez vous sauver les modifs ?", MsgBoxStyle.YesNo)
                    ' Same rule as Precedent: only No moves forward and discards the pending
                    ' flags.
                    If r = vbNo Then
                        NumTypeOpe = Suivante(NumTypeOpe, Me)
                        DetrompeTypeOpe.Creat = False
                        DetrompeTypeOpe.Modif = False
                    End If
                Else
                    NumTypeOpe = Suivante(NumTypeOpe, Me)
                End If
            Case "Supprimer"
                ' Deleting and saving act on the form's current fields; neither touches the
                ' DetrompeTypeOpe flags here.
                SupprimeTypeOpe(Me)
            Case "Sauver"
                ModifieTypeOpe(Me)

            Case "Quitter"
                ' Opens a new summary form before disposing this one. The types are cleared,
                ' so the next visit's Fill does not add them a second time.
                DtsTypeOpe.Clear()
                F = New FrmSommaire
                F.Show()
                Dispose()

        End Select
    End Sub

End Class
