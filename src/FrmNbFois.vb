''' <summary>
''' Copies the trimmed text from TxtNb into NombreFois, then disposes the form.
''' </summary>
Public Class FrmNbFois

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        NombreFois = Trim(TxtNb.Text)
        Dispose()

    End Sub
End Class
