<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLicenciamento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLicenciamento))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxNome = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxLicença = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxNomeComercial = New System.Windows.Forms.TextBox()
        Me.ButtonValida = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxCodPais = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxCodRegCodipor = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome"
        '
        'TextBoxNome
        '
        Me.TextBoxNome.Location = New System.Drawing.Point(11, 69)
        Me.TextBoxNome.Name = "TextBoxNome"
        Me.TextBoxNome.Size = New System.Drawing.Size(319, 20)
        Me.TextBoxNome.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Licença"
        '
        'TextBoxLicença
        '
        Me.TextBoxLicença.Location = New System.Drawing.Point(11, 108)
        Me.TextBoxLicença.Name = "TextBoxLicença"
        Me.TextBoxLicença.Size = New System.Drawing.Size(319, 20)
        Me.TextBoxLicença.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nome Comercial"
        '
        'TextBoxNomeComercial
        '
        Me.TextBoxNomeComercial.Location = New System.Drawing.Point(11, 147)
        Me.TextBoxNomeComercial.Name = "TextBoxNomeComercial"
        Me.TextBoxNomeComercial.Size = New System.Drawing.Size(319, 20)
        Me.TextBoxNomeComercial.TabIndex = 1
        '
        'ButtonValida
        '
        Me.ButtonValida.BackgroundImage = CType(resources.GetObject("ButtonValida.BackgroundImage"), System.Drawing.Image)
        Me.ButtonValida.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonValida.Location = New System.Drawing.Point(274, 12)
        Me.ButtonValida.Name = "ButtonValida"
        Me.ButtonValida.Size = New System.Drawing.Size(56, 49)
        Me.ButtonValida.TabIndex = 2
        Me.ButtonValida.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Cod. País"
        '
        'TextBoxCodPais
        '
        Me.TextBoxCodPais.Location = New System.Drawing.Point(11, 186)
        Me.TextBoxCodPais.Name = "TextBoxCodPais"
        Me.TextBoxCodPais.Size = New System.Drawing.Size(127, 20)
        Me.TextBoxCodPais.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(200, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Cod.Reg.Codipor"
        '
        'TextBoxCodRegCodipor
        '
        Me.TextBoxCodRegCodipor.Location = New System.Drawing.Point(203, 186)
        Me.TextBoxCodRegCodipor.Name = "TextBoxCodRegCodipor"
        Me.TextBoxCodRegCodipor.Size = New System.Drawing.Size(127, 20)
        Me.TextBoxCodRegCodipor.TabIndex = 1
        '
        'FormLicenciamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(339, 217)
        Me.Controls.Add(Me.ButtonValida)
        Me.Controls.Add(Me.TextBoxLicença)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxCodRegCodipor)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxCodPais)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxNomeComercial)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxNome)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormLicenciamento"
        Me.Text = "Licenciamento"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNome As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLicença As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNomeComercial As System.Windows.Forms.TextBox
    Friend WithEvents ButtonValida As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCodPais As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCodRegCodipor As System.Windows.Forms.TextBox
End Class
