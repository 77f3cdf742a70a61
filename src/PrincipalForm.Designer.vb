<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrincipalForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrincipalForm))
        Me.NmComputadorTextBox = New System.Windows.Forms.TextBox()
        Me.NoSerieHDTextBox = New System.Windows.Forms.TextBox()
        Me.VerificarButton = New System.Windows.Forms.Button()
        Me.NmComputadorLabel = New System.Windows.Forms.Label()
        Me.NoSerieHDLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'NmComputadorTextBox
        '
        Me.NmComputadorTextBox.Location = New System.Drawing.Point(135, 25)
        Me.NmComputadorTextBox.Name = "NmComputadorTextBox"
        Me.NmComputadorTextBox.Size = New System.Drawing.Size(340, 20)
        Me.NmComputadorTextBox.TabIndex = 0
        '
        'NoSerieHDTextBox
        '
        Me.NoSerieHDTextBox.Location = New System.Drawing.Point(135, 64)
        Me.NoSerieHDTextBox.Name = "NoSerieHDTextBox"
        Me.NoSerieHDTextBox.Size = New System.Drawing.Size(340, 20)
        Me.NoSerieHDTextBox.TabIndex = 1
        '
        'VerificarButton
        '
        Me.VerificarButton.Location = New System.Drawing.Point(12, 25)
        Me.VerificarButton.Name = "VerificarButton"
        Me.VerificarButton.Size = New System.Drawing.Size(106, 23)
        Me.VerificarButton.TabIndex = 2
        Me.VerificarButton.Text = "Verificar"
        Me.VerificarButton.UseVisualStyleBackColor = True
        '
        'NmComputadorLabel
        '
        Me.NmComputadorLabel.AutoSize = True
        Me.NmComputadorLabel.Location = New System.Drawing.Point(132, 9)
        Me.NmComputadorLabel.Name = "NmComputadorLabel"
        Me.NmComputadorLabel.Size = New System.Drawing.Size(109, 13)
        Me.NmComputadorLabel.TabIndex = 3
        Me.NmComputadorLabel.Text = "Nome do computador"
        '
        'NoSerieHDLabel
        '
        Me.NoSerieHDLabel.AutoSize = True
        Me.NoSerieHDLabel.Location = New System.Drawing.Point(132, 48)
        Me.NoSerieHDLabel.Name = "NoSerieHDLabel"
        Me.NoSerieHDLabel.Size = New System.Drawing.Size(65, 13)
        Me.NoSerieHDLabel.TabIndex = 4
        Me.NoSerieHDLabel.Text = "Serie do HD"
        '
        'PrincipalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(487, 95)
        Me.Controls.Add(Me.NoSerieHDLabel)
        Me.Controls.Add(Me.NmComputadorLabel)
        Me.Controls.Add(Me.VerificarButton)
        Me.Controls.Add(Me.NoSerieHDTextBox)
        Me.Controls.Add(Me.NmComputadorTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrincipalForm"
        Me.Text = "Principal"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NmComputadorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoSerieHDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VerificarButton As System.Windows.Forms.Button
    Friend WithEvents NmComputadorLabel As System.Windows.Forms.Label
    Friend WithEvents NoSerieHDLabel As System.Windows.Forms.Label

End Class
