''' <summary>
''' Checks the text typed into txtDados as one kind of data, chosen by a radio button, and reports
''' the result in a message box. The click handler is the only entry point: it passes the raw text
''' to a shared method of Validar, and its own work is choosing which check to call and which
''' message to show.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Tests the radio buttons in a fixed order and acts only on the first checked one, so if
    ''' several could be checked at once, the earlier ones win.
    ''' </summary>
    Private Sub btnValidar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidar.Click

        ' Every branch follows the same pattern: True from the Validar call shows an Information
        ' box titled VÁLIDO, and False shows an Error box titled INVÁLIDO.
        If rdbCEP.Checked Then
            ' The text goes to the check exactly as typed, with no trimming or mask removal here,
            ' so any spaces or punctuation reach the check.
            If Validar.isValidCep(txtDados.Text) Then
                MessageBox.Show("CEP valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("CEP inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbCNPJ.Checked Then
            If Validar.isValidCNPJ(txtDados.Text) Then
                MessageBox.Show("CNPJ valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("CNPJ inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbCPF.Checked Then
            If Validar.ValidarCpf(txtDados.Text) Then
                MessageBox.Show("CPF valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("CPF inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbData.Checked Then
            If Validar.isValidDataDDMMYYYY(txtDados.Text) Then
                MessageBox.Show("Data valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Data inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbEmail.Checked Then
            If Validar.IsValidEmail(txtDados.Text) Then
                MessageBox.Show("Email valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Email inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbFone.Checked Then
            If Validar.isValidTelefone(txtDados.Text) Then
                MessageBox.Show("Telefone valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Telefone inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbIP.Checked Then
            If Validar.IsValidIP(txtDados.Text) Then
                MessageBox.Show("IP valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("IP inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbURL.Checked Then
            If Validar.isValidUrl(txtDados.Text) Then
                MessageBox.Show("URL valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("URL inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf rdbSoNumeros.Checked Then
            ' This is the last branch, and no Else follows it, so when no radio button is checked
            ' the click does nothing and shows no message.
            If Validar.isValidSoNumeros(txtDados.Text) Then
                MessageBox.Show("dados valido...", "VÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("dados inválido...", "INVÁLIDO", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
End Class
