<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnValidar = New System.Windows.Forms.Button()
        Me.txtDados = New System.Windows.Forms.TextBox()
        Me.rdbEmail = New System.Windows.Forms.RadioButton()
        Me.rdbIP = New System.Windows.Forms.RadioButton()
        Me.rdbCEP = New System.Windows.Forms.RadioButton()
        Me.rdbFone = New System.Windows.Forms.RadioButton()
        Me.rdbURL = New System.Windows.Forms.RadioButton()
        Me.rdbData = New System.Windows.Forms.RadioButton()
        Me.rdbCPF = New System.Windows.Forms.RadioButton()
        Me.rdbCNPJ = New System.Windows.Forms.RadioButton()
        Me.rdbSoNumeros = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnValidar
        '
        Me.btnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidar.Location = New System.Drawing.Point(34, 112)
        Me.btnValidar.Name = "btnValidar"
        Me.btnValidar.Size = New System.Drawing.Size(134, 36)
        Me.btnValidar.TabIndex = 0
        Me.btnValidar.Text = "Validar"
        Me.btnValidar.UseVisualStyleBackColor = True
        '
        'txtDados
        '
        Me.txtDados.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDados.Location = New System.Drawing.Point(34, 65)
        Me.txtDados.Name = "txtDados"
        Me.txtDados.Size = New System.Drawing.Size(605, 27)
        Me.txtDados.TabIndex = 1
        '
        'rdbEmail
        '
        Me.rdbEmail.AutoSize = True
        Me.rdbEmail.Checked = True
        Me.rdbEmail.Location = New System.Drawing.Point(221, 112)
        Me.rdbEmail.Name = "rdbEmail"
        Me.rdbEmail.Size = New System.Drawing.Size(63, 21)
        Me.rdbEmail.TabIndex = 2
        Me.rdbEmail.TabStop = True
        Me.rdbEmail.Text = "Email"
        Me.rdbEmail.UseVisualStyleBackColor = True
        '
        'rdbIP
        '
        Me.rdbIP.AutoSize = True
        Me.rdbIP.Location = New System.Drawing.Point(350, 112)
        Me.rdbIP.Name = "rdbIP"
        Me.rdbIP.Size = New System.Drawing.Size(41, 21)
        Me.rdbIP.TabIndex = 3
        Me.rdbIP.Text = "IP"
        Me.rdbIP.UseVisualStyleBackColor = True
        '
        'rdbCEP
        '
        Me.rdbCEP.AutoSize = True
        Me.rdbCEP.Location = New System.Drawing.Point(485, 112)
        Me.rdbCEP.Name = "rdbCEP"
        Me.rdbCEP.Size = New System.Drawing.Size(56, 21)
        Me.rdbCEP.TabIndex = 4
        Me.rdbCEP.Text = "CEP"
        Me.rdbCEP.UseVisualStyleBackColor = True
        '
        'rdbFone
        '
        Me.rdbFone.AutoSize = True
        Me.rdbFone.Location = New System.Drawing.Point(221, 140)
        Me.rdbFone.Name = "rdbFone"
        Me.rdbFone.Size = New System.Drawing.Size(85, 21)
        Me.rdbFone.TabIndex = 5
        Me.rdbFone.Text = "Telefone"
        Me.rdbFone.UseVisualStyleBackColor = True
        '
        'rdbURL
        '
        Me.rdbURL.AutoSize = True
        Me.rdbURL.Location = New System.Drawing.Point(350, 140)
        Me.rdbURL.Name = "rdbURL"
        Me.rdbURL.Size = New System.Drawing.Size(57, 21)
        Me.rdbURL.TabIndex = 6
        Me.rdbURL.Text = "URL"
        Me.rdbURL.UseVisualStyleBackColor = True
        '
        'rdbData
        '
        Me.rdbData.AutoSize = True
        Me.rdbData.Location = New System.Drawing.Point(485, 140)
        Me.rdbData.Name = "rdbData"
        Me.rdbData.Size = New System.Drawing.Size(147, 21)
        Me.rdbData.TabIndex = 7
        Me.rdbData.Text = "Data (dd/mm/yyyy)"
        Me.rdbData.UseVisualStyleBackColor = True
        '
        'rdbCPF
        '
        Me.rdbCPF.AutoSize = True
        Me.rdbCPF.Location = New System.Drawing.Point(221, 169)
        Me.rdbCPF.Name = "rdbCPF"
        Me.rdbCPF.Size = New System.Drawing.Size(55, 21)
        Me.rdbCPF.TabIndex = 8
        Me.rdbCPF.Text = "CPF"
        Me.rdbCPF.UseVisualStyleBackColor = True
        '
        'rdbCNPJ
        '
        Me.rdbCNPJ.AutoSize = True
        Me.rdbCNPJ.Location = New System.Drawing.Point(350, 169)
        Me.rdbCNPJ.Name = "rdbCNPJ"
        Me.rdbCNPJ.Size = New System.Drawing.Size(64, 21)
        Me.rdbCNPJ.TabIndex = 9
        Me.rdbCNPJ.Text = "CNPJ"
        Me.rdbCNPJ.UseVisualStyleBackColor = True
        '
        'rdbSoNumeros
        '
        Me.rdbSoNumeros.AutoSize = True
        Me.rdbSoNumeros.Location = New System.Drawing.Point(485, 169)
        Me.rdbSoNumeros.Name = "rdbSoNumeros"
        Me.rdbSoNumeros.Size = New System.Drawing.Size(107, 21)
        Me.rdbSoNumeros.TabIndex = 10
        Me.rdbSoNumeros.Text = "Só Numeros"
        Me.rdbSoNumeros.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(34, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 20)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Informe o dado a validar"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(702, 228)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rdbSoNumeros)
        Me.Controls.Add(Me.rdbCNPJ)
        Me.Controls.Add(Me.rdbCPF)
        Me.Controls.Add(Me.rdbData)
        Me.Controls.Add(Me.rdbURL)
        Me.Controls.Add(Me.rdbFone)
        Me.Controls.Add(Me.rdbCEP)
        Me.Controls.Add(Me.rdbIP)
        Me.Controls.Add(Me.rdbEmail)
        Me.Controls.Add(Me.txtDados)
        Me.Controls.Add(Me.btnValidar)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Validando com Regex"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnValidar As System.Windows.Forms.Button
    Friend WithEvents txtDados As System.Windows.Forms.TextBox
    Friend WithEvents rdbEmail As System.Windows.Forms.RadioButton
    Friend WithEvents rdbIP As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCEP As System.Windows.Forms.RadioButton
    Friend WithEvents rdbFone As System.Windows.Forms.RadioButton
    Friend WithEvents rdbURL As System.Windows.Forms.RadioButton
    Friend WithEvents rdbData As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCPF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbSoNumeros As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
